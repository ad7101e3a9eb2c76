' Shows store versions in a grid; a background worker fetches fresh store data off the UI thread,
' then either reports its error or re-runs the search to reload the grid.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors

Public Class VersionesTienda

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        gvDetalle.GridControl.DataSource = Help_Desk_BL.VerVersionTiendas()
        ' Column widths are fitted after binding, so they match the new rows.
        gvDetalle.BestFitColumns()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Help_Desk_BL.TraerVersionesTiendas()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message)
            Return
        End If
        ' Runs on the UI thread, so rebinding the grid here is allowed.
        btnBuscar_Click(sender, EventArgs.Empty)
    End Sub


    Private Sub btnTraerInfoTiendas_Click(sender As Object, e As EventArgs) Handles btnTraerInfoTiendas.Click
        ' RunWorkerAsync throws while the worker is busy, hence this check.
        If Not BackgroundWorker1.IsBusy Then
            BackgroundWorker1.RunWorkerAsync()
        Else
            MessageBox.Show("El proceso ya está ejecutándose")
        End If
    End Sub
End Class
