Imports System.IO
Imports Xunit

''' <summary>Cada trabajo como lo usan: el programa abierto, un archivo en C:\FE y lo que escribe.</summary>
Public Class TrabajosTests
    <Fact>
    Public Sub UnaFacturaNuevaObtieneCae()
        Using entorno As New Entorno()
            entorno.Abrir()

            entorno.Dejar("comp.xml", Entorno.Factura(1))

            ' resul.txt is read as lines; a successful authorization gives exactly three: status
            ' "A", a 14-digit value and a date, which must match what the form shows in txtCAE and
            ' txtCAEFchVto.
            Dim resultado = entorno.Leer("resul.txt")
            Assert.Equal(3, resultado.Length)
            Assert.Equal("A", resultado(0))
            Assert.Matches("^\d{14}$", resultado(1))
            Assert.Equal("20261226", resultado(2))
            Assert.Equal(resultado(1), entorno.Texto("txtCAE"))
            Assert.Equal(resultado(2), entorno.Texto("txtCAEFchVto"))
            Assert.Equal("Prueba", entorno.Texto("txtEmpresa"))
            Assert.Equal("1", entorno.Texto("txtCbteNro"))
            Assert.Equal("1.210,00", entorno.Texto("txtImpTotal"))
            ' Ruta resolves names in the working folder, where the request and the response of the
            ' authorization are both expected to be written.
            Assert.True(File.Exists(entorno.Ruta("WSFEV1_arrayFECAEDetRequest.xml")))
            Assert.True(File.Exists(entorno.Ruta("WSFEV1_objFECAEResponse.xml")))
            Assert.Empty(entorno.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub UnaFacturaYaAutorizadaSeConsulta()
        Using entorno As New Entorno()
            entorno.Abrir()
            entorno.Dejar("comp.xml", Entorno.Factura(1))
            Dim autorizada = entorno.Leer("resul.txt")

            ' The same invoice number is dropped a second time, so the result must equal the first
            ' one and come from a comprobante query, not a new authorization.
            entorno.Dejar("comp.xml", Entorno.Factura(1))

            Assert.Equal(autorizada, entorno.Leer("resul.txt"))
            Assert.True(File.Exists(entorno.Ruta("WSFEV1_objFECompConsulta.xml")))
            Assert.Equal(autorizada(1), entorno.Texto("txtCAE"))
        End Using
    End Sub

    <Fact>
    Public Sub UnaConsultaEscribeElUltimoAutorizado()
        Using entorno As New Entorno()
            entorno.Abrir()
            entorno.Dejar("comp.xml", Entorno.Factura(1))
            entorno.Dejar("comp.xml", Entorno.Factura(2))

            ' Invoices 1 and 2 were both authorized above, so this query reports 2, and changing
            ' the first argument to 6 gives 0.
            entorno.Dejar("cons.xml", Entorno.Consulta("1", "1"))
            Assert.Equal({"2"}, entorno.Leer("ulti.txt"))

            entorno.Dejar("cons.xml", Entorno.Consulta("6", "1"))
            Assert.Equal({"0"}, entorno.Leer("ulti.txt"))

            ' Otra empresa (otro CUIT) con el ticket de Prueba todavía vigente: se usa el suyo
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Otra.pfx"), entorno.Ruta("Otra.pfx"))
            ' The other company's certificate is copied in first, so its query runs under its own
            ' CUIT, which txtCUITTA must then show.
            entorno.Dejar("cons.xml", "<Consulta><Empresa>Otra</Empresa><CbteTipo>1</CbteTipo><PtoVta>1</PtoVta></Consulta>")
            Assert.Equal({"0"}, entorno.Leer("ulti.txt"))
            Assert.Equal("30712345671", entorno.Texto("txtCUITTA"))
        End Using
    End Sub

    <Fact>
    Public Sub SinServicioLaFacturaQuedaRechazadaConSuMensaje()
        Using entorno As New Entorno()
            entorno.Abrir()
            ' The query runs while the stub is still up, so only the invoice below meets the
            ' stopped service.
            entorno.Dejar("cons.xml", Entorno.Consulta("1", "1"))
            entorno.DetenerStub()

            entorno.Dejar("comp.xml", Entorno.Factura(1))

            Assert.Equal({"R", "No se pudo obtener el número del último comprobante autorizado. Intentelo nuevamente."}, entorno.Leer("resul.txt"))
            ' Exactly one message is expected, unlike the success case, where Mensajes stays
            ' empty.
            Assert.Single(entorno.Mensajes)
        End Using
    End Sub
End Class
