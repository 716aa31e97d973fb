' Polls the folder C:\FE on a timer and runs electronic-invoice requests against the WSFEv1 web
' service. When comp.xml appears, its invoice is loaded into the form's controls. The last
' authorized number for its type and point of sale is fetched. The invoice is then either sent for
' a CAE or looked up, and the outcome goes to resul.txt. When cons.xml appears instead, only the
' last authorized number is fetched and written to ulti.txt. The controls act as shared state: the
' request methods read the token, sign, CUIT, expiry, grids and totals from them, so
' CargarComprobante or CargarTA must run first.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Net

Public Class Cliente
    ''' <summary>
    ''' One service proxy and one credential object serve every call. CargarTA sets the proxy's Url,
    ''' and each request method copies the current token, sign and CUIT into FEAuthRequest before
    ''' calling.
    ''' </summary>
    Dim objWSFEV1 As New wsfev1.Service
    Dim FEAuthRequest As New wsfev1.FEAuthRequest
    ''' <summary>
    ''' Currency code and exchange rate of the loaded invoice. LimpiarCampos resets them,
    ''' CargarComprobante sets them (PES and 1 when MonId is absent), and SolicitarCAE sends them as
    ''' MonId and MonCotiz.
    ''' </summary>
    Dim Moneda As String
    Dim cotizacion As Double

    ''' <summary>
    ''' Runs once when the form loads, before any polling, so the culture below governs every later
    ''' CDbl and CDate on control text.
    ''' </summary>
    Private Sub Cliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' recomendados tls 1.2
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        ' The es-AR culture with a comma decimal separator makes CDbl read an amount such as
        ' "1234,56" as 1234.56 and makes CDate read dates day-first. The totals and dates in the
        ' incoming XML must follow that layout. The separators are only set when the culture had
        ' to be switched.
        If System.Threading.Thread.CurrentThread.CurrentCulture.ToString <> "es-AR" Then
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-AR")
            System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = ","
            System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyGroupSeparator = "."
            System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = ","
            System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberGroupSeparator = "."
        End If
        ' Starting the timer at load means polling begins without any user action. The handler is
        ' called directly: PerformClick ignores a button that can't be selected yet, as on load.
        cmdIniciar_Click(cmdIniciar, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Resets every input to its default before a new invoice or query is loaded, so values from
    ''' the previous file never leak into the next request. Totals fall back to "0" and the date to
    ''' today as yyyyMMdd.
    ''' </summary>
    Private Sub LimpiarCampos()
        cboCbteTipo.SelectedIndex = 0
        txtPtoVta.Text = "1"
        txtCbteNro.Text = ""
        txtCbteFch.Text = Now.ToString("yyyyMMdd")
        cboDocTipo.SelectedIndex = 25
        txtDocNro.Text = ""
        txtAlias.Text = ""
        txtCBU.Text = ""
        txtFechaVtoPago.Text = ""
        txtEmpresa.Text = ""
        txtImpTotal.Text = "0"
        txtImpTotConc.Text = "0"
        txtImpNeto.Text = "0"
        txtImpOpEx.Text = "0"
        txtImpTrib.Text = "0"
        txtImpIVA.Text = "0"
        gridIVA.Rows.Clear()
        gridTributos.Rows.Clear()
        gridCbteAsoc.Rows.Clear()
        txtCAE.Text = ""
        txtCAEFchVto.Text = ""
        TxtFechaDesde.Text = ""
        TxtFechaHasta.Text = ""
        Moneda = ""
        cotizacion = 1.0
    End Sub

    ''' <summary>
    ''' Loads the access ticket for the company in txtEmpresa: it reads the expiry, token and sign,
    ''' and takes the CUIT from inside the token. It depends on txtEmpresa being filled first.
    ''' </summary>
    Private Sub CargarTA()
        ' The WSFEv1 endpoint from the settings (UrlWSFEV1 in app.config) is set again each time a
        ' ticket is loaded.
        objWSFEV1.Url = System.Configuration.ConfigurationManager.AppSettings("UrlWSFEV1")
        ' The ticket and certificate share the company name, so company "X" uses C:\FE\X.xml and
        ' C:\FE\X.pfx. When the ticket is missing, GenerarTA is called with the certificate path
        ' and the ticket file is then loaded.
        Dim RutaTicketAcceso As String = "C:\FE\" & txtEmpresa.Text & ".xml"
        If Not FileExists(RutaTicketAcceso) Then
            Autenticador.GenerarTA("C:\FE\" & txtEmpresa.Text & ".pfx")
        End If
        Dim xmlTA As New XmlDocument()
        xmlTA.Load(RutaTicketAcceso)
        ' Leo los datos de encabezado del XML

        Dim expirationTime As Date = xmlTA.SelectSingleNode("/loginTicketResponse/header/expirationTime").InnerText
        ' The "g" format keeps only date, hours and minutes. The request methods convert this text
        ' back to a Date to test expiry, so that test works to the minute.
        txtExpiracionTA.Text = expirationTime.ToString("g")

        Dim nodeList As XmlNodeList = xmlTA.SelectNodes("/loginTicketResponse/credentials")
        ' solo debería haber un nodo
        For Each node As XmlNode In nodeList
            ' Token and sign are taken by position: the first child of credentials is the token
            ' and the second is the sign, whatever their element names.
            txtTokenTA.Text = node.ChildNodes.Item(0).InnerText
            txtSignTA.Text = node.ChildNodes.Item(1).InnerText
            Dim cadenaTokenFinal As Byte()
            ' The token is Base64 of an XML document. Its UTF-8 text is parsed again to reach the
            ' relations it lists.
            cadenaTokenFinal = System.Convert.FromBase64String(node.ChildNodes.Item(0).InnerText)
            Dim cadenaToken As String
            cadenaToken = System.Text.Encoding.UTF8.GetString(cadenaTokenFinal)
            ' deserealizo el XML del token para leer sus propios parámetros
            Dim xmlToken As XmlDocument = New XmlDocument()
            xmlToken.LoadXml(cadenaToken)
            Dim nodeListToken As XmlNodeList = xmlToken.SelectNodes("/sso/operation/login/relations/relation")
            ' The key attribute of the first relation is used as the CUIT. A token with no
            ' relation throws here.
            txtCUITTA.Text = nodeListToken(0).Attributes("key").InnerText

        Next

        ' FEAuthRequest is updated at once so that a caller using it right after a reload sends
        ' the new credentials. CLng requires the CUIT text to be numeric.
        FEAuthRequest.Token = txtTokenTA.Text
        FEAuthRequest.Sign = txtSignTA.Text
        FEAuthRequest.Cuit = CLng(txtCUITTA.Text)
    End Sub

    ''' <summary>
    ''' Fills the form from an invoice XML and then loads that company's ticket. A missing file only
    ''' clears the form, and no ticket is loaded. Empresa, CbteTipo, PtoVta, CbteNum, CbteFch,
    ''' DocTipo, DocNro and ImpTotal are read without a null check, so a file lacking any of them
    ''' throws to the caller.
    ''' </summary>
    Private Sub CargarComprobante(ByRef rutaComprobante As String)

        LimpiarCampos()

        If Not FileIO.FileSystem.FileExists(rutaComprobante) Then
            Exit Sub
        End If

        Dim xmlCbte As XmlDocument = New XmlDocument()
        xmlCbte.Load(rutaComprobante)

        '============================ DATOS DE CABECERA ============================'

        txtEmpresa.Text = xmlCbte.SelectSingleNode("/Comprobante/Empresa").InnerText()

        ' The raw type text becomes the combo text. Later steps keep only the part before the
        ' first space, so both a bare code and a longer list entry work.
        cboCbteTipo.Text = xmlCbte.SelectSingleNode("/Comprobante/CbteTipo").InnerText()

        txtPtoVta.Text = xmlCbte.SelectSingleNode("/Comprobante/PtoVta").InnerText()

        txtCbteNro.Text = xmlCbte.SelectSingleNode("/Comprobante/CbteNum").InnerText()

        Dim comp_date As Date
        ' CDate reads the date under es-AR, day before month. It is then shown as yyyyMMdd, the
        ' form the request sends as CbteFch.
        comp_date = CDate(xmlCbte.SelectSingleNode("/Comprobante/CbteFch").InnerText())
        txtCbteFch.Text = comp_date.ToString("yyyyMMdd")

        '-------------------------------------------------------------------------------------------------------------------------'

        '============================ DATOS DEL CLIENTE ============================'

        cboDocTipo.Text = xmlCbte.SelectSingleNode("/Comprobante/DocTipo").InnerText()

        txtDocNro.Text = xmlCbte.SelectSingleNode("/Comprobante/DocNro").InnerText()

        '-------------------------------------------------------------------------------------------------------------------------'

        ' MONEDA
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/MonId")) Then
            Moneda = xmlCbte.SelectSingleNode("/Comprobante/MonId").InnerText()
            cotizacion = CDbl(xmlCbte.SelectSingleNode("/Comprobante/MonCotiz").InnerText())
        Else
            Moneda = "PES"
            cotizacion = 1
        End If

        ' IVA
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/Iva/AlicIva")) Then
            Dim nodeListIVAs As XmlNodeList = xmlCbte.SelectNodes("/Comprobante/Iva/AlicIva")
            For Each ivas As XmlNode In nodeListIVAs
                gridIVA.Rows.Add()
                gridIVA.Item(0, gridIVA.RowCount - 1).Value = ivas.ChildNodes.Item(0).InnerText
                gridIVA.Item(1, gridIVA.RowCount - 1).Value = ivas.ChildNodes.Item(1).InnerText
                gridIVA.Item(2, gridIVA.RowCount - 1).Value = ivas.ChildNodes.Item(2).InnerText
            Next
        End If

        ' TRIBUTOS
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/Tributos/Tributo")) Then
            Dim nodeListTributos As XmlNodeList = xmlCbte.SelectNodes("/Comprobante/Tributos/Tributo")
            For Each tributos As XmlNode In nodeListTributos
                gridTributos.Rows.Add()
                gridTributos.Item(0, gridTributos.RowCount - 1).Value = tributos.ChildNodes.Item(0).InnerText
                gridTributos.Item(1, gridTributos.RowCount - 1).Value = tributos.ChildNodes.Item(1).InnerText
                gridTributos.Item(2, gridTributos.RowCount - 1).Value = tributos.ChildNodes.Item(2).InnerText
                gridTributos.Item(3, gridTributos.RowCount - 1).Value = tributos.ChildNodes.Item(3).InnerText
                gridTributos.Item(4, gridTributos.RowCount - 1).Value = tributos.ChildNodes.Item(4).InnerText
            Next
        End If

        ' CBTEASOC
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/CbtesAsoc/CbteAsoc")) Then
            Dim nodeListCbtesAsoc As XmlNodeList = xmlCbte.SelectNodes("/Comprobante/CbtesAsoc/CbteAsoc")
            For Each cbteAsoc As XmlNode In nodeListCbtesAsoc
                gridCbteAsoc.Rows.Add()
                gridCbteAsoc.Item(0, gridCbteAsoc.RowCount - 1).Value = cbteAsoc.ChildNodes.Item(0).InnerText
                gridCbteAsoc.Item(1, gridCbteAsoc.RowCount - 1).Value = cbteAsoc.ChildNodes.Item(1).InnerText
                gridCbteAsoc.Item(2, gridCbteAsoc.RowCount - 1).Value = cbteAsoc.ChildNodes.Item(2).InnerText
                gridCbteAsoc.Item(3, gridCbteAsoc.RowCount - 1).Value = cbteAsoc.ChildNodes.Item(3).InnerText
                Dim comp_date_asoc As Date
                ' The fifth child is converted implicitly to a Date under the current culture and
                ' stored as yyyyMMdd in column 4.
                comp_date_asoc = cbteAsoc.ChildNodes.Item(4).InnerText
                gridCbteAsoc.Item(4, gridCbteAsoc.RowCount - 1).Value = comp_date_asoc.ToString("yyyyMMdd")
            Next
        ElseIf Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/PeriodoAsoc")) Then
            Dim comp_date_desde As Date
            comp_date_desde = CDate(xmlCbte.SelectSingleNode("/Comprobante/PeriodoAsoc/FchDesde").InnerText())
            Dim comp_date_hasta As Date
            comp_date_hasta = CDate(xmlCbte.SelectSingleNode("/Comprobante/PeriodoAsoc/FchHasta").InnerText())
            TxtFechaDesde.Text = comp_date_desde.ToString("yyyyMMdd")
            TxtFechaHasta.Text = comp_date_hasta.ToString("yyyyMMdd")
        End If

        '-------------------------------------------------------------------------------------------------------------------------'

        ' DATOS DEL PAGO (alias y cbu del cliente, fecha de vto de pago)
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/Alias")) Then
            txtAlias.Text = xmlCbte.SelectSingleNode("/Comprobante/Alias").InnerText()
        End If

        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/CBU")) Then
            txtCBU.Text = xmlCbte.SelectSingleNode("/Comprobante/CBU").InnerText()
        End If

        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/FechaVtoPago")) Then
            Dim comp_date_vto_pago As Date
            comp_date_vto_pago = CDate(xmlCbte.SelectSingleNode("/Comprobante/FechaVtoPago").InnerText())
            txtFechaVtoPago.Text = comp_date_vto_pago.ToString("yyyyMMdd")
        End If

        '-------------------------------------------------------------------------------------------------------------------------'

        ' TOTALES

        txtImpTotal.Text = xmlCbte.SelectSingleNode("/Comprobante/ImpTotal").InnerText()
        ' Only ImpTotal is required. Each other total stays at the "0" set by LimpiarCampos when
        ' its element is absent.
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/ImpTotConc")) Then
            txtImpTotConc.Text = xmlCbte.SelectSingleNode("/Comprobante/ImpTotConc").InnerText()
        End If
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/ImpNeto")) Then
            txtImpNeto.Text = xmlCbte.SelectSingleNode("/Comprobante/ImpNeto").InnerText()
        End If
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/ImpOpEx")) Then
            txtImpOpEx.Text = xmlCbte.SelectSingleNode("/Comprobante/ImpOpEx").InnerText()
        End If
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/ImpTrib")) Then
            txtImpTrib.Text = xmlCbte.SelectSingleNode("/Comprobante/ImpTrib").InnerText()
        End If
        If Not IsNothing(xmlCbte.SelectSingleNode("/Comprobante/ImpIVA")) Then
            txtImpIVA.Text = xmlCbte.SelectSingleNode("/Comprobante/ImpIVA").InnerText()
        End If

        '-------------------------------------------------------------------------------------------------------------------------'

        ' CARGO EL TICKET DE ACCESO A AFIP A LA GRILLA
        CargarTA()

    End Sub

    ''' <summary>
    ''' Sends the loaded invoice by hand, with the same choice the timer makes. For example, if the
    ''' last authorized number is 41, invoice 42 is requested and 41 or lower is looked up instead.
    ''' </summary>
    Private Sub cmdSolicitarCAE_Click(sender As Object, e As EventArgs) Handles cmdSolicitarCAE.Click
        If txtCbteNro.Text = "" Then
            MessageBox.Show("No se encontraron comprobantes cargados.")
            Exit Sub
        End If
        ' This call also renews and reloads the ticket when the expiry shown is empty or past, so
        ' the later request uses current credentials.
        Dim ultimoN As Long = CompUltimoAutorizado(txtEmpresa.Text)
        Dim cbteNro As Long = Long.Parse(txtCbteNro.Text)

        If cbteNro > ultimoN Then
            SolicitarCAE()
        Else
            ConsultarComprobante()
        End If
    End Sub

    ''' <summary>
    ''' Builds and sends a single-invoice CAE request from the form's controls. It writes the
    ''' request and response to XML files, and the result to resul.txt.
    ''' </summary>
    Private Sub SolicitarCAE()
        Dim dateBase As Date = Now
        ' The expiry text written by CargarTA is converted back to a Date. CargarComprobante
        ' always calls CargarTA first, so on the timer path this text is filled.
        Dim expirationTime As Date = txtExpiracionTA.Text
        If expirationTime < dateBase Then
            Autenticador.GenerarTA("C:\FE\" & txtEmpresa.Text & ".pfx")
            CargarTA()
        End If

        FEAuthRequest.Token = txtTokenTA.Text
        FEAuthRequest.Sign = txtSignTA.Text
        FEAuthRequest.Cuit = CLng(txtCUITTA.Text)

        ' Instanciar varabilesobjWSFE
        Dim FeCabReq As New wsfev1.FECAECabRequest 'Cabecera
        Dim FeCAEReq As New wsfev1.FECAERequest    'Request
        Dim FeCAEResp As wsfev1.FECAEResponse  'Response

        ' CantReg is 1 and CbteDesde equals CbteHasta below, so exactly one detail record is sent.
        Dim FeDetReq(0) As wsfev1.FECAEDetRequest 'Detalle del request

        ' The array is sized from the row count. With no rows, the bounds run from 0 to -1, giving
        ' an empty array that the Length test below leaves out of the request.
        Dim iva(gridIVA.RowCount - 1) As wsfev1.AlicIva
        Dim indIva As Integer = 0
        For indIva = 0 To gridIVA.RowCount - 1
            Dim alic As New wsfev1.AlicIva
            ' Grid cells hold the XML text. It is converted to the property types under the
            ' current culture when assigned.
            alic.Id = gridIVA.Rows(indIva).Cells(0).Value
            alic.BaseImp = gridIVA.Rows(indIva).Cells(1).Value
            alic.Importe = gridIVA.Rows(indIva).Cells(2).Value
            iva(indIva) = alic
        Next

        Dim tributos(gridTributos.RowCount - 1) As wsfev1.Tributo
        Dim indTributos As Integer = 0
        For indTributos = 0 To gridTributos.RowCount - 1
            Dim tributo As New wsfev1.Tributo
            tributo.Id = gridTributos.Rows(indTributos).Cells(0).Value
            tributo.Desc = gridTributos.Rows(indTributos).Cells(1).Value
            tributo.BaseImp = gridTributos.Rows(indTributos).Cells(2).Value
            tributo.Alic = gridTributos.Rows(indTributos).Cells(3).Value
            tributo.Importe = gridTributos.Rows(indTributos).Cells(4).Value
            tributos(indTributos) = tributo
        Next

        Dim cbtesAsoc(gridCbteAsoc.RowCount - 1) As wsfev1.CbteAsoc
        Dim indCbtesAsoc As Integer = 0
        For indCbtesAsoc = 0 To gridCbteAsoc.RowCount - 1
            Dim cbteAsoc As New wsfev1.CbteAsoc
            cbteAsoc.Tipo = gridCbteAsoc.Rows(indCbtesAsoc).Cells(0).Value
            cbteAsoc.PtoVta = gridCbteAsoc.Rows(indCbtesAsoc).Cells(1).Value
            cbteAsoc.Nro = gridCbteAsoc.Rows(indCbtesAsoc).Cells(2).Value
            cbteAsoc.Cuit = gridCbteAsoc.Rows(indCbtesAsoc).Cells(3).Value
            cbteAsoc.CbteFch = gridCbteAsoc.Rows(indCbtesAsoc).Cells(4).Value
            cbtesAsoc(indCbtesAsoc) = cbteAsoc
        Next

        ' The type is taken from the text before the first space, as in CompUltimoAutorizado, so
        ' both list items and bare codes work.
        Dim iCbteTipo As Long = Long.Parse(cboCbteTipo.Text.Split(CChar(" "))(0))

        'CBU, Alias y CVU del cliente.
        Dim optionals(2) As wsfev1.Opcional
        ' Types 201 and 206 carry three optionals: CBU under 2101, alias under 2102, and id 27
        ' with "SCA". Types 203 and 208 instead replace the array with a single entry, id 22 with
        ' "S".
        If iCbteTipo = 201 Or iCbteTipo = 206 Then
            Dim opc1 As New wsfev1.Opcional
            opc1.Id = 2101
            opc1.Valor = txtCBU.Text
            optionals(0) = opc1

            Dim opc2 As New wsfev1.Opcional
            opc2.Id = 2102
            opc2.Valor = txtAlias.Text
            optionals(1) = opc2

            Dim opc3 As New wsfev1.Opcional
            opc3.Id = 27
            opc3.Valor = "SCA"
            optionals(2) = opc3
        End If

        If iCbteTipo = 203 Or iCbteTipo = 208 Then
            ReDim optionals(0)
            Dim opc3 As New wsfev1.Opcional
            opc3.Id = 22
            opc3.Valor = "S"
            optionals(0) = opc3
        End If

        ' The period object is always built but is attached to the detail only when both dates are
        ' present.
        Dim period As New wsfev1.Periodo()
        'Periodo (Del comprobante asociado (203 o 208))
        If TxtFechaDesde.Text <> "" And TxtFechaHasta.Text <> "" Then
            period.FchDesde = TxtFechaDesde.Text
            period.FchHasta = TxtFechaHasta.Text
        End If

        ' The header's type and point of sale must match the values used for the last-number
        ' lookup, or the numbering comparison made earlier does not apply.
        FeCabReq.CantReg = 1
        FeCabReq.CbteTipo = CInt(iCbteTipo)
        FeCabReq.PtoVta = CInt(txtPtoVta.Text)

        Dim fedetreq0 As New wsfev1.FECAEDetRequest
        With fedetreq0
            ' Concepto is fixed at 1, which is why both service dates are sent empty.
            .Concepto = 1
            .DocTipo = CInt(cboDocTipo.Text)
            ' An empty document number is sent as 0, and the form shows that 0 too.
            If txtDocNro.Text = "" Then
                txtDocNro.Text = "0"
            End If
            .DocNro = CLng(txtDocNro.Text)
            .CbteDesde = CLng(txtCbteNro.Text)
            .CbteHasta = CLng(txtCbteNro.Text)
            .CbteFch = txtCbteFch.Text
            ' All amounts go through CDbl under es-AR, so "0" and comma-decimal texts both
            ' convert.
            .ImpTotal = CDbl(txtImpTotal.Text)
            .ImpTotConc = CDbl(txtImpTotConc.Text)
            .ImpNeto = CDbl(txtImpNeto.Text)
            .ImpOpEx = CDbl(txtImpOpEx.Text)
            .ImpTrib = CDbl(txtImpTrib.Text)
            .ImpIVA = CDbl(txtImpIVA.Text)
            .FchServDesde = ""
            .FchServHasta = ""
            .FchVtoPago = txtFechaVtoPago.Text
            .MonId = Moneda
            .MonCotiz = cotizacion
            If TxtFechaDesde.Text <> "" And TxtFechaHasta.Text <> "" Then
                .PeriodoAsoc = period
            End If
            ' Optionals are attached only for types above 200. All four types handled above exceed
            ' 200.
            If iCbteTipo > 200 Then
                .Opcionales = optionals
            End If

            ' Empty arrays are left unset, so the request omits these sections instead of sending
            ' empty lists.
            If iva.Length <> 0 Then .Iva = iva

            If tributos.Length <> 0 Then .Tributos = tributos

            If cbtesAsoc.Length <> 0 Then .CbtesAsoc = cbtesAsoc

        End With

        FeDetReq(0) = fedetreq0

        With FeCAEReq
            .FeCabReq = FeCabReq
            .FeDetReq = FeDetReq
        End With

        ' The request is written to disk before the call and overwritten on each invoice, so the
        ' file always holds the latest attempt.
        Dim sw As New StreamWriter("C:\FE\WSFEV1_arrayFECAEDetRequest.xml")
        Dim Xs As XmlSerializer = New XmlSerializer(FeCAEReq.GetType)
        Xs.Serialize(sw, FeCAEReq)
        sw.Close()

        ' directorio y archivo donde se almacena la salida de la aplicación (tipo log)
        Dim fileNameRes As String = "C:\FE\resul.txt"
        ' wLog starts as Nothing so the Catch can tell whether the log was opened before closing
        ' it.
        Dim wLog As StreamWriter = Nothing

        Try
            ' resul.txt is overwritten for each invoice. The first line is the result, then CAE
            ' and its expiry only when the result is "A", then errors, events and observations as
            ' "code: message". An answer with errors only, and no header, counts as "R".
            wLog = New StreamWriter(fileNameRes)

            ' Invoco al webservice
            FeCAEResp = objWSFEV1.FECAESolicitar(FEAuthRequest, FeCAEReq)

            If FeCAEResp IsNot Nothing Then

                ' The full response is kept on disk, overwritten each time, next to the request
                ' file written above.
                Dim swRespuesta As New StreamWriter("C:\FE\WSFEV1_objFECAEResponse.xml")
                Dim XsRespuesta As XmlSerializer = New XmlSerializer(FeCAEResp.GetType)
                XsRespuesta.Serialize(swRespuesta, FeCAEResp)
                swRespuesta.Close()

                wLog.WriteLine(If(FeCAEResp.FeCabResp Is Nothing, "R", FeCAEResp.FeCabResp.Resultado.ToString()))

                ' The CAE and its expiry come from the first detail response, matching the single
                ' record that was sent.
                If FeCAEResp.FeCabResp IsNot Nothing AndAlso FeCAEResp.FeCabResp.Resultado = "A" Then
                    txtCAE.Text = FeCAEResp.FeDetResp(0).CAE
                    txtCAEFchVto.Text = FeCAEResp.FeDetResp(0).CAEFchVto

                    wLog.WriteLine(FeCAEResp.FeDetResp(0).CAE)
                    wLog.WriteLine(FeCAEResp.FeDetResp(0).CAEFchVto)
                End If
            End If

            If FeCAEResp.Errors IsNot Nothing Then
                For j = 0 To FeCAEResp.Errors.Length - 1
                    wLog.WriteLine(FeCAEResp.Errors(j).Code.ToString() + ": " + FeCAEResp.Errors(j).Msg)
                Next
            End If

            If FeCAEResp.Events IsNot Nothing Then
                For j = 0 To FeCAEResp.Events.Length - 1
                    wLog.WriteLine(FeCAEResp.Events(j).Code.ToString() + ": " + FeCAEResp.Events(j).Msg)
                Next
            End If

            ' Observations are read only from the first detail, the only one requested.
            If FeCAEResp.FeDetResp IsNot Nothing AndAlso FeCAEResp.FeDetResp(0).Observaciones IsNot Nothing Then
                For i = 0 To FeCAEResp.FeDetResp(0).Observaciones.Length - 1
                    wLog.WriteLine(FeCAEResp.FeDetResp(0).Observaciones(i).Code.ToString() + ": " + FeCAEResp.FeDetResp(0).Observaciones(i).Msg.ToString())
                Next
            End If

            wLog.Close()
        Catch ex As Exception
            ' A failed call still leaves a status line ("R") and the message, as a failed lookup
            ' of the last number does.
            If wLog IsNot Nothing Then wLog.Close()
            ' EscribirRechazo opens resul.txt again and overwrites it. After an exception the file
            ' holds only "R" and the message, not any lines written before the failure.
            EscribirRechazo(fileNameRes, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up an invoice that is already numbered, by point of sale, type and number. It writes
    ''' the outcome to resul.txt in the same layout as SolicitarCAE, with the CAE lines only for a
    ''' result of "A" issued as "CAE".
    ''' </summary>
    Private Sub ConsultarComprobante()
        Dim dateBase As Date = Now
        Dim expirationTime As Date = txtExpiracionTA.Text
        If expirationTime < dateBase Then
            Autenticador.GenerarTA("C:\FE\" & txtEmpresa.Text & ".pfx")
            CargarTA()
        End If

        FEAuthRequest.Token = txtTokenTA.Text
        FEAuthRequest.Sign = txtSignTA.Text
        FEAuthRequest.Cuit = CLng(txtCUITTA.Text)

        ' Instanciar varabilesobjWSFE
        Dim FeCompConsReq As New wsfev1.FECompConsultaReq 'Request        
        Dim FeCompConsRes As wsfev1.FECompConsultaResponse  'Response

        FeCompConsReq.PtoVta = CInt(txtPtoVta.Text)
        ' The type code is the text before the first space, as in SolicitarCAE and
        ' CompUltimoAutorizado.
        FeCompConsReq.CbteTipo = CInt(cboCbteTipo.Text.Split(CChar(" "))(0))
        FeCompConsReq.CbteNro = CLng(txtCbteNro.Text)

        Dim fileNameRes As String = "C:\FE\resul.txt"
        Dim wLog As StreamWriter = Nothing

        Try
            ' A lookup with errors only, and no result, counts as "R".
            wLog = New StreamWriter(fileNameRes)

            ' Invoco al webservice
            FeCompConsRes = objWSFEV1.FECompConsultar(FEAuthRequest, FeCompConsReq)


            If FeCompConsRes IsNot Nothing Then

                ' The lookup response is kept in its own XML file, separate from the CAE response
                ' file.
                Dim swRespuesta As New StreamWriter("C:\FE\WSFEV1_objFECompConsulta.xml")
                Dim XsRespuesta As XmlSerializer = New XmlSerializer(FeCompConsRes.GetType)
                XsRespuesta.Serialize(swRespuesta, FeCompConsRes)
                swRespuesta.Close()

                wLog.WriteLine(If(FeCompConsRes.ResultGet Is Nothing, "R", FeCompConsRes.ResultGet.Resultado.ToString()))

                ' The null check comes first with AndAlso, so the two Resultado and EmisionTipo
                ' tests only run when a result exists.
                If FeCompConsRes.ResultGet IsNot Nothing AndAlso ((FeCompConsRes.ResultGet.Resultado = "A") And (FeCompConsRes.ResultGet.EmisionTipo = "CAE")) Then
                    txtCAE.Text = FeCompConsRes.ResultGet.CodAutorizacion
                    txtCAEFchVto.Text = FeCompConsRes.ResultGet.FchVto

                    wLog.WriteLine(FeCompConsRes.ResultGet.CodAutorizacion.ToString())
                    wLog.WriteLine(FeCompConsRes.ResultGet.FchVto.ToString())
                End If
            End If

            If FeCompConsRes.Errors IsNot Nothing Then
                For j = 0 To FeCompConsRes.Errors.Length - 1
                    wLog.WriteLine(FeCompConsRes.Errors(j).Code.ToString() + ": " + FeCompConsRes.Errors(j).Msg.ToString())
                Next
            End If

            If FeCompConsRes.Events IsNot Nothing Then
                For j = 0 To FeCompConsRes.Events.Length - 1
                    wLog.WriteLine(FeCompConsRes.Events(j).Code.ToString() + ": " + FeCompConsRes.Events(j).Msg.ToString())
                Next
            End If

            wLog.Close()
        Catch ex As Exception
            If wLog IsNot Nothing Then wLog.Close()
            EscribirRechazo(fileNameRes, ex.Message)
            ' Unlike SolicitarCAE, a failed lookup also shows a message box. On the timer path,
            ' the file is not deleted and the timer not re-enabled until the box is closed.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the result file of a failure: the status line "R" and then the message.
    ''' </summary>
    Private Sub EscribirRechazo(ByVal ruta As String, ByVal mensaje As String)
        ' StreamWriter with only a path overwrites the file, so the caller's earlier result lines
        ' are replaced.
        Dim sw As New StreamWriter(ruta)
        sw.WriteLine("R")
        sw.WriteLine(mensaje)
        sw.Close()
    End Sub

    ''' <summary>
    ''' Returns the last authorized number for the selected type and point of sale. It returns 0
    ''' after either validation message, -1 when the service call throws, and otherwise the number
    ''' reported. Errors and some events are shown as message boxes.
    ''' </summary>
    Private Function CompUltimoAutorizado(Empresa As String) As Long
        ' Nothing assigned to a Long is 0, the value returned by the two early exits.
        CompUltimoAutorizado = Nothing
        Dim resultado As Long = 0
        Dim resp As wsfev1.FERecuperaLastCbteResponse
        Dim dateBase As Date
        Dim expirationTime As Date
        If cboCbteTipo.Text = "" Then
            MessageBox.Show("Debe seleccionar un tipo de comprobante")
            Exit Function
        End If

        If txtPtoVta.Text = "" Then
            MessageBox.Show("Debe ingresar un punto de venta")
            Exit Function
        End If

        dateBase = Now
        If txtExpiracionTA.Text <> "" Then
            expirationTime = txtExpiracionTA.Text
        End If

        ' Or evaluates both sides. When the text is empty, expirationTime keeps Date's default
        ' minimum value, which is also earlier than now, so the ticket is renewed either way.
        If txtExpiracionTA.Text = "" Or expirationTime < dateBase Then
            ' Empresa is used only for the certificate path. CargarTA rebuilds its own paths from
            ' txtEmpresa, so the two should name the same company.
            Autenticador.GenerarTA("C:\FE\" & Empresa & ".pfx")
            CargarTA()
        End If

        FEAuthRequest.Token = txtTokenTA.Text
        FEAuthRequest.Sign = txtSignTA.Text
        FEAuthRequest.Cuit = CLng(txtCUITTA.Text)

        ' Long.Parse runs outside the Try, so non-numeric point-of-sale or type text throws to the
        ' caller instead of returning -1.
        Dim iPtoVta As Long = Long.Parse(txtPtoVta.Text)
        ' The code is taken before the first space: "11 abc" and "11" both give 11.
        Dim iCbteTipo As Long = Long.Parse(cboCbteTipo.Text.Split(CChar(" "))(0))

        Try
            resp = objWSFEV1.FECompUltimoAutorizado(FEAuthRequest, CInt(iPtoVta), CInt(iCbteTipo))

            If resp IsNot Nothing Then
                resultado = resp.CbteNro
            End If

            If resp.Errors IsNot Nothing Then
                For j = 0 To resp.Errors.Length - 1
                    MessageBox.Show("Código: " + resp.Errors(j).Code.ToString + vbCrLf + "Mensaje: " + resp.Errors(j).Msg)
                Next
            End If
            ' En caso de ser necesario hay que validar también los eventos.
            If resp.Events IsNot Nothing Then
                For jj = 0 To resp.Events.Length - 1
                    ' Event codes 4, 5 and 18 are compared as text and not shown. Every other
                    ' event opens a message box.
                    If resp.Events(jj).Code.ToString <> "4" And resp.Events(jj).Code.ToString <> "5" And resp.Events(jj).Code.ToString <> "18" Then
                        MessageBox.Show("Código: " + resp.Events(jj).Code.ToString + vbCrLf + "Mensaje: " + resp.Events(jj).Msg)
                    End If
                Next
            End If
        Catch ex As Exception
            resultado = -1
            MessageBox.Show(ex.Message)
        End Try

        CompUltimoAutorizado = resultado
    End Function

    Private Sub cmdActualizar_Click(sender As Object, e As EventArgs)
        Dim rutaComprobante As String = "C:\FE\comp.xml"
        CargarComprobante(rutaComprobante)
    End Sub

    ''' <summary>
    ''' Each tick handles at most one file. An invoice in comp.xml takes priority over a query in
    ''' cons.xml. The timer is switched off while a file is processed so message boxes shown
    ''' meanwhile can't start a second tick.
    ''' </summary>
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        Dim rutaComprobante As String = "C:\FE\comp.xml"
        Dim rutaConsulta As String = "C:\FE\cons.xml"
        Dim rutaResultado As String = "C:\FE\resul.txt"
        Dim rutaUltAutorizado As String = "C:\FE\ulti.txt"

        If FileIO.FileSystem.FileExists(rutaComprobante) Then
            ' Disabling before the Try means a slow service call or an open message box never
            ' overlaps with the next tick.
            Timer.Enabled = False

            Try
                CargarComprobante(rutaComprobante)

                Dim ultimoN As Long = CompUltimoAutorizado(txtEmpresa.Text)
                Dim cbteNro As Long = Long.Parse(txtCbteNro.Text)

                ' -1 means the service call failed, so no request is sent and resul.txt gets "R"
                ' with a retry message.
                If ultimoN = -1 Then
                    EscribirRechazo(rutaResultado, "No se pudo obtener el número del último comprobante autorizado. Intentelo nuevamente.")
                Else
                    ' A number above the last authorized one is new and gets a CAE; any other
                    ' number is looked up so its existing CAE is reported.
                    If cbteNro > ultimoN Then
                        SolicitarCAE()
                    Else
                        ConsultarComprobante()
                    End If
                End If
            Catch ex As Exception
                ' An invoice file that can't be read or sent gets the same layout, with the
                ' message, and is removed below like any other, so polling goes on.
                EscribirRechazo(rutaResultado, ex.Message)
            End Try

            Try
                ' The file is deleted whether processing succeeded or not. A failed delete is
                ' ignored, and the file is then picked up again on a later tick.
                FileIO.FileSystem.DeleteFile(rutaComprobante)
            Catch ex As Exception
            End Try

            Timer.Enabled = True

        ElseIf FileIO.FileSystem.FileExists(rutaConsulta) Then
            Timer.Enabled = False

            ' A query reuses the form: it clears it, then sets only company, type and point of
            ' sale before asking for the last number.
            LimpiarCampos()

            ' The file is checked again because it may have gone since the ElseIf test.
            If Not FileIO.FileSystem.FileExists(rutaConsulta) Then
                Exit Sub
            End If

            Try
                Dim xmlConsulta As XmlDocument = New XmlDocument()
                xmlConsulta.Load(rutaConsulta)

                ' Empresa, CbteTipo and PtoVta are required here. A missing one throws and leads
                ' to -1 in ulti.txt.
                txtEmpresa.Text = xmlConsulta.SelectSingleNode("/Consulta/Empresa").InnerText()
                cboCbteTipo.Text = xmlConsulta.SelectSingleNode("/Consulta/CbteTipo").InnerText()
                txtPtoVta.Text = xmlConsulta.SelectSingleNode("/Consulta/PtoVta").InnerText()
                ' The ticket of the company named in the query, as CargarComprobante does for an invoice.
                CargarTA()

                Dim ultimoN As Long = CompUltimoAutorizado(txtEmpresa.Text)
                ' ulti.txt receives the last authorized number: -1 after a service failure or a query
                ' file that can't be read, 0 after a validation exit.
                Dim wLog As New StreamWriter(rutaUltAutorizado)

                ' The number is written as a single line with nothing else, so a reader of
                ' ulti.txt gets just that value.
                wLog.WriteLine(ultimoN)

                wLog.Close()
            Catch ex As Exception
                ' The failure branch writes only -1, the value CompUltimoAutorizado also returns
                ' when its service call fails.
                Dim swError As New StreamWriter(rutaUltAutorizado)
                swError.WriteLine(-1)
                swError.Close()
            End Try

            Try
                FileIO.FileSystem.DeleteFile(rutaConsulta)
            Catch ex As Exception
            End Try

            Timer.Enabled = True

        End If
    End Sub

    Private Sub cmdCompUltimoAutorizado_Click_1(sender As Object, e As EventArgs) Handles cmdCompUltimoAutorizado.Click
    End Sub

    ''' <summary>
    ''' End stops the process at once, stopping the timer with it, even in the middle of polling.
    ''' </summary>
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        End
    End Sub

    ''' <summary>
    ''' Starts polling and locks type, point of sale and the last-number button so they can't change
    ''' while the timer drives requests. The load handler calls it directly.
    ''' </summary>
    Private Sub cmdIniciar_Click(sender As Object, e As EventArgs) Handles cmdIniciar.Click
        cboCbteTipo.Enabled = False
        txtPtoVta.Enabled = False
        cmdCompUltimoAutorizado.Enabled = False
        cmdIniciar.Enabled = False
        cmdDetener.Enabled = True
        Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops polling and unlocks the inputs. A tick already running finishes, and its closing step
    ''' sets the timer back on.
    ''' </summary>
    Private Sub cmdDetener_Click(sender As Object, e As EventArgs) Handles cmdDetener.Click
        Timer.Enabled = False
        cboCbteTipo.Enabled = True
        txtPtoVta.Enabled = True
        cmdCompUltimoAutorizado.Enabled = True
        cmdIniciar.Enabled = True
        cmdDetener.Enabled = False
    End Sub
End Class
