''' <summary>
''' Shows automatic consumption vouchers within a date range and offers toolbar actions to create,
''' edit, annul, delete, export or audit the focused row. A load starts in actualizar, which copies
''' the two date editors into fields, locks the controls and starts the hiloDatos background worker.
''' The worker's DoWork runs actualizar_inicio, which fills TB or records msg_error.
''' RunWorkerCompleted then calls actualizar_fin, which unlocks the controls and either binds TB to
''' the grid or shows the error. The edit dialog reports a saved change by setting its Tag to "1",
''' and only then is the grid reloaded.
''' </summary>
Public Class ValesConsumoAutomaticos
    Private TB As New DataTable
    Private msg_error As String
    ''' <summary>
    ''' Hold the date values read on the UI thread, so the background query never reads the editors.
    ''' </summary>
    Private fechaInicio As Object
    Private fechaFin As Object
    Private BL As New TelviZo.BusinessLogic.ValeAutomatico_BL
    Sub inicio()
        ' The default range runs from day 1 of the current month through today, and the first load
        ' starts at once.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Sub nuevo()
        Dim f As New ValesConsumoAutomaticosEdit
        f.ShowDialog()
        ' A Tag other than "1" means nothing was saved, so the grid is not reloaded.
        If f.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Sub editar()
        ' Editing is possible only while the edit button is visible, and this check also covers
        ' the grid double-click that calls this method.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then

            ' The dialog is skipped when the focused row has no idvaleauto, for example when the
            ' grid is empty.
            If gvPrincipal.GetFocusedRowCellValue("idvaleauto") <> Nothing Then
                Dim f As New ValesConsumoAutomaticosEdit()
                f.Id = gvPrincipal.GetFocusedRowCellValue("idvaleauto")
                f.ShowDialog()
                If f.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub
    Sub anular()
        ' Rows whose codigo_estado is "05" cannot be annulled. The annulment is keyed by idpartida
        ' and idauditoria, not by the voucher id.
        If gvPrincipal.GetFocusedRowCellValue("idvaleauto") <> Nothing AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msgbox As New Mensaje_Confirmacion
            msgbox.Titulo = "Pregunta"
            msgbox.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msgbox.ShowDialog()
            If msgbox.Respuesta Then

                ' A True result from BL.anula counts as success and triggers a reload. A False
                ' result only shows an alert.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("idvaleauto") <> Nothing Then
            Dim msgbox As New Mensaje_Confirmacion
            msgbox.Titulo = "Pregunta"
            msgbox.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msgbox.ShowDialog()
            If msgbox.Respuesta Then

                ' Deletion is keyed by idvaleauto, the same id the edit dialog receives.
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idvaleauto")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If

            End If
        End If
    End Sub
    Sub exportar()
        ' The suffix is added to the name of a freshly created temp file, so the export goes to a
        ' new path beside it. That path is then opened with the shell's default handler.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(archivo)
    End Sub
    Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' The controls are locked before the worker starts so a second query cannot be launched
        ' while one runs.
        bloqueaBotones(False)
        fechaInicio = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        Me.hiloDatos.RunWorkerAsync()
    End Sub
    Sub bloqueaBotones(sw As Boolean)

        ' Only editors of the listed types and the search control inside GroupControl1 are
        ' toggled.
        For Each ctrl In GroupControl1.Controls
            If TypeOf ctrl Is DevExpress.XtraEditors.LookUpEdit _
             Or TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton _
             Or TypeOf ctrl Is DevExpress.XtraEditors.DateEdit _
             Or TypeOf ctrl Is DevExpress.XtraEditors.SpinEdit _
             Or TypeOf ctrl Is DevExpress.XtraEditors.TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf ctrl Is UC_Buscador_Nuevo Then ctrl.enabled = sw
        Next

        For Each Control In BarManager1.Items
            If TypeOf Control Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are left alone by both locking and unlocking.
                If Control.tag = "" Then
                    Control.enabled = sw
                End If
            End If
        Next
    End Sub
    Sub actualizar_inicio()
        Try
            ' This runs on the worker thread. Any exception is stored in msg_error instead of
            ' propagating, so TB keeps its previous table on failure.
            TB = BL.traerTodos(fechaInicio, fechaFin)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' After an error is shown, msg_error is cleared so the next successful load binds its data
        ' normally.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()

        End If
    End Sub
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
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub
    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        ' Double-clicks are ignored while a load is running, which stops an edit from starting
        ' against a grid that is being refreshed.
        If hiloDatos.IsBusy Then Exit Sub
        editar()
    End Sub

End Class
