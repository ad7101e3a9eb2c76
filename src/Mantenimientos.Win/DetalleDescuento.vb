''' <summary>Shows the discount lines the sale hands over in Tabla (e.g. the second-product discounts), read-only.</summary>
Public Class DetalleDescuento

    Public Property Tabla As DataTable

    Private Sub DetalleDescuento_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        GridControl1.DataSource = Tabla
        GridView1.BestFitColumns()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub
End Class
