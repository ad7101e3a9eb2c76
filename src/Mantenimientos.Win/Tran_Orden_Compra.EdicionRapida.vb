' Opens a modal quick-edit dialog for the order focused in the grid, then refreshes the list after
' it closes.
Imports TelviZo.BusinessEntities

Partial Public Class Tran_Orden_Compra
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>Edicion rapida de documentos </summary>
    Public Sub EdicionRapidaOC()
        ' When the button is hidden, calls from anywhere do nothing.
        If btnEdicionRapidaOC.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If BandedGridView1.GetFocusedRowCellValue("idorden") > 0 Then
                ' Declared As Object, so idorden and Showdialog bind late at run time.
                Dim frm As Object = New EdicionRapidaOC
                frm.idorden = BandedGridView1.GetFocusedRowCellValue("idorden")
                frm.Showdialog()
                frm.Dispose()
                ' Runs only after the modal dialog closes, so its edits show.
                Actualizar()
            Else
                AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
            End If
        End If
    End Sub

    Private Sub btnEdicionRapidaOC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEdicionRapidaOC.ItemClick
        EdicionRapidaOC()
    End Sub

End Class
