' Stand-in de prueba de los servicios de AFIP, que no se alcanzan desde aquí: WSAA (loginCms) y
' WSFEv1 (FECompUltimoAutorizado, FECAESolicitar, FECompConsultar), en SOAP sobre HTTP.
' No es AFIP: firma sus propios tokens y guarda en memoria, mientras corre, los comprobantes que
' autoriza. Uso: mono AfipStub.exe http://127.0.0.1:8089/
Imports System.Globalization
Imports System.Net
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Pkcs
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports <xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">
Imports <xmlns:wsaa="http://wsaa.view.sua.dvadac.desein.afip.gov">
Imports <xmlns:fe="http://ar.gov.afip.dif.FEV1/">

Public Class ServidorAfip
    Private ReadOnly escucha As New HttpListener()
    ' Clave con la que este WSAA firma (sign) los tokens que entrega y el WSFEv1 los verifica
    Private ReadOnly claveFirma(31) As Byte
    ' Último número autorizado por cuit|ptoVta|tipo y comprobantes autorizados por cuit|ptoVta|tipo|nro
    Private ReadOnly ultimos As New Dictionary(Of String, Long)
    Private ReadOnly comprobantes As New Dictionary(Of String, XElement)
    Private ReadOnly azar As New Random()

    ''' <summary>Empieza a atender en prefijo, por ejemplo http://127.0.0.1:8089/</summary>
    Public Sub New(ByVal prefijo As String)
        RandomNumberGenerator.Create().GetBytes(claveFirma)
        escucha.Prefixes.Add(prefijo)
        escucha.Start()
        Dim hilo As New Threading.Thread(AddressOf Atender)
        hilo.IsBackground = True
        hilo.Start()
    End Sub

    Public Sub Detener()
        escucha.Close()
    End Sub

    Private Sub Atender()
        Do
            Dim contexto As HttpListenerContext
            Try
                contexto = escucha.GetContext()
            Catch ex As Exception
                Exit Do ' cerrado
            End Try
            Responder(contexto)
        Loop
    End Sub

    Private Sub Responder(ByVal contexto As HttpListenerContext)
        Dim estado As Integer = 200
        Dim respuesta As XElement
        Try
            Dim operacion As XElement = XDocument.Load(contexto.Request.InputStream).Root.<soap:Body>.Elements().First()
            SyncLock comprobantes
                Select Case operacion.Name.LocalName
                    Case "loginCms" : respuesta = LoginCms(operacion)
                    Case "FECompUltimoAutorizado" : respuesta = FECompUltimoAutorizado(operacion)
                    Case "FECAESolicitar" : respuesta = FECAESolicitar(operacion)
                    Case "FECompConsultar" : respuesta = FECompConsultar(operacion)
                    Case Else : Throw New InvalidOperationException("Operación desconocida: " & operacion.Name.LocalName)
                End Select
            End SyncLock
        Catch ex As Exception
            estado = 500
            respuesta = <soap:Fault><faultcode>soap:Server</faultcode><faultstring><%= ex.Message %></faultstring></soap:Fault>
        End Try
        Dim sobre As XElement = <soap:Envelope><soap:Body><%= respuesta %></soap:Body></soap:Envelope>
        Dim datos As Byte() = Encoding.UTF8.GetBytes(sobre.ToString(SaveOptions.DisableFormatting))
        contexto.Response.StatusCode = estado
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.OutputStream.Write(datos, 0, datos.Length)
        contexto.Response.Close()
    End Sub

    '============================ WSAA ============================'

    Private Function LoginCms(ByVal operacion As XElement) As XElement
        ' El CMS debe estar bien firmado; el pedido de adentro dice el servicio y el certificado el CUIT
        Dim cms As New SignedCms()
        cms.Decode(Convert.FromBase64String(operacion.<wsaa:in0>.Value))
        ' CheckSignature(True) checks only the CMS signature itself. The real WSAA also requires a
        ' certificate issued by AFIP's own authority and linked to the CUIT, so a self-made
        ' certificate passes here but not there.
        cms.CheckSignature(True)
        Dim pedido As XElement = XElement.Parse(Encoding.UTF8.GetString(cms.ContentInfo.Content))
        ' Only the service is read from the request. The real WSAA rejects requests whose
        ' generationTime and expirationTime fall outside its window, but this stub ignores those
        ' times and the uniqueId.
        If pedido.<service>.Value <> "wsfe" Then
            Throw New InvalidOperationException("coe.notAuthorized: servicio no autorizado: " & pedido.<service>.Value)
        End If
        Dim sujeto As String = cms.SignerInfos(0).Certificate.Subject
        Dim cuit As String = Regex.Match(sujeto, "SERIALNUMBER=CUIT (\d{11})").Groups(1).Value
        If cuit = "" Then Throw New InvalidOperationException("cms.cert.invalid: el certificado no tiene CUIT")

        ' A new ticket is issued on every call. The real WSAA refuses another ticket for the same
        ' certificate and service while the previous one is still valid, so asking again before
        ' expiry succeeds here and fails there.
        Dim generado As DateTimeOffset = DateTimeOffset.Now
        Dim vence As DateTimeOffset = generado.AddHours(12)
        Dim sso As XElement =
            <sso version="2.0">
                <id unique_id=<%= azar.Next() %> gen_time=<%= generado.ToUnixTimeSeconds() %> exp_time=<%= vence.ToUnixTimeSeconds() %>/>
                <operation type="login" value="granted">
                    <login service="wsfe" uid=<%= sujeto %>>
                        <relations><relation key=<%= cuit %> reltype="4"/></relations>
                    </login>
                </operation>
            </sso>
        Dim token As String = Convert.ToBase64String(Encoding.UTF8.GetBytes(sso.ToString(SaveOptions.DisableFormatting)))
        Dim ticket As XElement =
            <loginTicketResponse version="1.0">
                <header>
                    <uniqueId><%= azar.Next() %></uniqueId>
                    <generationTime><%= Iso8601(generado) %></generationTime>
                    <expirationTime><%= Iso8601(vence) %></expirationTime>
                </header>
                <credentials>
                    <token><%= token %></token>
                    <sign><%= Firma(token) %></sign>
                </credentials>
            </loginTicketResponse>
        Return <wsaa:loginCmsResponse><wsaa:loginCmsReturn><%= ticket.ToString() %></wsaa:loginCmsReturn></wsaa:loginCmsResponse>
    End Function

    Private Function Firma(ByVal token As String) As String
        Using hmac As New HMACSHA256(claveFirma)
            Return Convert.ToBase64String(hmac.ComputeHash(Encoding.UTF8.GetBytes(token)))
        End Using
    End Function

    Private Shared Function Iso8601(ByVal momento As DateTimeOffset) As String
        Return momento.ToString("yyyy-MM-ddTHH:mm:ss.fffzzz", CultureInfo.InvariantCulture)
    End Function

    '============================ WSFEv1 ============================'

    ''' <summary>Nothing si Auth es válido (token firmado aquí, vigente y para ese Cuit); si no, los Errors.</summary>
    Private Function ErroresAuth(ByVal operacion As XElement) As XElement
        Dim auth As XElement = operacion.<fe:Auth>.Single()
        Dim motivo As String = ""
        Try
            Dim token As String = auth.<fe:Token>.Value
            Dim sso As XElement = XElement.Parse(Encoding.UTF8.GetString(Convert.FromBase64String(token)))
            If auth.<fe:Sign>.Value <> Firma(token) Then
                motivo = "ValidacionDeToken: firma inválida"
            ElseIf CLng(sso.<id>.@exp_time) < DateTimeOffset.Now.ToUnixTimeSeconds() Then
                motivo = "ValidacionDeToken: token vencido"
            ElseIf Not sso...<relation>.Any(Function(r) r.@key = auth.<fe:Cuit>.Value) Then
                motivo = "ValidacionDeToken: el token no autoriza al Cuit " & auth.<fe:Cuit>.Value
            End If
        Catch ex As FormatException
            motivo = "ValidacionDeToken: token inválido"
        End Try
        If motivo = "" Then Return Nothing
        Return <fe:Errors><fe:Err><fe:Code>600</fe:Code><fe:Msg><%= motivo %></fe:Msg></fe:Err></fe:Errors>
    End Function

    Private Shared Function Clave(ByVal operacion As XElement, ByVal ptoVta As String, ByVal tipo As String) As String
        Return operacion.<fe:Auth>.<fe:Cuit>.Value & "|" & CInt(ptoVta) & "|" & CInt(tipo)
    End Function

    Private Function Ultimo(ByVal clave As String) As Long
        Dim nro As Long = 0
        ultimos.TryGetValue(clave, nro)
        Return nro
    End Function

    Private Function FECompUltimoAutorizado(ByVal operacion As XElement) As XElement
        Dim ptoVta As String = operacion.<fe:PtoVta>.Value
        Dim tipo As String = operacion.<fe:CbteTipo>.Value
        Dim errores As XElement = ErroresAuth(operacion)
        Return <fe:FECompUltimoAutorizadoResponse>
                   <fe:FECompUltimoAutorizadoResult>
                       <fe:PtoVta><%= ptoVta %></fe:PtoVta>
                       <fe:CbteTipo><%= tipo %></fe:CbteTipo>
                       <fe:CbteNro><%= If(errores Is Nothing, Ultimo(Clave(operacion, ptoVta, tipo)), 0) %></fe:CbteNro>
                       <%= errores %>
                   </fe:FECompUltimoAutorizadoResult>
               </fe:FECompUltimoAutorizadoResponse>
    End Function

    Private Function FECAESolicitar(ByVal operacion As XElement) As XElement
        Dim errores As XElement = ErroresAuth(operacion)
        If errores IsNot Nothing Then
            Return <fe:FECAESolicitarResponse><fe:FECAESolicitarResult><%= errores %></fe:FECAESolicitarResult></fe:FECAESolicitarResponse>
        End If
        Dim cabecera As XElement = operacion.<fe:FeCAEReq>.<fe:FeCabReq>.Single()
        Dim ptoVta As String = cabecera.<fe:PtoVta>.Value
        Dim tipo As String = cabecera.<fe:CbteTipo>.Value
        Dim claveSerie As String = Clave(operacion, ptoVta, tipo)
        Dim resultado As String = "A"
        Dim detalles As New List(Of XElement)
        For Each detalle As XElement In operacion.<fe:FeCAEReq>.<fe:FeDetReq>.<fe:FECAEDetRequest>
            Dim nro As Long = CLng(detalle.<fe:CbteDesde>.Value)
            Dim fecha As Date = Date.ParseExact(detalle.<fe:CbteFch>.Value, "yyyyMMdd", CultureInfo.InvariantCulture)
            Dim observaciones As New List(Of XElement)
            ' Only two checks are made: consecutive numbering with CbteDesde equal to CbteHasta,
            ' and the total being the sum of five amounts. The real WSFEv1 validates far more (IVA
            ' lines, documents, dates, currency) and can reject what this stub approves.
            If nro <> Ultimo(claveSerie) + 1 OrElse CLng(detalle.<fe:CbteHasta>.Value) <> nro Then
                observaciones.Add(Observacion(10016, "El numero o fecha del comprobante no se corresponde con el proximo a autorizar. Consultar metodo FECompUltimoAutorizado."))
            End If
            Dim suma As Decimal = Importe(detalle, "ImpTotConc") + Importe(detalle, "ImpNeto") + Importe(detalle, "ImpOpEx") + Importe(detalle, "ImpTrib") + Importe(detalle, "ImpIVA")
            If Importe(detalle, "ImpTotal") <> suma Then
                observaciones.Add(Observacion(10048, "El campo 'Importe Total' ImpTotal, debe ser igual a la suma de ImpTotConc + ImpNeto + ImpOpEx + ImpTrib + ImpIVA."))
            End If
            Dim cae As String = ""
            Dim vencimiento As String = ""
            If observaciones.Count = 0 Then
                cae = azar.Next(10000000, 100000000).ToString() & azar.Next(100000, 1000000).ToString()
                vencimiento = fecha.AddDays(10).ToString("yyyyMMdd", CultureInfo.InvariantCulture)
                ultimos(claveSerie) = nro
                comprobantes(claveSerie & "|" & nro) =
                    <fe:ResultGet>
                        <%= detalle.Elements() %>
                        <fe:Resultado>A</fe:Resultado>
                        <fe:CodAutorizacion><%= cae %></fe:CodAutorizacion>
                        <fe:EmisionTipo>CAE</fe:EmisionTipo>
                        <fe:FchVto><%= vencimiento %></fe:FchVto>
                        <fe:FchProceso><%= Date.Now.ToString("yyyyMMddHHmmss", CultureInfo.InvariantCulture) %></fe:FchProceso>
                        <fe:PtoVta><%= ptoVta %></fe:PtoVta>
                        <fe:CbteTipo><%= tipo %></fe:CbteTipo>
                    </fe:ResultGet>
            Else
                resultado = "R"
            End If
            detalles.Add(<fe:FECAEDetResponse>
                             <%= detalle.<fe:Concepto> %><%= detalle.<fe:DocTipo> %><%= detalle.<fe:DocNro> %>
                             <%= detalle.<fe:CbteDesde> %><%= detalle.<fe:CbteHasta> %><%= detalle.<fe:CbteFch> %>
                             <fe:Resultado><%= If(cae = "", "R", "A") %></fe:Resultado>
                             <%= If(observaciones.Count = 0, Nothing, <fe:Observaciones><%= observaciones %></fe:Observaciones>) %>
                             <fe:CAE><%= cae %></fe:CAE>
                             <fe:CAEFchVto><%= vencimiento %></fe:CAEFchVto>
                         </fe:FECAEDetResponse>)
        Next
        Return <fe:FECAESolicitarResponse>
                   <fe:FECAESolicitarResult>
                       <fe:FeCabResp>
                           <fe:Cuit><%= operacion.<fe:Auth>.<fe:Cuit>.Value %></fe:Cuit>
                           <fe:PtoVta><%= ptoVta %></fe:PtoVta>
                           <fe:CbteTipo><%= tipo %></fe:CbteTipo>
                           <fe:FchProceso><%= Date.Now.ToString("yyyyMMddHHmmss", CultureInfo.InvariantCulture) %></fe:FchProceso>
                           <fe:CantReg><%= detalles.Count %></fe:CantReg>
                           <fe:Resultado><%= resultado %></fe:Resultado>
                           <fe:Reproceso>N</fe:Reproceso>
                       </fe:FeCabResp>
                       <fe:FeDetResp><%= detalles %></fe:FeDetResp>
                   </fe:FECAESolicitarResult>
               </fe:FECAESolicitarResponse>
    End Function

    Private Shared Function Importe(ByVal detalle As XElement, ByVal nombre As String) As Decimal
        Dim valor As String = detalle.Elements(GetXmlNamespace(fe) + nombre).Select(Function(e) e.Value).DefaultIfEmpty("0").First()
        Return Math.Round(Decimal.Parse(valor, NumberStyles.Float, CultureInfo.InvariantCulture), 2)
    End Function

    Private Shared Function Observacion(ByVal codigo As Integer, ByVal mensaje As String) As XElement
        Return <fe:Obs><fe:Code><%= codigo %></fe:Code><fe:Msg><%= mensaje %></fe:Msg></fe:Obs>
    End Function

    Private Function FECompConsultar(ByVal operacion As XElement) As XElement
        Dim errores As XElement = ErroresAuth(operacion)
        If errores Is Nothing Then
            Dim pedido As XElement = operacion.<fe:FeCompConsReq>.Single()
            Dim registrado As XElement = Nothing
            If comprobantes.TryGetValue(Clave(operacion, pedido.<fe:PtoVta>.Value, pedido.<fe:CbteTipo>.Value) & "|" & CLng(pedido.<fe:CbteNro>.Value), registrado) Then
                Return <fe:FECompConsultarResponse><fe:FECompConsultarResult><%= registrado %></fe:FECompConsultarResult></fe:FECompConsultarResponse>
            End If
            errores = <fe:Errors><fe:Err><fe:Code>602</fe:Code><fe:Msg>No existen datos en nuestros registros para los parametros ingresados.</fe:Msg></fe:Err></fe:Errors>
        End If
        Return <fe:FECompConsultarResponse><fe:FECompConsultarResult><%= errores %></fe:FECompConsultarResult></fe:FECompConsultarResponse>
    End Function
End Class

Module Programa
    Sub Main(ByVal args As String())
        If args.Length <> 1 Then
            Console.Error.WriteLine("Uso: mono AfipStub.exe http://127.0.0.1:<puerto>/")
            Environment.Exit(2)
        End If
        Dim servidor As New ServidorAfip(args(0))
        Console.WriteLine("Stand-in de AFIP (WSAA y WSFEv1) escuchando en " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
