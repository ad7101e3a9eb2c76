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

    ''' <summary>The quick sale opens with no error (its promotion tickets are there before its load sets the Convenio) and, with a line
    ''' in the sale, a Convenio chosen prices the line again against the clearances and campaigns the menu hands it.</summary>
    <Theory>
    <InlineData("VentaRapidaRetail")>
    <InlineData("VentaRapidaRetailEC")>
    Public Sub Venta_abre_sin_error_y_toma_un_convenio_con_una_linea(ByVal formulario As String)
        Dim antes = Errores()
        Using principal As New Principal
            principal.Show()
            Dim pantalla As Form = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
            Assert.Empty(Errores().Except(antes))
            ' The campaigns a payment with points, vouchers or the preferential discount records its discount under.
            Assert.Single(CType(Ctl(pantalla, "TBPromociones"), DataTable).Select("flag_puntos = 'S'"))
            Ctl(pantalla, "busGeneral").Codigo = Venta.Producto
            Ctl(pantalla, "cbConvenios").EditValue = 1
            Application.DoEvents()
            Assert.Empty(Errores().Except(antes))
            Assert.Equal(1, CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & Venta.Producto & "'").Length)
        End Using
    End Sub

End Class
