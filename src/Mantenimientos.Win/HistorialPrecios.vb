Imports TelviZo.BusinessLogic

''' <summary>
''' The purchase price history of one product: every purchase order line of Codigo_producto issued from Fecha_inicio on,
''' with its order, supplier, currency, quantity and price, newest first. Opened non-modal (MdiParent, Show) from the
''' product, purchase and request screens.
''' </summary>
Public Class HistorialPrecios

    Public Property Codigo_producto As String
    Public Property Fecha_inicio As Date = New Date(Now.Year, 1, 1)

    Private Sub HistorialPrecios_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtProducto.EditValue = Codigo_producto
        dteFechaInicio.EditValue = Fecha_inicio
        Actualizar()
    End Sub

    Public Sub Actualizar()
        Try
            ' The filter goes over the order header (g) and its lines (c); the code's quotes are doubled.
            Dim TB = Compra_Orden_BL.ListarDetalles("c.codigo_producto = '" & CStr(Codigo_producto).Replace("'", "''") & "' AND g.codigo_estado <> '05' AND g.fecha_emision >= '" &
                                                    CDate(dteFechaInicio.EditValue).ToString("yyyy-MM-dd") & "'")
            TB.DefaultView.Sort = "fecha_emision DESC"
            GridControl1.DataSource = TB.DefaultView
            GridView1.BestFitColumns()
            If TB.Rows.Count > 0 Then txtProducto.EditValue = Codigo_producto & " - " & CStr(TB.Rows(0)("descripcion_articulo"))
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Dim MyArchivo As String = My.Computer.FileSystem.GetTempFileName & "_Historial_Precios.xls"
        GridControl1.ExportToXls(MyArchivo)
        Process.Start(MyArchivo)
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
