Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class InicioTests
    <Fact>
    Public Sub AlAbrirFijaEsARYEmpiezaARevisarLaCarpeta_DetenerEIniciarLoCambian()
        Using entorno As New Entorno()
            Dim form = entorno.Abrir()
            ' The timer is read by reflection because the property is not public.
            Dim timer = CType(form.GetType().GetProperty("Timer", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), System.Windows.Forms.Timer)
            Dim iniciar = entorno.Control(Of Button)("cmdIniciar")
            Dim detener = entorno.Control(Of Button)("cmdDetener")

            Assert.Equal("es-AR", Thread.CurrentThread.CurrentCulture.Name)
            ' In es-AR the dot groups thousands and the comma is the decimal mark, so "1.234,50"
            ' is 1234.5. The amounts in the test comprobantes depend on this.
            Assert.Equal(1234.5, CDbl("1.234,50"))
            Assert.True(timer.Enabled)
            Assert.False(iniciar.Enabled)
            Assert.True(detener.Enabled)

            ' Each button disables itself and enables the other, mirroring the timer state.
            detener.PerformClick()
            Assert.False(timer.Enabled)
            Assert.True(iniciar.Enabled)
            Assert.False(detener.Enabled)

            iniciar.PerformClick()
            Assert.True(timer.Enabled)
            Assert.False(iniciar.Enabled)
            Assert.True(detener.Enabled)
        End Using
    End Sub
End Class
