Imports System.Configuration
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Prepara lo que el programa encuentra al arrancar: una carpeta de trabajo vacía (bajo Mono,
''' C:\FE\x es un archivo con ese nombre en ella) con el certificado de la empresa Prueba, el
''' stand-in de AFIP en 127.0.0.1:18089 (la dirección de app.config) y el formulario Cliente
''' abierto. Cierra los mensajes que el formulario muestra, como lo haría una persona, y los anota.
''' </summary>
Public Class Entorno
    Implements IDisposable

    Public Const Prefijo As String = "http://127.0.0.1:18089/"
    Public ReadOnly Carpeta As String
    Public ReadOnly Mensajes As New List(Of String)
    Public Form As FEProduccion.Cliente
    Private stub As AfipStub.ServidorAfip
    Private ReadOnly carpetaAnterior As String = Environment.CurrentDirectory
    Private WithEvents cierraMensajes As New System.Windows.Forms.Timer With {.Interval = 200}

    ''' <summary>
    ''' Bajo Mono, el primer cliente de Web Services cambia el sistema de configuración por el de
    ''' System.Web, que lee la del ejecutable del proceso (aquí el host de pruebas) y ya no el
    ''' app.config de las pruebas. Se crea uno y se vuelve al sistema de antes.
    ''' </summary>
    Shared Sub New()
        Dim sistema = GetType(ConfigurationManager).GetField("configSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        ConfigurationManager.AppSettings.Get(0) ' carga el de las pruebas
        Dim original = sistema.GetValue(Nothing)
        Dim cliente As New FEProduccion.wsfev1.Service()
        sistema.SetValue(Nothing, original)
    End Sub

    Public Sub New()
        Carpeta = Path.Combine(Path.GetTempPath(), "fe-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Carpeta)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Prueba.pfx"), Path.Combine(Carpeta, "C:\FE\Prueba.pfx"))
        Environment.CurrentDirectory = Carpeta
        stub = New AfipStub.ServidorAfip(Prefijo)
    End Sub

    Public Sub DetenerStub()
        If stub IsNot Nothing Then stub.Detener()
        stub = Nothing
    End Sub

    ''' <summary>Un stand-in nuevo, con otra clave de firma: los tickets del anterior ya no valen.</summary>
    Public Sub ReiniciarStub()
        DetenerStub()
        stub = New AfipStub.ServidorAfip(Prefijo)
    End Sub

    ''' <summary>Abre el formulario como el programa: al cargarse empieza a revisar la carpeta.</summary>
    Public Function Abrir() As FEProduccion.Cliente
        Form = New FEProduccion.Cliente()
        Form.Show()
        cierraMensajes.Start()
        Application.DoEvents()
        Return Form
    End Function

    Public Function Control(Of T As System.Windows.Forms.Control)(ByVal nombre As String) As T
        Return CType(Form.Controls.Find(nombre, True)(0), T)
    End Function

    Public Function Texto(ByVal nombre As String) As String
        Return Control(Of System.Windows.Forms.Control)(nombre).Text
    End Function

    ''' <summary>Ruta en la carpeta de trabajo del archivo que el programa llama C:\FE\nombre.</summary>
    Public Function Ruta(ByVal nombre As String) As String
        Return Path.Combine(Carpeta, "C:\FE\" & nombre)
    End Function

    Public Function Leer(ByVal nombre As String) As String()
        Return File.ReadAllLines(Ruta(nombre))
    End Function

    Public Function LeerXml(ByVal nombre As String) As Xml.XmlDocument
        Dim documento As New Xml.XmlDocument()
        documento.LoadXml(File.ReadAllText(Ruta(nombre)))
        Return documento
    End Function

    ''' <summary>Deja el archivo en C:\FE y espera a que el programa lo procese y lo borre.</summary>
    Public Sub Dejar(ByVal nombre As String, ByVal contenido As String)
        File.WriteAllText(Ruta(nombre), contenido)
        Esperar(Function() Not File.Exists(Ruta(nombre)), 30)
    End Sub

    ''' <summary>Un comp.xml de la empresa Prueba; cuerpo trae los importes y los nodos opcionales.</summary>
    Public Shared Function Comprobante(ByVal tipo As String, ByVal nro As Integer, ByVal fecha As String, ByVal cuerpo As String) As String
        Return "<Comprobante><Empresa>Prueba</Empresa><CbteTipo>" & tipo & "</CbteTipo><PtoVta>1</PtoVta><CbteNum>" & nro &
            "</CbteNum><CbteFch>" & fecha & "</CbteFch><DocTipo>80</DocTipo><DocNro>20111111112</DocNro>" & cuerpo & "</Comprobante>"
    End Function

    ''' <summary>Factura A de $ 1.210,00 con IVA 21 %.</summary>
    Public Shared Function Factura(ByVal nro As Integer) As String
        Return Comprobante(1, nro, "16/12/2026", "<Iva><AlicIva><Id>5</Id><BaseImp>1.000,00</BaseImp><Importe>210,00</Importe></AlicIva></Iva>" &
            "<ImpTotal>1.210,00</ImpTotal><ImpNeto>1.000,00</ImpNeto><ImpIVA>210,00</ImpIVA>")
    End Function

    Public Shared Function Consulta(ByVal tipo As String, ByVal ptoVta As String) As String
        Return "<Consulta><Empresa>Prueba</Empresa><CbteTipo>" & tipo & "</CbteTipo><PtoVta>" & ptoVta & "</PtoVta></Consulta>"
    End Function

    Public Sub Esperar(ByVal condicion As Func(Of Boolean), ByVal segundos As Integer)
        Dim limite As Date = Now.AddSeconds(segundos)
        While Not condicion()
            If Now > limite Then Throw New TimeoutException("El programa no terminó en " & segundos & " s")
            Application.DoEvents()
            Thread.Sleep(50)
        End While
        Application.DoEvents()
    End Sub

    Private Sub cierraMensajes_Tick(sender As Object, e As EventArgs) Handles cierraMensajes.Tick
        For Each abierto As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If abierto IsNot Form AndAlso abierto.Visible Then
                Dim campo = abierto.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mensajes.Add(If(campo Is Nothing, abierto.Text, CStr(campo.GetValue(abierto))))
                abierto.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        cierraMensajes.Stop()
        If Form IsNot Nothing Then Form.Dispose()
        DetenerStub()
        Environment.CurrentDirectory = carpetaAnterior
        Try
            Directory.Delete(Carpeta, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
