' Shows the records returned by Help_Desk_BL.Lista_NC_HD for a date range and can export them to
' Excel. actualizar copies the date editors into fields, disables the buttons and starts
' hiloDatos. On the worker thread, actualizar_inicio fills TB or msg_error. On completion,
' actualizar_fin re-enables the buttons and either shows the error or binds TB to the grid.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Public Class HD_Visor_NC

    Dim TB As New DataTable()
    Dim msg_error As String
    Dim BL
    ''' <summary>
    ''' Copies of the editor values, taken on the UI thread so the worker never reads controls.
    ''' </summary>
    Dim fecha_inicio As Object
    Dim fecha_fin As Object

    Sub inicio()
        ' The default range runs from the first of the current month to today, e.g. on the 17th it
        ' covers days 1 to 17.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub


    Sub exportar()
        Dim dir As String
        ' The grid is written to a new path built by appending "_datos.xls" to a fresh temp file
        ' name.
        dir = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(dir)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Diagnostics.Process.Start(dir)
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        beProgreso.Visibility = BarItemVisibility.Always
        btnActualizar.Enabled = False
        ' Disabling the triggers keeps RunWorkerAsync from being called while the worker is still
        ' busy.
        btnExportar.Enabled = False
        btnBuscar.Enabled = False
        fecha_inicio = deFechaInicio.EditValue
        fecha_fin = deFechaFin.EditValue
        hiloDatos.RunWorkerAsync()
    End Sub

    Sub actualizar_inicio()
        Try
            TB = Help_Desk_BL.Lista_NC_HD(fecha_inicio, fecha_fin)
        Catch ex As Exception
            ' On failure TB keeps the previous table.
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnExportar.Enabled = True
        btnBuscar.Enabled = True
        ' VB treats Nothing as equal to "", so an unset msg_error takes the bind branch.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
