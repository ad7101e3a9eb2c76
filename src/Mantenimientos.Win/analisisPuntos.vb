' Loads a points analysis for a date range into a pivot grid and can export the grid to a
' temporary Excel file. A refresh shows a progress item, disables the buttons and runs the query
' on a background worker. The worker fills either TB or msg_error, and the completion handler
' re-enables the controls and then shows the error or binds the table.
Imports TelviZo

Public Class analisisPuntos
    Dim TB As DataTable
    Dim msg_error As String
    Dim filtrar As String
    Dim BLPuntos As New BusinessLogic.Puntos_BL

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub


    ''' <summary>
    ''' RunWorkerAsync throws if the worker is still busy, and disabling the buttons here prevents a
    ''' second start.
    ''' </summary>
    Sub actualizar()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnExportar.Enabled = False
        btnBuscar.Enabled = False
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub hilo_inicio()
        Try

            ' Keeps the first eight characters of MiFecha for each date and splices them as quoted
            ' literals into the condition, keeping only rows with positive points and a state
            ' other than '05'.
            filtrar = " and isnull(total_puntos,0)>0 and e.codigo_estado<>'05' and e.fecha_documento between '" + BusinessEntities.Definiciones.MiFecha(CDate(deDesde.EditValue)).Substring(0, 8) + "' and  '" + BusinessEntities.Definiciones.MiFecha(CDate(deHasta.EditValue)).Substring(0, 8) + "' "
            TB = BLPuntos.analisisPuntos(filtrar)

        Catch ex As Exception
            ' Runs off the UI thread, so the error is only stored here for hilo_fin to report.
            msg_error = ex.Message
        End Try
    End Sub

    Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnExportar.Enabled = True
        btnBuscar.Enabled = True

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            ' Cleared so the next run does not report a stale error.
            msg_error = ""
        Else
            pgPuntos.DataSource = TB
            pgPuntos.BestFit()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Sub exportar()
        ' Appending to the name GetTempFileName returns gives a distinct path ending in .xls,
        ' which Process.Start then opens.
        Dim rutaTemp = My.Computer.FileSystem.GetTempFileName + "_Analisis de Puntos.xls"
        Me.pgPuntos.ExportToXls(rutaTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(rutaTemp)
    End Sub

    Private Sub analisisPuntos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Sub inicio()
        ' The range defaults to the first of the current month through now, and loading starts at
        ' once.
        deDesde.EditValue = New Date(Now.Year, Now.Month, 1)
        deHasta.EditValue = Now
        actualizar()
    End Sub
End Class
