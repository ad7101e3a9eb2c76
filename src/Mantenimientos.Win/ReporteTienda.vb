''' <summary>
''' Shows a store report in the grid on request and fetches store information on a background
''' worker, reporting any failure once the worker finishes.
''' </summary>
Public Class ReporteTienda

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click

        gvDetalle.GridControl.DataSource = TelviZo.BusinessLogic.Help_Desk_BL.VerRptTiendas()
        gvDetalle.BestFitColumns()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs off the UI thread; an exception thrown here is captured into e.Error for the
        ' completion handler.
        TelviZo.BusinessLogic.Help_Desk_BL.TraerInfoTienda()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MessageBox.Show("Error al traer la información de tiendas: " & e.Error.Message)
        End If

    End Sub

    Private Sub btnTraerInfoTiendas_Click(sender As Object, e As EventArgs) Handles btnTraerInfoTiendas.Click


        ' RunWorkerAsync throws while the worker is busy, so a repeat click only shows a message.
        If BackgroundWorker1.IsBusy <> True Then
            ' Start the asynchronous operation.
            BackgroundWorker1.RunWorkerAsync()
        Else
            MessageBox.Show("El proceso ya está ejecutándose")
        End If
    End Sub

End Class
