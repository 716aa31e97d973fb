Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsfev1
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' MyBase.New must be the first statement. Nothing here sets Timeout, Credentials or
            ' Proxy, so they keep the base class defaults, and only Url is replaced.
            MyBase.New
            ' Every call on this instance posts to whatever Url holds at call time. Code that
            ' targets another endpoint assigns Url after construction and before the first
            ' FECAESolicitar, FECompConsultar or FECompUltimoAutorizado call.
            Me.Url = "https://servicios1.afip.gov.ar/wsfev1/service.asmx"
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ar.gov.afip.dif.FEV1/FECAESolicitar", RequestNamespace:="http://ar.gov.afip.dif.FEV1/", ResponseNamespace:="http://ar.gov.afip.dif.FEV1/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FECAESolicitar(ByVal Auth As FEAuthRequest, ByVal FeCAEReq As FECAERequest) As FECAEResponse
            ' Invoke looks up this method by the string name to read the SoapDocumentMethod
            ' settings above, so the string must stay equal to the function name. With Wrapped and
            ' Literal style, Auth and then FeCAEReq become child elements of one FECAESolicitar
            ' element in the request namespace, in array order. The first attribute argument is
            ' sent as the SOAPAction header. A SOAP fault is thrown as SoapException and an HTTP
            ' failure as WebException, so no partial result is returned.
            Dim results() As Object = Me.Invoke("FECAESolicitar", New Object() {Auth, FeCAEReq})
            ' Invoke returns the decoded response parts in an object array, with the return value
            ' at index 0. If the response had no matching element, the slot is Nothing and so is
            ' the result. A non-Nothing FECAEResponse still has to be checked through its Errors
            ' and FeCabResp members, because nothing here inspects them.
            Return CType(results(0),FECAEResponse)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ar.gov.afip.dif.FEV1/FECompConsultar", RequestNamespace:="http://ar.gov.afip.dif.FEV1/", ResponseNamespace:="http://ar.gov.afip.dif.FEV1/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FECompConsultar(ByVal Auth As FEAuthRequest, ByVal FeCompConsReq As FECompConsultaReq) As FECompConsultaResponse
            ' Same calling pattern as FECAESolicitar: the name string drives the attribute lookup,
            ' and Auth and FeCompConsReq are serialized in that order. The numeric members of
            ' FECompConsultaReq are value types, so any left unset go out as 0 instead of being
            ' left out.
            Dim results() As Object = Me.Invoke("FECompConsultar", New Object() {Auth, FeCompConsReq})
            ' The cast reads slot 0 only. ResultGet, Errors and Events are left for the caller to
            ' inspect, and any of them may be Nothing if the response omitted it.
            Return CType(results(0),FECompConsultaResponse)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ar.gov.afip.dif.FEV1/FECompUltimoAutorizado", RequestNamespace:="http://ar.gov.afip.dif.FEV1/", ResponseNamespace:="http://ar.gov.afip.dif.FEV1/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FECompUltimoAutorizado(ByVal Auth As FEAuthRequest, ByVal PtoVta As Integer, ByVal CbteTipo As Integer) As FERecuperaLastCbteResponse
            ' PtoVta and CbteTipo are boxed into the argument array and written as plain integer
            ' elements after Auth. No range check happens here, so 0 or a negative value is sent
            ' exactly as passed.
            Dim results() As Object = Me.Invoke("FECompUltimoAutorizado", New Object() {Auth, PtoVta, CbteTipo})
            ' The returned object carries CbteNro as an Integer. Nothing here adds to it or
            ' compares it with earlier values, so any numbering built on it is done by the caller.
            Return CType(results(0),FERecuperaLastCbteResponse)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FEAuthRequest
        
        ''' <summary>
        ''' Token and Sign are plain strings. A Nothing value makes XmlSerializer leave the element
        ''' out of the request rather than send it empty, while an empty string is written as an
        ''' empty element.
        ''' </summary>
        Private tokenField As String
        
        ''' <summary>
        ''' Stored as given, with no trimming or checks. The same FEAuthRequest instance can be
        ''' passed to each Service call, since serialization only reads it.
        ''' </summary>
        Private signField As String
        
        ''' <summary>
        ''' Long, so values past Integer.MaxValue of 2147483647, such as 30000000000, fit without
        ''' overflow. Being a value type, it is always serialized, and an instance whose Cuit was
        ''' never set sends 0.
        ''' </summary>
        Private cuitField As Long
        
        '''<remarks/>
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Sign() As String
            Get
                Return Me.signField
            End Get
            Set
                Me.signField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cuit() As Long
            Get
                Return Me.cuitField
            End Get
            Set
                Me.cuitField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAERequest
        
        ''' <summary>
        ''' The header part of the request. If it is left as Nothing, no FeCabReq element is
        ''' written, and nothing here checks for that before Invoke runs.
        ''' </summary>
        Private feCabReqField As FECAECabRequest
        
        ''' <summary>
        ''' Detail entries are written inside a FeDetReq wrapper, with one FECAEDetRequest child per
        ''' element. A Nothing array drops the wrapper entirely, while a length-0 array writes an
        ''' empty wrapper. The attribute on the property makes the serializer skip Nothing slots
        ''' instead of writing nil elements.
        ''' </summary>
        Private feDetReqField As FECAEDetRequest()
        
        '''<remarks/>
        Public Property FeCabReq() As FECAECabRequest
            Get
                Return Me.feCabReqField
            End Get
            Set
                Me.feCabReqField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property FeDetReq() As FECAEDetRequest()
            Get
                ' Hands back the stored array itself, so editing an element through the returned
                ' reference changes what the next Invoke serializes.
                Return Me.feDetReqField
            End Get
            Set
                Me.feDetReqField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAECabRequest
        
        ''' <summary>
        ''' No code here reads or derives CantReg from FeDetReq. For a request with two detail
        ''' entries, whatever value the caller assigned is what is sent.
        ''' </summary>
        Private cantRegField As Integer
        
        ''' <summary>
        ''' Integer fields in this header default to 0 and are always written. A header built
        ''' without setting PtoVta therefore sends PtoVta 0.
        ''' </summary>
        Private ptoVtaField As Integer
        
        ''' <summary>
        ''' Same as PtoVta: always serialized and 0 when unset. The property does no validation.
        ''' </summary>
        Private cbteTipoField As Integer
        
        '''<remarks/>
        Public Property CantReg() As Integer
            Get
                Return Me.cantRegField
            End Get
            Set
                Me.cantRegField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PtoVta() As Integer
            Get
                Return Me.ptoVtaField
            End Get
            Set
                Me.ptoVtaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CbteTipo() As Integer
            Get
                Return Me.cbteTipoField
            End Get
            Set
                Me.cbteTipoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAEDetRequest
        
        ''' <summary>
        ''' XmlSerializer writes child elements in the order the properties of this class are
        ''' declared, starting with Concepto. Moving a property therefore changes the element
        ''' sequence in the request.
        ''' </summary>
        Private conceptoField As Integer
        
        ''' <summary>
        ''' Integer with no range check. It is always written, even when never assigned.
        ''' </summary>
        Private docTipoField As Integer
        
        ''' <summary>
        ''' Long, so numbers past Integer.MaxValue (2147483647), such as 30000000000, fit without
        ''' overflow. It is always serialized, so an unset value goes out as 0.
        ''' </summary>
        Private docNroField As Long
        
        ''' <summary>
        ''' CbteDesde and CbteHasta are separate Longs. Nothing here requires CbteDesde &lt;=
        ''' CbteHasta or fills one from the other, so a single-number range needs both set, for
        ''' example 15 and 15.
        ''' </summary>
        Private cbteDesdeField As Long
        
        ''' <summary>
        ''' An Integer such as FERecuperaLastCbteResponse.CbteNro widens into this Long without
        ''' loss. However, CbteNro + 1 is computed in Integer arithmetic, so with 2147483647 it
        ''' throws OverflowException before any widening, while CLng(CbteNro) + 1 gives 2147483648.
        ''' </summary>
        Private cbteHastaField As Long
        
        ''' <summary>
        ''' Kept as text. No date parsing or format check happens here, so the string is sent
        ''' exactly as assigned, and Nothing leaves the element out.
        ''' </summary>
        Private cbteFchField As String
        
        ''' <summary>
        ''' No code here sums the other amounts into ImpTotal, so the caller supplies every amount.
        ''' These are binary Doubles: 0.1 + 0.2 is 0.30000000000000004, and XmlSerializer writes all
        ''' those digits. Math.Round(0.1 + 0.2, 2) gives 0.3 and is sent as 0.3.
        ''' </summary>
        Private impTotalField As Double
        
        ''' <summary>
        ''' Like every Double here, it is written even when never assigned and then appears as 0 in
        ''' the request.
        ''' </summary>
        Private impTotConcField As Double
        
        ''' <summary>
        ''' Independent of ImpTotal and ImpIVA. Setting one does not change the others.
        ''' </summary>
        Private impNetoField As Double
        
        ''' <summary>
        ''' Defaults to 0 and is always sent.
        ''' </summary>
        Private impOpExField As Double
        
        ''' <summary>
        ''' Kept separate from the Tributos array. Nothing here totals the Tributo.Importe values
        ''' into ImpTrib, so the caller keeps the two in agreement.
        ''' </summary>
        Private impTribField As Double
        
        ''' <summary>
        ''' Likewise separate from the Iva array of AlicIva entries. A change to one is not
        ''' reflected in the other.
        ''' </summary>
        Private impIVAField As Double
        
        ''' <summary>
        ''' Unlike the numeric fields, these date strings are omitted from the request while
        ''' Nothing, so leaving them unset sends no element at all.
        ''' </summary>
        Private fchServDesdeField As String
        
        ''' <summary>
        ''' Nothing here compares FchServHasta with FchServDesde or checks that either is a valid
        ''' date.
        ''' </summary>
        Private fchServHastaField As String
        
        ''' <summary>
        ''' Text passed through unchanged. It is omitted when Nothing, like the two service dates
        ''' above.
        ''' </summary>
        Private fchVtoPagoField As String
        
        ''' <summary>
        ''' Sent exactly as assigned, with no check against any list of values. Nothing omits the
        ''' element.
        ''' </summary>
        Private monIdField As String
        
        ''' <summary>
        ''' A Double that defaults to 0 and is always written. An instance built without setting
        ''' MonCotiz therefore sends 0.
        ''' </summary>
        Private monCotizField As Double
        
        ''' <summary>
        ''' Optional array. While it is Nothing, no CbtesAsoc element is written, and Nothing slots
        ''' inside a non-Nothing array are skipped because of the attribute on the property.
        ''' </summary>
        Private cbtesAsocField As CbteAsoc()
        
        ''' <summary>
        ''' Same array handling as CbtesAsoc: Nothing omits the wrapper, and an empty array writes
        ''' an empty one.
        ''' </summary>
        Private tributosField As Tributo()
        
        ''' <summary>
        ''' Same handling. Each AlicIva becomes one child element, in array order.
        ''' </summary>
        Private ivaField As AlicIva()
        
        ''' <summary>
        ''' Same handling for Opcional entries, one child element per non-Nothing slot.
        ''' </summary>
        Private opcionalesField As Opcional()
        
        ''' <summary>
        ''' A single nested object rather than an array. Nothing leaves the PeriodoAsoc element out.
        ''' </summary>
        Private periodoAsocField As Periodo
        
        '''<remarks/>
        Public Property Concepto() As Integer
            Get
                Return Me.conceptoField
            End Get
            Set
                Me.conceptoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DocTipo() As Integer
            Get
                Return Me.docTipoField
            End Get
            Set
                Me.docTipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DocNro() As Long
            Get
                Return Me.docNroField
            End Get
            Set
                Me.docNroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CbteDesde() As Long
            Get
                Return Me.cbteDesdeField
            End Get
            Set
                Me.cbteDesdeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CbteHasta() As Long
            Get
                Return Me.cbteHastaField
            End Get
            Set
                Me.cbteHastaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CbteFch() As String
            Get
                Return Me.cbteFchField
            End Get
            Set
                Me.cbteFchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImpTotal() As Double
            Get
                Return Me.impTotalField
            End Get
            Set
                Me.impTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImpTotConc() As Double
            Get
                Return Me.impTotConcField
            End Get
            Set
                Me.impTotConcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImpNeto() As Double
            Get
                Return Me.impNetoField
            End Get
            Set
                Me.impNetoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImpOpEx() As Double
            Get
                Return Me.impOpExField
            End Get
            Set
                Me.impOpExField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImpTrib() As Double
            Get
                Return Me.impTribField
            End Get
            Set
                Me.impTribField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImpIVA() As Double
            Get
                Return Me.impIVAField
            End Get
            Set
                Me.impIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FchServDesde() As String
            Get
                Return Me.fchServDesdeField
            End Get
            Set
                Me.fchServDesdeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FchServHasta() As String
            Get
                Return Me.fchServHastaField
            End Get
            Set
                Me.fchServHastaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FchVtoPago() As String
            Get
                Return Me.fchVtoPagoField
            End Get
            Set
                Me.fchVtoPagoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MonId() As String
            Get
                Return Me.monIdField
            End Get
            Set
                Me.monIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MonCotiz() As Double
            Get
                Return Me.monCotizField
            End Get
            Set
                Me.monCotizField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property CbtesAsoc() As CbteAsoc()
            Get
                ' Returns the stored reference, not a copy. A caller can therefore fill the array
                ' after assigning it, and the filled values are what gets sent.
                Return Me.cbtesAsocField
            End Get
            Set
                Me.cbtesAsocField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Tributos() As Tributo()
            Get
                Return Me.tributosField
            End Get
            Set
                Me.tributosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Iva() As AlicIva()
            Get
                Return Me.ivaField
            End Get
            Set
                Me.ivaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Opcionales() As Opcional()
            Get
                Return Me.opcionalesField
            End Get
            Set
                Me.opcionalesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PeriodoAsoc() As Periodo
            Get
                Return Me.periodoAsocField
            End Get
            Set
                Me.periodoAsocField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class CbteAsoc
        
        ''' <summary>
        ''' Integer, always written, and 0 when unset.
        ''' </summary>
        Private tipoField As Integer
        
        Private ptoVtaField As Integer
        
        ''' <summary>
        ''' Long like FECAEDetRequest.CbteDesde, so a number taken from there assigns without
        ''' conversion.
        ''' </summary>
        Private nroField As Long
        
        ''' <summary>
        ''' String here, while FEAuthRequest.Cuit is a Long. Under Option Strict Off a Long assigned
        ''' here converts implicitly, so 30000000000 becomes "30000000000". The reverse direction
        ''' throws InvalidCastException for text that is not a number.
        ''' </summary>
        Private cuitField As String
        
        ''' <summary>
        ''' Date kept as text with no checks. Nothing omits it.
        ''' </summary>
        Private cbteFchField As String
        
        '''<remarks/>
        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PtoVta() As Integer
            Get
                Return Me.ptoVtaField
            End Get
            Set
                Me.ptoVtaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nro() As Long
            Get
                Return Me.nroField
            End Get
            Set
                Me.nroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cuit() As String
            Get
                Return Me.cuitField
            End Get
            Set
                Me.cuitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CbteFch() As String
            Get
                Return Me.cbteFchField
            End Get
            Set
                Me.cbteFchField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class Tributo
        
        ''' <summary>
        ''' Short, unlike AlicIva.Id, which is an Integer. With Option Strict Off an Integer
        ''' assigned to Id converts implicitly, and a value beyond 32767, such as 40000, throws
        ''' OverflowException at the assignment.
        ''' </summary>
        Private idField As Short
        
        ''' <summary>
        ''' Free text. Nothing leaves the element out of the request.
        ''' </summary>
        Private descField As String
        
        ''' <summary>
        ''' BaseImp, Alic and Importe are stored separately. Nothing here computes Importe from the
        ''' other two, so each has to be set.
        ''' </summary>
        Private baseImpField As Double
        
        ''' <summary>
        ''' Double, always written, and 0 when unset.
        ''' </summary>
        Private alicField As Double
        
        ''' <summary>
        ''' Not derived from BaseImp or Alic. The caller's value is sent as is, with full binary
        ''' precision.
        ''' </summary>
        Private importeField As Double
        
        '''<remarks/>
        Public Property Id() As Short
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Desc() As String
            Get
                Return Me.descField
            End Get
            Set
                Me.descField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseImp() As Double
            Get
                Return Me.baseImpField
            End Get
            Set
                Me.baseImpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Alic() As Double
            Get
                Return Me.alicField
            End Get
            Set
                Me.alicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Importe() As Double
            Get
                Return Me.importeField
            End Get
            Set
                Me.importeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class AlicIva
        
        ''' <summary>
        ''' Integer identifier. It is always written and is 0 if never set.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Base amount for this entry, stored independently of Importe.
        ''' </summary>
        Private baseImpField As Double
        
        ''' <summary>
        ''' Not computed from BaseImp here. It is a Double subject to the same binary rounding as
        ''' the FECAEDetRequest amounts.
        ''' </summary>
        Private importeField As Double
        
        '''<remarks/>
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseImp() As Double
            Get
                Return Me.baseImpField
            End Get
            Set
                Me.baseImpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Importe() As Double
            Get
                Return Me.importeField
            End Get
            Set
                Me.importeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class Opcional
        
        ''' <summary>
        ''' Both members of Opcional are strings, so an entry with neither set still serializes as
        ''' an empty Opcional element.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Sent unchanged, with no format check.
        ''' </summary>
        Private valorField As String
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class Periodo
        
        ''' <summary>
        ''' Start of the period as text. Nothing omits the element.
        ''' </summary>
        Private fchDesdeField As String
        
        ''' <summary>
        ''' Nothing here checks that FchHasta is later than FchDesde.
        ''' </summary>
        Private fchHastaField As String
        
        '''<remarks/>
        Public Property FchDesde() As String
            Get
                Return Me.fchDesdeField
            End Get
            Set
                Me.fchDesdeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FchHasta() As String
            Get
                Return Me.fchHastaField
            End Get
            Set
                Me.fchHastaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAEResponse
        
        ''' <summary>
        ''' Filled by deserialization. It is Nothing when the response had no FeCabResp element.
        ''' </summary>
        Private feCabRespField As FECAECabResponse
        
        ''' <summary>
        ''' When the response carries no FeDetResp element, this stays Nothing rather than becoming
        ''' an empty array. A For Each over it needs a Nothing check first.
        ''' </summary>
        Private feDetRespField As FECAEDetResponse()
        
        ''' <summary>
        ''' Same rule as FeDetResp: Nothing when absent, which is distinct from an empty list of
        ''' events.
        ''' </summary>
        Private eventsField As Evt()
        
        ''' <summary>
        ''' Nothing when the response has no Errors element. A caller that tests Errors.Length
        ''' without a Nothing check throws NullReferenceException.
        ''' </summary>
        Private errorsField As Err()
        
        '''<remarks/>
        Public Property FeCabResp() As FECAECabResponse
            Get
                Return Me.feCabRespField
            End Get
            Set
                Me.feCabRespField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property FeDetResp() As FECAEDetResponse()
            Get
                Return Me.feDetRespField
            End Get
            Set
                Me.feDetRespField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Events() As Evt()
            Get
                Return Me.eventsField
            End Get
            Set
                Me.eventsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Errors() As Err()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAECabResponse
        
        ''' <summary>
        ''' Text exactly as returned. No value here is compared or mapped to a status.
        ''' </summary>
        Private resultadoField As String
        
        '''<remarks/>
        Public Property Resultado() As String
            Get
                Return Me.resultadoField
            End Get
            Set
                Me.resultadoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAEDetResponse
        
        ''' <summary>
        ''' Nothing unless the response included an Observaciones element.
        ''' </summary>
        Private observacionesField As Obs()
        
        ''' <summary>
        ''' String as received. Nothing here checks whether it is empty.
        ''' </summary>
        Private cAEField As String
        
        ''' <summary>
        ''' Kept as text, not parsed into a date.
        ''' </summary>
        Private cAEFchVtoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Observaciones() As Obs()
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CAE() As String
            Get
                Return Me.cAEField
            End Get
            Set
                Me.cAEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CAEFchVto() As String
            Get
                Return Me.cAEFchVtoField
            End Get
            Set
                Me.cAEFchVtoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class Obs
        
        ''' <summary>
        ''' Obs, Err and Evt have the same two members but are separate types, so an Obs array
        ''' cannot be assigned where Err() is expected.
        ''' </summary>
        Private codeField As Integer
        
        ''' <summary>
        ''' Message text as received, or Nothing if the element was absent.
        ''' </summary>
        Private msgField As String
        
        '''<remarks/>
        Public Property Code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class Err
        
        ''' <summary>
        ''' Integer code from the response. It is 0 if the element was missing.
        ''' </summary>
        Private codeField As Integer
        
        ''' <summary>
        ''' Nothing if the element was absent.
        ''' </summary>
        Private msgField As String
        
        '''<remarks/>
        Public Property Code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class Evt
        
        ''' <summary>
        ''' Same layout as Err, kept as a separate type so the Events and Errors arrays hold
        ''' distinct element types.
        ''' </summary>
        Private codeField As Integer
        
        ''' <summary>
        ''' Text as received, unparsed.
        ''' </summary>
        Private msgField As String
        
        '''<remarks/>
        Public Property Code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECompConsultaReq
        
        ''' <summary>
        ''' The properties are declared CbteTipo, CbteNro, PtoVta, and that is the order the
        ''' elements are written in the FECompConsultar request.
        ''' </summary>
        Private cbteTipoField As Integer
        
        ''' <summary>
        ''' Long, so any number held in FECAEDetRequest.CbteDesde fits here unchanged.
        ''' </summary>
        Private cbteNroField As Long
        
        ''' <summary>
        ''' Always written, and 0 if unset.
        ''' </summary>
        Private ptoVtaField As Integer
        
        '''<remarks/>
        Public Property CbteTipo() As Integer
            Get
                Return Me.cbteTipoField
            End Get
            Set
                Me.cbteTipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CbteNro() As Long
            Get
                Return Me.cbteNroField
            End Get
            Set
                Me.cbteNroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PtoVta() As Integer
            Get
                Return Me.ptoVtaField
            End Get
            Set
                Me.ptoVtaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECompConsultaResponse
        
        ''' <summary>
        ''' Nothing when the response carried no ResultGet element. Errors and Events are filled
        ''' independently of it.
        ''' </summary>
        Private resultGetField As FECompConsResponse
        
        ''' <summary>
        ''' Nothing when absent, not an empty array.
        ''' </summary>
        Private errorsField As Err()
        
        ''' <summary>
        ''' Same rule as Errors: Nothing when absent.
        ''' </summary>
        Private eventsField As Evt()
        
        '''<remarks/>
        Public Property ResultGet() As FECompConsResponse
            Get
                Return Me.resultGetField
            End Get
            Set
                Me.resultGetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Errors() As Err()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Events() As Evt()
            Get
                Return Me.eventsField
            End Get
            Set
                Me.eventsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECompConsResponse
        
        ''' <summary>
        ''' All four members of this class are strings, kept exactly as received with no parsing.
        ''' </summary>
        Private resultadoField As String
        
        Private codAutorizacionField As String
        
        Private emisionTipoField As String
        
        ''' <summary>
        ''' Held as text, so any date comparison needs parsing by the caller.
        ''' </summary>
        Private fchVtoField As String
        
        '''<remarks/>
        Public Property Resultado() As String
            Get
                Return Me.resultadoField
            End Get
            Set
                Me.resultadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodAutorizacion() As String
            Get
                Return Me.codAutorizacionField
            End Get
            Set
                Me.codAutorizacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmisionTipo() As String
            Get
                Return Me.emisionTipoField
            End Get
            Set
                Me.emisionTipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FchVto() As String
            Get
                Return Me.fchVtoField
            End Get
            Set
                Me.fchVtoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FERecuperaLastCbteResponse
        
        ''' <summary>
        ''' Integer, so a response value above 2147483647 cannot be held. XmlSerializer then throws
        ''' while reading the response, and the failure comes out of the Invoke call in
        ''' FECompUltimoAutorizado rather than as a wrong number.
        ''' </summary>
        Private cbteNroField As Integer
        
        ''' <summary>
        ''' Nothing when the response has no Errors element.
        ''' </summary>
        Private errorsField As Err()
        
        ''' <summary>
        ''' Nothing when the response has no Events element.
        ''' </summary>
        Private eventsField As Evt()
        
        '''<remarks/>
        Public Property CbteNro() As Integer
            Get
                Return Me.cbteNroField
            End Get
            Set
                Me.cbteNroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Errors() As Err()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Events() As Evt()
            Get
                Return Me.eventsField
            End Get
            Set
                Me.eventsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of an asynchronous FEParamGetTiposOpcional call. Error, Cancelled and
    ''' UserState come from the base class, and the response is kept in results. This file is
    ''' tool-generated from the service description, so hand edits are lost when the web reference
    ''' is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposOpcionalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array reference passed to the constructor, not a copy. The response is
        ''' expected at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments. On a failed or
        ''' cancelled call, exception or cancelled carries the outcome, and results need not hold a
        ''' response.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As OpcionalTipoResponse
            Get
                ' Must run before the array is read. It throws TargetInvocationException wrapping
                ' Error when the call failed, or InvalidOperationException when it was cancelled.
                ' Callers then see the real cause rather than an index or cast failure on results.
                Me.RaiseExceptionIfNecessary
                ' Only slot 0 is read. CType throws InvalidCastException if the element is another
                ' type, and a Nothing element yields Nothing.
                Return CType(Me.results(0),OpcionalTipoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposConceptoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as FEParamGetTiposOpcionalCompletedEventArgs. The response is expected at
        ''' index 0 of this array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' MyBase.New must come first in a Visual Basic constructor. It records exception,
        ''' cancelled and userState for the Error, Cancelled and UserState properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored without inspection, so a short or Nothing array fails only
            ' later, when Result reads slot 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ConceptoTipoResponse
            Get
                ' Throws on failure or cancellation before results is touched. Check Error and
                ' Cancelled first to handle those cases without catching an exception.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is cast to ConceptoTipoResponse, and a Nothing slot returns Nothing.
                Return CType(Me.results(0),ConceptoTipoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetPtosVentaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other completed-event argument classes here. Slot 0 holds the
        ''' response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same shape as the other constructors here: base state first, then the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No check on length or element types happens at this point.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FEPtoVentaResponse
            Get
                ' Reading Result on a failed or cancelled call throws, so test Error and Cancelled
                ' in the handler first.
                Me.RaiseExceptionIfNecessary
                ' For a completed call whose results array is Nothing, this line throws
                ' NullReferenceException. For a length-0 array, it throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),FEPtoVentaResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposCbteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other completed-event argument classes here. Slot 0 holds the
        ''' response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor captures the outcome, so Error and Cancelled are available even
        ''' when results is Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed and shared with whoever built it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CbteTipoResponse
            Get
                ' Reading Result on a failed or cancelled call throws, so test Error and Cancelled
                ' in the handler first.
                Me.RaiseExceptionIfNecessary
                ' A CbteTipoResponse in slot 0 is returned as is. Any other type there throws
                ' InvalidCastException.
                Return CType(Me.results(0),CbteTipoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposDocCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other completed-event argument classes here. Slot 0 holds the
        ''' response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base state is set before the array, as Visual Basic requires for MyBase.New.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as passed. Result is its only reader.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DocTipoResponse
            Get
                ' Reading Result on a failed or cancelled call throws, so test Error and Cancelled
                ' in the handler first.
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is read. Further elements, if present, are ignored.
                Return CType(Me.results(0),DocTipoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposPaisesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other completed-event argument classes here. Slot 0 holds the
        ''' response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Records the outcome in the base class first. UserState lets a handler match this
        ''' completion to the call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying, so the array must not be altered between construction and
            ' reading Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FEPaisResponse
            Get
                ' Reading Result on a failed or cancelled call throws, so test Error and Cancelled
                ' in the handler first.
                Me.RaiseExceptionIfNecessary
                ' Cast to FEPaisResponse. A Nothing slot yields Nothing rather than an exception.
                Return CType(Me.results(0),FEPaisResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEAConsultarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept from the constructor. Result expects a FECAEAGetResponse at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction order as the other argument classes: base outcome, then results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FECAEAGetResponse
            Get
                ' No element of results is read until this check passes, so for a failed or
                ' cancelled call the array contents never matter.
                Me.RaiseExceptionIfNecessary
                ' FECAEAConsultar and FECAEASolicitar both expose a FECAEAGetResponse here, so
                ' handlers for the two can share code that reads Result.
                Return CType(Me.results(0),FECAEAGetResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEARegInformativoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FECAEAResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base outcome first, then the array, which is not checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FECAEAResponse
            Get
                ' Guards the read below, so Result either throws for the recorded outcome or
                ' returns slot 0.
                Me.RaiseExceptionIfNecessary
                ' Cast only. A wrong element type throws InvalidCastException, and Nothing passes
                ' through as Nothing.
                Return CType(Me.results(0),FECAEAResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEASinMovimientoConsultarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FECAEASinMovConsResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores outcome and array with no validation of either.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FECAEASinMovConsResponse
            Get
                ' Checked on every read of Result, so reading it twice on a failed call throws
                ' twice.
                Me.RaiseExceptionIfNecessary
                ' Returns the element in slot 0 cast to FECAEASinMovConsResponse.
                Return CType(Me.results(0),FECAEASinMovConsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEASinMovimientoInformarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FECAEASinMovResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction order as above, with no inspection of results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FECAEASinMovResponse
            Get
                ' Runs before the cast, so the exception a handler sees reflects the call outcome,
                ' not the array.
                Me.RaiseExceptionIfNecessary
                ' Cast to FECAEASinMovResponse. Nothing in slot 0 returns Nothing.
                Return CType(Me.results(0),FECAEASinMovResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEASolicitarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FECAEAGetResponse, the same type as in
        ''' FECAEAConsultarCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base outcome first, then the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FECAEAGetResponse
            Get
                ' Throws when Error is set or Cancelled is True, before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as FECAEAGetResponse.
                Return CType(Me.results(0),FECAEAGetResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAESolicitarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FECAEResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Captures outcome and array. Nothing here checks that they agree, for example a success
        ''' with a Nothing array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FECAEResponse
            Get
                ' Guards the cast below against failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Yields the same FECAEResponse type that Service.FECAESolicitar returns, so
                ' response handling written for the synchronous call also applies to Result.
                Return CType(Me.results(0),FECAEResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECompConsultarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FECompConsultaResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction order as the other argument classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FECompConsultaResponse
            Get
                ' Throws before the array is touched when the call did not complete.
                Me.RaiseExceptionIfNecessary
                ' Same type that Service.FECompConsultar returns, so ResultGet, Errors and Events
                ' may each still be Nothing.
                Return CType(Me.results(0),FECompConsultaResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECompTotXRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FERegXReqResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Records outcome, then array, with no checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FERegXReqResponse
            Get
                ' Guards the read below.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 cast to FERegXReqResponse, or Nothing when the slot is Nothing.
                Return CType(Me.results(0),FERegXReqResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECompUltimoAutorizadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FERecuperaLastCbteResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base outcome first, then the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FERecuperaLastCbteResponse
            Get
                ' Throws for a failed or cancelled call before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Same type as Service.FECompUltimoAutorizado returns, so its CbteNro is the same
                ' Integer with the same range.
                Return CType(Me.results(0),FERecuperaLastCbteResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEDummyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a DummyResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction order: outcome, then results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DummyResponse
            Get
                ' Guards the cast below.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as DummyResponse.
                Return CType(Me.results(0),DummyResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetCotizacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FECotizacionResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores outcome and array with no validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FECotizacionResponse
            Get
                ' Throws before any read of results when Error is set or the call was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Cast to FECotizacionResponse. A wrong type throws InvalidCastException.
                Return CType(Me.results(0),FECotizacionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposIvaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold an IvaTipoResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base outcome first, then the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As IvaTipoResponse
            Get
                ' Guards the read below.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as IvaTipoResponse, or Nothing.
                Return CType(Me.results(0),IvaTipoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposMonedasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a MonedaResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction order as the other argument classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MonedaResponse
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 cast to MonedaResponse.
                Return CType(Me.results(0),MonedaResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposTributosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a FETributoResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Records outcome, then stores the array unchecked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FETributoResponse
            Get
                ' Guards the cast below against failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as FETributoResponse. A Nothing slot yields Nothing, and any
                ' other type throws InvalidCastException.
                Return CType(Me.results(0),FETributoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class OpcionalTipoResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class ConceptoTipoResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FEPtoVentaResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class CbteTipoResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class DocTipoResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FEPaisResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAEAGetResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAEAResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAEASinMovConsResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECAEASinMovResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FERegXReqResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class DummyResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FECotizacionResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class IvaTipoResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class MonedaResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ar.gov.afip.dif.FEV1/")>  _
    Partial Public Class FETributoResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECAEAConsultarCompletedEventHandler(ByVal sender As Object, ByVal e As FECAEAConsultarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECAEARegInformativoCompletedEventHandler(ByVal sender As Object, ByVal e As FECAEARegInformativoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECAEASinMovimientoConsultarCompletedEventHandler(ByVal sender As Object, ByVal e As FECAEASinMovimientoConsultarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECAEASinMovimientoInformarCompletedEventHandler(ByVal sender As Object, ByVal e As FECAEASinMovimientoInformarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECAEASolicitarCompletedEventHandler(ByVal sender As Object, ByVal e As FECAEASolicitarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECAESolicitarCompletedEventHandler(ByVal sender As Object, ByVal e As FECAESolicitarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECompConsultarCompletedEventHandler(ByVal sender As Object, ByVal e As FECompConsultarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECompTotXRequestCompletedEventHandler(ByVal sender As Object, ByVal e As FECompTotXRequestCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FECompUltimoAutorizadoCompletedEventHandler(ByVal sender As Object, ByVal e As FECompUltimoAutorizadoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEDummyCompletedEventHandler(ByVal sender As Object, ByVal e As FEDummyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetCotizacionCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetCotizacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetPtosVentaCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetPtosVentaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetTiposCbteCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetTiposCbteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetTiposConceptoCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetTiposConceptoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetTiposDocCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetTiposDocCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetTiposIvaCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetTiposIvaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetTiposMonedasCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetTiposMonedasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetTiposOpcionalCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetTiposOpcionalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetTiposPaisesCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetTiposPaisesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub FEParamGetTiposTributosCompletedEventHandler(ByVal sender As Object, ByVal e As FEParamGetTiposTributosCompletedEventArgs)
End Namespace
