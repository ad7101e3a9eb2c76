''' <summary>
''' Form that closes with its Tag set to 1 when its toolbar button is clicked.
''' </summary>
Public Class TranAcuerdoProveedor_add

	Private Sub cboProducto_Load(sender As Object, e As System.EventArgs) Handles cboProducto.Load

	End Sub

	Private Sub BarLargeButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
		' Set before Close, so Tag already reads 1 once the form has closed.
		Me.Tag = 1
		Me.Close()
	End Sub
End Class
