' A list form that shows data in a DevExpress grid, reloads it on a BackgroundWorker and routes
' each toolbar button to a small handler. On Load, inicio sets a date range and calls actualizar,
' which disables the reload-related buttons, shows the progress items and starts hiloDatos. DoWork
' reports progress and runs actualizar_inicio on the worker thread, filling TB or recording an
' exception message in msg_error. RunWorkerCompleted then calls actualizar_fin on the UI thread,
' which re-enables the buttons and either shows the error or binds TB to the grid.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Public Class FabricanteVehiculo
    ''' <summary>
    ''' TB and msg_error carry results from the worker thread to the UI thread: actualizar_inicio
    ''' writes them and actualizar_fin reads them, with an empty msg_error meaning the load
    ''' succeeded.
    ''' </summary>
    Dim TB As New DataTable
    Dim msg_error As String
#Region "MANTENIMIENTOS"
#Region "PARAMETROS_INICIALES"
    Sub inicio()
        ' On the 17th of a month, the start becomes the 1st and the end the 17th of that month,
        ' both at midnight, since only year, month and day are given.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub


#End Region
#Region "NUEVO"
    Sub nuevo()
        'crear modificar segun el definido, y la grilla a mostrar
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
        End If

    End Sub
#End Region
#Region "EDITAR"
    Sub editar()
        'modificar segun el definido, y la grilla a mostrar 
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
        End If

    End Sub
#End Region
#Region "ANULAR"
    Sub anular()
        ' Only a focused row whose codigo_estado differs from "05" passes this check.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim eliminar As New Mensaje_Confirmacion
        End If
    End Sub
#End Region
#Region "ELIMINAR"
    Sub eliminar()
        'modificar segun el definido, y la grilla a mostrarr
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim eliminar As New Mensaje_Confirmacion
        End If

    End Sub
#End Region
#Region "EXPORTAR"
    Sub exportar()
        Dim archivo As String
        ' GetTempFileName creates an empty temp file and returns its path; appending "_datos.xls"
        ' yields a separate new path beside it, such as tmpA1.tmp_datos.xls, which the export then
        ' writes.
        archivo = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(archivo)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Starting a process with a file path opens the file in the program the shell associates
        ' with .xls.
        System.Diagnostics.Process.Start(archivo)
    End Sub
#End Region

#End Region
#Region "MENU PRINCIPAL"

#Region "AUDITORIA"
    Sub auditoria()
        ' The audit viewer opens only when the focused row has an idauditoria value, which CInt
        ' turns into the record id.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim auditoria As New Ver_Auditoria
            auditoria.Id_Registro = CInt(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
            ' ShowDialog blocks this form until the audit window is closed.
            auditoria.ShowDialog()
        End If
    End Sub
#End Region
#Region "SALIR"
    Sub salir()
        Me.Close()
    End Sub
#End Region
#End Region
#Region "ACTUALIZAR"
    ''' <summary>
    ''' Every button that can start a reload is disabled before RunWorkerAsync, because calling it
    ''' while the worker is still busy throws InvalidOperationException; btnExportar and btnSalir
    ''' stay enabled.
    ''' </summary>
    Sub actualizar()
        'actualizar
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False

        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it touches no controls and only sets TB and msg_error for
    ''' actualizar_fin.
    ''' </summary>
    Sub actualizar_inicio()
        Try
            TB = Nothing


        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Called from RunWorkerCompleted, which runs on the UI thread, so it can safely update buttons
    ''' and the grid.
    ''' </summary>
    Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True

        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            ' Clearing the message stops the same error from showing again after the next
            ' successful reload.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            ' Column widths are recomputed to fit the newly bound rows.
            gvPrincipal.BestFitColumns()
        End If
    End Sub
#End Region
#Region "MENU PRINCIPAL"
    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
#End Region
#Region "HILOS"
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        ' ReportProgress works only because hiloDatos has WorkerReportsProgress set to True in the
        ' designer. Otherwise this call throws. It is called here, by the worker itself: called after
        ' RunWorkerAsync it threw whenever the worker, whose work is short, had already completed.
        hiloDatos.ReportProgress(1)
        actualizar_inicio()
    End Sub
    Private Sub hiloDatos_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged
        ' ProgressChanged is raised on the UI thread; the value 1 appears as the label text "1".
        lblProgreso.Text = e.ProgressPercentage
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
#End Region
#Region "OTROS EVENTOS"
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    ''' <summary>
    ''' Loading the form triggers the first reload through inicio.
    ''' </summary>
    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
#End Region
End Class
