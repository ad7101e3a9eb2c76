''' <summary>
''' Shows a grid of document reasons with toolbar actions, and loads its data through the background
''' worker hiloDatos. actualizar disables the toolbar, shows the progress item and starts the
''' worker. The worker's DoWork runs actualizar_inicio off the UI thread, and that method fills the
''' shared fields TB and msg_error. RunWorkerCompleted then runs actualizar_fin on the UI thread,
''' which re-enables the toolbar and either shows msg_error or binds TB to the grid. Export and
''' audit act on the focused grid row.
''' </summary>
Public Class DocumentosMotivos

    ''' <summary>
    ''' Written on the worker thread and read by actualizar_fin only after the worker completes, so
    ''' the grid is bound only once loading has finished.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' A non-empty value marks a failed load. actualizar_fin clears it after showing it, so the
    ''' next refresh starts clean.
    ''' </summary>
    Private msg_error As String


    Sub inicio()

        Call actualizar()

    End Sub

    Sub nuevo()

    End Sub

    Sub editar()
        ' Reloads only when a row with a document value is focused.
        If Me.gvPrincipal.GetFocusedRowCellValue("documento") <> Nothing Then
            Call actualizar()
        End If
    End Sub

    Sub anular()
        ' Rows already in status 05 get no confirmation prompt.
        If Me.gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then ' 05 anulado
            Dim MSG As New Mensaje_Confirmacion
            MSG.Titulo = "Pregunta"
            MSG.Mensaje = "¿Esta seguro de eliminar el documento " & Me.gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            MSG.ShowDialog()
            If MSG.Respuesta = True Then

            End If
        End If
    End Sub

    Sub eliminar()
        ' Prompts only when the focused row has a document value.
        If Me.gvPrincipal.GetFocusedRowCellValue("documento") <> Nothing Then
            Dim MSG As New Mensaje_Confirmacion
            MSG.Titulo = "Pregunta"
            MSG.Mensaje = "¿Esta seguro de eliminar el documento " & Me.gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            MSG.ShowDialog()
            If MSG.Respuesta = True Then

            End If
        End If
    End Sub

    Sub exportar()



        ' GetTempFileName creates a temp file and returns its path. Appending the suffix gives a
        ' new path, so the export goes to a separate .xls file beside it.
        Dim ne As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        Me.gvPrincipal.ExportToXls(ne)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file through the shell with whatever program handles .xls.
        Process.Start(ne)
    End Sub

    Sub auditoria()
        ' The viewer opens only when the focused row has an audit id, which is passed on as
        ' Id_Registro.
        If Me.gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = Me.gvPrincipal.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' Disabling refresh and search keeps a second RunWorkerAsync from starting while the
        ' worker is busy, since that call throws if the worker is still running.
        Me.btnNuevo.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnAnular.Enabled = False
        Me.btnEliminar.Enabled = False
        Me.btnAuditoria.Enabled = False
        Me.btnBuscar.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.hiloDatos.RunWorkerAsync()

    End Sub

    Sub actualizar_inicio()
        Try
            ' Runs on the worker thread, so it must not touch controls. Any exception is kept as
            ' text in msg_error instead of reaching the completion event.
            TB = Nothing
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    Sub actualizar_fin()
        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnAnular.Enabled = True
        Me.btnEliminar.Enabled = True
        Me.btnAuditoria.Enabled = True
        Me.btnBuscar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' Only the success path rebinds the grid, so after a failure the previously shown rows
        ' stay in place.
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else

            Me.gcPrincipal.DataSource = TB
            ' Resizes the columns to fit the newly bound content.
            Me.gvPrincipal.BestFitColumns()

        End If

    End Sub


    Private Sub btnNuevo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        Call nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        Call editar()
    End Sub

    Private Sub btnAnular_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        Call anular()
    End Sub

    Private Sub btnEliminar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Call eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Call exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Call actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        Call auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Call salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        Call actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        Call actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Call actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Opening the form triggers the first asynchronous load.
        Call inicio()
    End Sub
End Class
