' Each click of btnActualizar reloads the pvPPTO control with the table returned by
' AnalisisCompras_BL.analisisPPTO, and shows any error in a message box.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Public Class AnalisisPPTO
    Dim TB As New DataTable

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Try
            ' Each refresh replaces TB with a new table, so no rows are kept from earlier clicks.
            TB = AnalisisCompras_BL.analisisPPTO(Nothing, Nothing)
            Me.pvPPTO.DataSource = TB
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
