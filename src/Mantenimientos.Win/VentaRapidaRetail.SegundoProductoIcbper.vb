Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btn2doProducto_Click(sender As Object, e As EventArgs) Handles btn2doProducto.Click
        Dim frm As New DetalleDescuento
        frm.Tabla = TBDscto2doProductoLista
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub GridView2_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView2.CustomRowCellEdit
        ' The flag is read from the line being drawn or edited, so the read-only state follows that line.
        If GridView2.GetRowCellValue(e.RowHandle, "flag_icbper") = "S" Then
            e.RepositoryItem.ReadOnly = True
        Else
            ' Reset explicitly, or read-only left from a bag tax line stays on the editor.
            e.RepositoryItem.ReadOnly = False
        End If

    End Sub

End Class
