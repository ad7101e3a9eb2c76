''' <summary>
''' A list window that loads every document record from the business layer into a grid, with buttons
''' to create, edit, delete, export and audit records. Loading runs on the hiloDatos
''' BackgroundWorker: actualizar disables the buttons and starts the worker, actualizar_inicio
''' fetches on the worker thread into TB or msg_error, and actualizar_fin, run on completion,
''' re-enables the buttons and either binds TB or shows the error. The create, edit and delete
''' actions each end with actualizar, so the grid reloads after any change.
''' </summary>
Public Class RegistroDocumentos

    ''' <summary>
    ''' Written on the worker thread and bound to the grid only in actualizar_fin; if a fetch fails
    ''' it keeps the previous table.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Carries an exception message from the worker thread to actualizar_fin, which clears it after
    ''' showing it so the next load starts with no error.
    ''' </summary>
    Private msg_error As String
    Private BLRegistroDocumentos As New TelviZo.BusinessLogic.RegistroDocumentos_BL

    Public Sub inicio()
        actualizar()
    End Sub
    Public Sub nuevo()

        ' ShowDialog blocks until the edit form closes, so the refresh that follows sees any
        ' record it saved.
        Dim frm As New RegistroDocumentosEdit

        frm.ShowDialog()

        Me.actualizar()

    End Sub
    Public Sub editar()

        ' Acts only when the focused row yields an idarchivo value, which is handed to the edit
        ' form as its Id.
        If gvPrincipal.GetFocusedRowCellValue("idarchivo") <> Nothing Then
            Dim frm As New RegistroDocumentosEdit
            frm.Id = gvPrincipal.GetFocusedRowCellValue("idarchivo")
            frm.ShowDialog()
            actualizar()

        End If


    End Sub
    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then

            Dim f As New Mensaje_Confirmacion

        End If

    End Sub
    Public Sub eliminar()

        If gvPrincipal.GetFocusedRowCellValue("idarchivo") <> Nothing Then

            Dim f As New Mensaje_Confirmacion
            f.Titulo = "Pregunta"
            f.Mensaje = "Esta seguro de Eliminar el Archivo N° " & gvPrincipal.GetFocusedRowCellValue("idarchivo")
            f.ShowDialog()
            ' The record is deleted only if the user confirms, and the grid reloads only if the
            ' business layer reports success.
            If f.Respuesta = True Then
                If BLRegistroDocumentos.eliminar(gvPrincipal.GetFocusedRowCellValue("idarchivo")) Then
                    AlertControl1.Show(Me, "Éxito", "Se eliminó el archivo # " & gvPrincipal.GetFocusedRowCellValue("idarchivo"), "", My.Resources.ok)
                    actualizar()
                End If
            End If
        Else
            AlertControl1.Show(Me, "Denegado", "Seleccione un Registro.", "Seleccione un Registro.", My.Resources.problema)
        End If

    End Sub
    Public Sub exportar()
        ' GetTempFileName creates an empty temp file and returns its path; appending the suffix
        ' gives a second path beside it, such as "tmp1A.tmp_RegistroDocumentos.xls", which the
        ' export then writes.
        Dim rutaAcrhivo As String = My.Computer.FileSystem.GetTempFileName() + "_RegistroDocumentos.xls"
        gvPrincipal.ExportToXls(rutaAcrhivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        ' Opens the file with whatever program Windows associates with the .xls extension.
        System.Diagnostics.Process.Start(rutaAcrhivo)

    End Sub
    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim f As New Ver_Auditoria
            f.ShowDialog()
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub
    Public Sub actualizar()
        ' The buttons stay disabled until actualizar_fin, so the refresh button cannot call
        ' RunWorkerAsync while the worker is busy, which BackgroundWorker rejects.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        ' Returns at once; the data arrives later through DoWork and then RunWorkerCompleted.
        hiloDatos.RunWorkerAsync()
        hiloDatos.ReportProgress(0)

    End Sub
    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread, so it only sets fields and touches no controls.
            TB = BLRegistroDocumentos.traerTodoDocumentoRegistro
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' On error the grid is not rebound and keeps showing the data from the last successful
        ' load.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If

    End Sub


#Region "Controles"

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()

    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()

    End Sub

    Private Sub hiloDatos_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised on the thread that started the worker, here the UI thread, so
    ''' actualizar_fin can change controls.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub


    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub btnActivar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActivar.ItemClick

    End Sub

    ''' <summary>
    ''' Despite its name, this handles DoubleClick, so double-clicking a grid row opens it for
    ''' editing.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

#End Region


End Class
