Imports System.IO
Imports Xunit

''' <summary>El ticket de acceso del WSAA (Autenticador.GenerarTA), por el camino del formulario.</summary>
Public Class AccesoTests
    <Fact>
    Public Sub SinTicketSeGeneraYElFormularioMuestraVencimientoTokenSignYCuit()
        Using entorno As New Entorno()
            entorno.Abrir()
            ' The fresh folder holds only the certificate, so the ticket file can only appear as a
            ' result of the query dropped below.
            Assert.False(File.Exists(entorno.Ruta("Prueba.xml")))

            entorno.Dejar("cons.xml", Entorno.Consulta("1", "1"))

            Dim ticket = entorno.LeerXml("Prueba.xml")
            Dim vence As Date = CDate(ticket.SelectSingleNode("/loginTicketResponse/header/expirationTime").InnerText)
            Assert.True(vence > Now.AddHours(11))
            Assert.Equal(vence.ToString("g"), entorno.Texto("txtExpiracionTA"))
            Assert.Equal(ticket.SelectSingleNode("//credentials/token").InnerText, entorno.Texto("txtTokenTA"))
            Assert.Equal(ticket.SelectSingleNode("//credentials/sign").InnerText, entorno.Texto("txtSignTA"))
            Assert.Equal("20123456786", entorno.Texto("txtCUITTA"))
            Assert.Equal({"0"}, entorno.Leer("ulti.txt"))
            Assert.Empty(entorno.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub UnTicketVencidoSeRenuevaAntesDeLaSiguienteLlamada()
        Using entorno As New Entorno()
            entorno.Abrir()
            entorno.Dejar("cons.xml", Entorno.Consulta("1", "1"))
            Dim ticket = entorno.LeerXml("Prueba.xml")
            ticket.SelectSingleNode("//expirationTime").InnerText = Now.AddMinutes(-5).ToString("yyyy-MM-ddTHH:mm:sszzz")
            File.WriteAllText(entorno.Ruta("Prueba.xml"), ticket.OuterXml)

            entorno.Dejar("comp.xml", Entorno.Factura(1))

            ticket = entorno.LeerXml("Prueba.xml")
            Dim vence As Date = CDate(ticket.SelectSingleNode("//expirationTime").InnerText)
            Assert.True(vence > Now.AddHours(11))
            Assert.Equal(vence.ToString("g"), entorno.Texto("txtExpiracionTA"))
            Assert.Equal("A", entorno.Leer("resul.txt")(0))
        End Using
    End Sub
End Class
