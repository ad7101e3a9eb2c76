' Loads cards whose points expire within a user-chosen range of days and shows them in a grid that
' can be exported to Excel. Opening the form, the refresh button or the search button all call
' actualizar, which starts a background worker. On the worker thread, hilo_inicio runs the query
' into TB and records any failure in msg_error. When the worker completes, hilo_fin re-enables the
' buttons and either shows the error or binds TB to the grid.
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraGrid.Columns
Public Class PuntosVencidos

    ''' <summary>
    ''' An empty value means the last load succeeded; it is written on the worker thread and read in
    ''' hilo_fin.
    ''' </summary>
    Dim msg_error As String
    Dim TB As New DataTable
    Dim BLPuntos As New Puntos_BL
    Dim filtro As String

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Sub actualizar()
        ' A request made while a load is still running is ignored, and both buttons stay disabled
        ' until hilo_fin runs.
        If BackgroundWorker1.IsBusy <> True Then
            btnActualizar.Enabled = False
            btnBuscar.Enabled = False
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Sub hilo_inicio()
        Try

            msg_error = ""
            ' The range is in days from today until expiry, so Desde 0 and Hasta 30 selects cards
            ' expiring within the next 30 days. Non-numeric input makes CInt throw, which ends up
            ' in msg_error.
            filtro = " idtarjeta>19 and  datediff(dd, GETDATE(),a.vence) between " & CInt(txtDesde.EditValue) & " and " & CInt(txtHasta.EditValue)
            TB = BLPuntos.puntosVencidos(filtro)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
     
    End Sub

    Sub hilo_fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
        Else
            ' The grid is rebound only on success, so after an error it keeps showing the previous
            ' results.
            gcPuntos.DataSource = TB

            gvPuntos.BestFitColumns()

        End If

    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

    Sub exportar()
        Dim archivo_xml As String
        ' The suffix is appended to a freshly created temp file name, so each export writes to a
        ' new file.
        archivo_xml = My.Computer.FileSystem.GetTempFileName & "_Analisis_de_Puntos.xls"
        gcPuntos.ExportToXls(archivo_xml)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo_xml)
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Sub inicio()
        actualizar()
    End Sub

    Private Sub PuntosVencidos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
