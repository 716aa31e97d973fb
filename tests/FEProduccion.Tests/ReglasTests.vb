Imports System.Xml
Imports Xunit

''' <summary>Las reglas en que se apoyan los trabajos, leídas en lo que el programa escribe.</summary>
Public Class ReglasTests
    <Fact>
    Public Sub UnPedidoRechazadoDejaRYLasObservacionesEnResul()
        Using entorno As New Entorno()
            entorno.Abrir()

            ' Número salteado (el próximo es 1) y un total que no es la suma de los importes
            entorno.Dejar("comp.xml", Entorno.Comprobante(1, 5, "16/12/2026", "<ImpTotal>100,00</ImpTotal><ImpNeto>90,00</ImpNeto>"))

            ' The file is the result letter followed by one "code: message" line per observation.
            ' Number 5 is not 0 + 1, which gives 10016. A total of 100 against 90 (the other
            ' amounts default to 0) gives 10048.
            Dim resultado = entorno.Leer("resul.txt")
            Assert.Equal("R", resultado(0))
            Assert.Equal(3, resultado.Length)
            Assert.StartsWith("10016: ", resultado(1))
            Assert.StartsWith("10048: ", resultado(2))
            Assert.Equal("", entorno.Texto("txtCAE"))
        End Using
    End Sub

    <Fact>
    Public Sub LoQueSeEnviaPorTipoConImportesYFechasEnFormaEsAR()
        Using entorno As New Entorno()
            entorno.Abrir()

            ' 201: IVA, tributos, comprobante asociado, moneda extranjera, CBU, alias y vencimiento del pago
            entorno.Dejar("comp.xml", Entorno.Comprobante(201, 1, "05/12/2026",
                "<MonId>DOL</MonId><MonCotiz>1.050,25</MonCotiz>" &
                "<Iva><AlicIva><Id>5</Id><BaseImp>1.000,00</BaseImp><Importe>210,00</Importe></AlicIva>" &
                "<AlicIva><Id>4</Id><BaseImp>234,50</BaseImp><Importe>24,62</Importe></AlicIva></Iva>" &
                "<Tributos><Tributo><Id>2</Id><Desc>IIBB</Desc><BaseImp>1.234,50</BaseImp><Alic>3,00</Alic><Importe>37,04</Importe></Tributo></Tributos>" &
                "<CbtesAsoc><CbteAsoc><Tipo>201</Tipo><PtoVta>2</PtoVta><Nro>7</Nro><Cuit>20123456786</Cuit><CbteFch>01/12/2026</CbteFch></CbteAsoc></CbtesAsoc>" &
                "<Alias>empresa.prueba</Alias><CBU>2850590940090418135201</CBU><FechaVtoPago>15/01/2027</FechaVtoPago>" &
                "<ImpTotal>1.506,16</ImpTotal><ImpNeto>1.234,50</ImpNeto><ImpTrib>37,04</ImpTrib><ImpIVA>234,62</ImpIVA>"))

            Assert.Equal("A", entorno.Leer("resul.txt")(0))
            Dim detalle = DetalleEnviado(entorno)
            Assert.Equal("20261205", Valor(detalle, "fe:CbteFch"))
            ' Amounts go out with an invariant dot and no trailing zeros, so 1.234,50 becomes
            ' 1234.5. Dates go from dd/MM/yyyy to yyyyMMdd.
            Assert.Equal("1506.16", Valor(detalle, "fe:ImpTotal"))
            Assert.Equal("1234.5", Valor(detalle, "fe:ImpNeto"))
            Assert.Equal("DOL", Valor(detalle, "fe:MonId"))
            Assert.Equal("1050.25", Valor(detalle, "fe:MonCotiz"))
            Assert.Equal("20270115", Valor(detalle, "fe:FchVtoPago"))
            Assert.Equal({"5|1000|210", "4|234.5|24.62"}, Filas(detalle, "fe:Iva/fe:AlicIva"))
            Assert.Equal({"2|IIBB|1234.5|3|37.04"}, Filas(detalle, "fe:Tributos/fe:Tributo"))
            Assert.Equal({"201|2|7|20123456786|20261201"}, Filas(detalle, "fe:CbtesAsoc/fe:CbteAsoc"))
            ' The CBU and alias each go out as an optional row under its own code, followed by a
            ' fixed 27|SCA row that the comprobante does not carry.
            Assert.Equal({"2101|2850590940090418135201", "2102|empresa.prueba", "27|SCA"}, Filas(detalle, "fe:Opcionales/fe:Opcional"))
            Assert.Null(detalle.SelectSingleNode("fe:PeriodoAsoc", Espacios(detalle)))

            ' 203: un solo opcional, 22 = S, y el período asociado; sin MonId va en pesos a 1
            entorno.Dejar("comp.xml", Entorno.Comprobante(203, 1, "16/12/2026",
                "<PeriodoAsoc><FchDesde>01/11/2026</FchDesde><FchHasta>30/11/2026</FchHasta></PeriodoAsoc>" &
                "<ImpTotal>100,00</ImpTotal><ImpOpEx>100,00</ImpOpEx>"))

            Assert.Equal("A", entorno.Leer("resul.txt")(0))
            detalle = DetalleEnviado(entorno)
            Assert.Equal({"22|S"}, Filas(detalle, "fe:Opcionales/fe:Opcional"))
            Assert.Equal({"20261101|20261130"}, Filas(detalle, "fe:PeriodoAsoc"))
            ' With no MonId in the comprobante, pesos at rate 1 are sent.
            Assert.Equal("PES", Valor(detalle, "fe:MonId"))
            Assert.Equal("1", Valor(detalle, "fe:MonCotiz"))
            Assert.Null(detalle.SelectSingleNode("fe:Iva", Espacios(detalle)))
            Assert.Null(detalle.SelectSingleNode("fe:CbtesAsoc", Espacios(detalle)))
        End Using
    End Sub

    <Fact>
    Public Sub UnaConsultaSinPuntoDeVentaAvisaYDejaCero()
        Using entorno As New Entorno()
            entorno.Abrir()

            entorno.Dejar("cons.xml", Entorno.Consulta("1", ""))

            ' Mensajes holds what the entorno's timer read from each dialog before closing it, so
            ' this is the one warning shown.
            Assert.Equal({"Debe ingresar un punto de venta"}, entorno.Mensajes)
            ' A missing point of sale writes 0 here, unlike an unreadable query, which writes -1
            ' further down.
            Assert.Equal({"0"}, entorno.Leer("ulti.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub ElTipoComoEnLaListaSirveParaPedirYConsultar()
        Using entorno As New Entorno()
            entorno.Abrir()
            Dim factura = Entorno.Comprobante("06 Factura B", 1, "16/12/2026", "<ImpTotal>100,00</ImpTotal><ImpNeto>100,00</ImpNeto>")

            entorno.Dejar("comp.xml", factura)
            Dim autorizada = entorno.Leer("resul.txt")
            Assert.Equal("A", autorizada(0))
            Dim pedido = entorno.LeerXml("WSFEV1_arrayFECAEDetRequest.xml")
            Assert.Equal("6", pedido.SelectSingleNode("//fe:FeCabReq/fe:CbteTipo", Espacios(pedido)).InnerText)

            entorno.Dejar("comp.xml", factura)
            ' Sending number 1 again to FECAESolicitar would be rejected with 10016. Identical
            ' output therefore means the second drop was answered from the stored authorization.
            Assert.Equal(autorizada, entorno.Leer("resul.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub UnaRespuestaSoloConErroresDejaRYLosErrores()
        Using entorno As New Entorno()
            entorno.Abrir()
            entorno.Dejar("comp.xml", Entorno.Factura(1))

            ' Consultar un número sin registro: 602 y ningún ResultGet
            entorno.Dejar("comp.xml", Entorno.Factura(0))
            Assert.Equal({"R", "602: No existen datos en nuestros registros para los parametros ingresados."}, entorno.Leer("resul.txt"))

            ' Un stand-in nuevo no acepta el ticket guardado: el pedido vuelve con Errors y sin cabecera ni detalle
            entorno.ReiniciarStub()
            entorno.Dejar("comp.xml", Entorno.Factura(1))
            Assert.Equal({"R", "600: ValidacionDeToken: firma inválida"}, entorno.Leer("resul.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub UnArchivoQueNoSePuedeLeerSeContestaYLaRevisionSigue()
        Using entorno As New Entorno()
            entorno.Abrir()

            entorno.Dejar("comp.xml", "<Comprobante><Empresa>Prueba</Empresa><CbteTipo>1</CbteTipo></Comprobante>")
            Dim resultado = entorno.Leer("resul.txt")
            ' A comprobante lacking point of sale, number and amounts still gets an answer: R and
            ' one more line.
            Assert.Equal(2, resultado.Length)
            Assert.Equal("R", resultado(0))

            entorno.Dejar("cons.xml", "<Consulta><Empresa>Prueba</Empresa></Consulta>")
            Assert.Equal({"-1"}, entorno.Leer("ulti.txt"))

            entorno.Dejar("comp.xml", Entorno.Factura(1))
            ' The folder keeps being watched after both unreadable files, and a valid factura is
            ' still authorized.
            Assert.Equal("A", entorno.Leer("resul.txt")(0))
        End Using
    End Sub

    Private Shared Function Espacios(ByVal nodo As XmlNode) As XmlNamespaceManager
        ' OwnerDocument is Nothing when the node is itself the document, hence the cast. The
        ' manager must use that document's NameTable to resolve the fe prefix.
        Dim espacio As New XmlNamespaceManager(If(nodo.OwnerDocument, CType(nodo, XmlDocument)).NameTable)
        espacio.AddNamespace("fe", "http://ar.gov.afip.dif.FEV1/")
        Return espacio
    End Function

    Private Shared Function DetalleEnviado(ByVal entorno As Entorno) As XmlNode
        Dim pedido = entorno.LeerXml("WSFEV1_arrayFECAEDetRequest.xml")
        ' Only the first detail is returned, which is the only one each test sends.
        Return pedido.SelectSingleNode("//fe:FeDetReq/fe:FECAEDetRequest", Espacios(pedido))
    End Function

    Private Shared Function Valor(ByVal detalle As XmlNode, ByVal ruta As String) As String
        Return detalle.SelectSingleNode(ruta, Espacios(detalle)).InnerText
    End Function

    ''' <summary>Cada nodo de la ruta como los valores de sus hijos separados por |.</summary>
    Private Shared Function Filas(ByVal detalle As XmlNode, ByVal ruta As String) As String()
        ' For example, an AlicIva with Id 5, BaseImp 1000 and Importe 210 becomes "5|1000|210",
        ' with children taken in document order.
        Return detalle.SelectNodes(ruta, Espacios(detalle)).Cast(Of XmlNode)().
            Select(Function(n) String.Join("|", n.ChildNodes.Cast(Of XmlNode)().Select(Function(h) h.InnerText))).ToArray()
    End Function
End Class
