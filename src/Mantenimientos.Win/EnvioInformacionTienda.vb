' Form that loads brands into a combo, lists store send status for the radio choice, and sends
' store information on a background worker. Each send button sets TipoProceso before starting the
' worker. DoWork reads it to choose between sending all brands and sending the selected brand. It
' returns True or the error text, and the completed handler tells these apart by the result's
' type.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class EnvioInformacionTienda
    ''' <summary>
    ''' Selects the DoWork branch: 0 sends all brands, 1 sends the brand chosen in cbMarca. It is
    ''' only written after IsBusy is checked, so a running job never sees it change.
    ''' </summary>
    Dim TipoProceso As Integer = 0

    Public Sub CargarDatos()
        cbMarca.Properties.DataSource = Help_Desk_BL.CargarMarcas
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        gvDetalle.GridControl.DataSource = Help_Desk_BL.EstadoEnvioTIendas(RadioGroup1.EditValue)
        gvDetalle.BestFitColumns()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            Select Case TipoProceso
                Case 0
                    Help_Desk_BL.EnviarInfoTienda()
                Case 1
                    Help_Desk_BL.EnviarInfoTiendaxMarca(cbMarca.EditValue)
            End Select

            e.Result = True

        Catch ex As Exception
            ' Returning the message rather than rethrowing lets the completed handler show it; any
            ' result that is not a Boolean is reported as an error.
            e.Result = ex.Message
        End Try


    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If TypeOf e.Result Is Boolean Then
            MessageBox.Show("Proceso terminado correctamente")
        Else
            MessageBox.Show("Error: " & e.Result.ToString)
        End If
    End Sub

    Private Sub EnvioInformacionTienda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnEnviarxMarca_Click(sender As Object, e As EventArgs) Handles btnEnviarxMarca.Click
        ' RunWorkerAsync throws InvalidOperationException if the worker is already running, so a
        ' second click only shows a message.
        If BackgroundWorker1.IsBusy <> True Then
            ' Start the asynchronous operation.
            TipoProceso = 1
            BackgroundWorker1.RunWorkerAsync()
        Else
            MessageBox.Show("El proceso ya está ejecutándose")
        End If
    End Sub

    Private Sub btnEnviarTodasMarcas_Click(sender As Object, e As EventArgs) Handles btnEnviarTodasMarcas.Click
        If BackgroundWorker1.IsBusy <> True Then
            ' Start the asynchronous operation.
            TipoProceso = 0
            BackgroundWorker1.RunWorkerAsync()
        Else
            MessageBox.Show("El proceso ya está ejecutándose")
        End If
    End Sub

End Class
