' Wires the product-dispatch form's menu items, buttons, grid and finder control to the form's own
' routines: loading runs Inicio, and the toolbar items call Grabar, Eliminar, Exportar and
' Importar. Grid selection and the finder both feed a product code into lookup routines, and both
' exit controls simply close the form.
Partial Public Class SalidaProductos
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

    Private Sub Tran_VentaRapida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

#Region "Metodos"
    Private Sub GridView2_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView2.SelectionChanged
        ' The code is taken from the focused row rather than from the selected set, so when
        ' several rows are selected the product details follow whichever row has focus.
        Dim codigo_producto As String = CStr(Me.GridView2.GetFocusedRowCellValue("codigo_producto"))
        DatosProducto(codigo_producto)
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        ' The menu item and cmdSalir close the form the same way.
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Grabar()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Eliminar()
    End Sub

    Private Sub busGeneral_Actualizado(ByVal Valor As String) Handles busGeneral.Actualizado
        ' An empty code skips the lookup, but the finder is still cleared and refocused below.
        If busGeneral.Codigo <> "" Then busProducto(busGeneral.Codigo)
        ' The finder is left empty and focused for the next scan, as Ingreso de Mercadería leaves it.
        busGeneral.Codigo = Nothing
        busGeneral.Focus()
    End Sub

    Private Sub Tran_SalidaProductos_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnImportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        Importar()
    End Sub


#End Region
End Class
