' Deletes the focused grid row's prices, matched by idlista and idprecio, from the in-memory price
' table when the delete button is clicked, then rebinds the grid and refits its columns.
Partial Public Class Producto_PT_Edit_fenmedex
    Inherits DevExpress.XtraEditors.XtraForm

    Sub eliminarPrecio()
        Dim r As DataRow
        ' With no focused row, nothing is removed.
        If gvPrecios.GetFocusedDataRow Is Nothing Then Exit Sub
        For Each r In TBListaPrecios.Select("idlista=" & gvPrecios.GetFocusedDataRow!idlista & " and idprecio=" & gvPrecios.GetFocusedDataRow!idprecio)
            TBListaPrecios.Rows.Remove(r)
        Next
        TBListaPrecios.AcceptChanges()
        gcPrecios.DataSource = TBListaPrecios
        gvPrecios.BestFitColumns()
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        eliminarPrecio()
    End Sub

End Class
