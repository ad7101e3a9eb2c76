Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>The POS quick sales opened from the menu: an agreement (Convenios) chosen for the customer the sale starts with.</summary>
Public Class PantallasConveniosTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Theory>
    <InlineData("VentaRapidaRetail")>
    <InlineData("VentaRapidaRetailEC")>
    Public Sub Convenio_elegido_sin_cliente_no_falla(ByVal formulario As String)
        Using principal As New Principal
            principal.Show()
            Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
            Ctl(pantalla, "cbConvenios").EditValue = 1
            Application.DoEvents()
            Assert.Equal(1, CInt(Ctl(pantalla, "cbConvenios").EditValue))
        End Using
    End Sub

End Class
