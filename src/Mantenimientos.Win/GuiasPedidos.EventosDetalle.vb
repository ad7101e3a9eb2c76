' Handles the detail grid's events, checking typed quantities against what is still pending and
' filtering the grid by the selected company.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessLogic


Partial Public Class GuiasPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        verdetalleFin()


    End Sub

    Private Sub gvDetalle_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        ' A value above cantidad minus atendido_almacen is rejected: with 10 ordered and 4 served,
        ' entering 7 resets the cell to 0 and shows an alert.
        If e.Value > gvDetalle.GetFocusedRowCellValue("cantidad") - gvDetalle.GetFocusedRowCellValue("atendido_almacen") Then

            gvDetalle.SetFocusedValue(0)
            AlertControl1.Show(Me, "Denegado", "No puedo ingresar una cantidad mayor al Pedido.", "",
                       My.Resources.problema)
        End If

    End Sub

    Private Sub cboEmpresas_EditValueChanged(sender As Object, e As EventArgs) Handles cboEmpresas.EditValueChanged
        ' Selecting company 3 yields the filter "[idempresa]=3", which the grid shows under the
        ' combo's text.
        Dim criterioFiltro As String = "[idempresa]=" & cboEmpresas.EditValue
        gvDetalle.Columns("idempresa").FilterInfo = New ColumnFilterInfo(ColumnFilterType.Custom, Nothing, criterioFiltro, cboEmpresas.Text)
        series(CInt(cboEmpresas.EditValue))

    End Sub
End Class
