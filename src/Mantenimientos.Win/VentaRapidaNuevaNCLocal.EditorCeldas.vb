Imports System.ComponentModel

Partial Public Class VentaRapidaNuevaNCLocal
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridView2_CustomRowCellEdit(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView2.CustomRowCellEdit
        ' Read-only status follows the flag of the row of the cell being set up; only "S" locks
        ' it.
        If GridView2.GetRowCellValue(e.RowHandle, "flag_icbper") = "S" Then
            e.RepositoryItem.ReadOnly = True
        Else
            e.RepositoryItem.ReadOnly = False
        End If
    End Sub

End Class
