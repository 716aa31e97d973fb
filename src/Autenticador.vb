Imports System.Configuration
Imports System.Globalization
Imports System.IO
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Xml

''' <summary>
''' Obtiene el ticket de acceso (TA) al servicio wsfe desde el WSAA de AFIP.
''' </summary>
Module Autenticador
    Private Const Servicio As String = "wsfe"

    ''' <summary>
    ''' Firma el pedido del ticket con el certificado y la clave privada de RutaCertificado (.pfx
    ''' sin contraseña), lo envía al WSAA de la configuración (UrlWSAA) y guarda la respuesta junto
    ''' al certificado, con el mismo nombre y extensión .xml, reemplazando la anterior.
    ''' </summary>
    Public Sub GenerarTA(ByVal RutaCertificado As String)
        ' Pedido del ticket (loginTicketRequest), válido diez minutos antes y después de ahora
        Dim ahora As DateTime = DateTime.Now
        Dim xmlPedido As New XmlDocument()
        xmlPedido.LoadXml("<loginTicketRequest version=""1.0""><header><uniqueId/><generationTime/><expirationTime/></header><service/></loginTicketRequest>")
        xmlPedido.SelectSingleNode("//uniqueId").InnerText = CUInt(DateTime.UtcNow.Subtract(New DateTime(1970, 1, 1)).TotalSeconds).ToString()
        xmlPedido.SelectSingleNode("//generationTime").InnerText = ahora.AddMinutes(-10).ToString("yyyy-MM-ddTHH:mm:sszzz", CultureInfo.InvariantCulture)
        xmlPedido.SelectSingleNode("//expirationTime").InnerText = ahora.AddMinutes(10).ToString("yyyy-MM-ddTHH:mm:sszzz", CultureInfo.InvariantCulture)
        xmlPedido.SelectSingleNode("//service").InnerText = Servicio

        ' Firma CMS con el certificado incluido
        Dim certificado As New X509Certificate2(RutaCertificado, "")
        Dim cms As New SignedCms(New ContentInfo(Encoding.UTF8.GetBytes(xmlPedido.OuterXml)))
        Dim firmante As New CmsSigner(certificado)
        firmante.IncludeOption = X509IncludeOption.EndCertOnly
        cms.ComputeSignature(firmante)

        ' Envío al WSAA y guardo el ticket (loginTicketResponse)
        Dim servicioWsaa As New Wsaa.LoginCMSService
        servicioWsaa.Url = ConfigurationManager.AppSettings("UrlWSAA")
        Dim ticket As String = servicioWsaa.loginCms(Convert.ToBase64String(cms.Encode()))
        File.WriteAllText(Path.ChangeExtension(RutaCertificado, ".xml"), ticket)
    End Sub
End Module
