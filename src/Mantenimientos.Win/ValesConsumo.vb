' Lists consumption vouchers in a date range on a DevExpress grid, with actions to create, edit,
' void, delete, export and audit them. Reloading never blocks the UI: actualizar disables the
' controls and starts the hiloDatos worker, whose DoWork runs actualizar_inicio to query the
' business layer. RunWorkerCompleted then calls actualizar_fin back on the UI thread to re-enable
' controls and bind the grid or show the error. TB and msg_error are the only hand-off between
' those two stages, and each action that changes data ends by calling actualizar.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports Notificaciones
Public Class ValesConsumo
    ''' <summary>
    ''' Written on the worker thread and read only after completion, so the grid never sees a
    ''' half-filled table.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Carries a worker exception to actualizar_fin; VB treats Nothing as equal to "", so the
    ''' initial unset value also counts as no error.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.ValesConsumo_BL
    Sub inicio()
        ' Default range runs from day 1 of the current month to today, e.g. day 1 to day 17 when
        ' today is the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Sub nuevo()
        Dim frm As New ValesConsumoEdit
        frm.ShowDialog()
        ' The edit form sets Tag to "1" only when something was saved, so a cancelled dialog does
        ' not trigger a reload.
        If frm.Tag = "1" Then actualizar()
    End Sub
    Sub editar()

        ' Double-click also reaches this method, so it checks the toolbar button's visibility to
        ' give the grid the same availability as the Edit button.
        If btnEditar.Visibility = BarItemVisibility.Always Then
            Dim frm As ValesConsumoEdit
            If gvPrincipal.GetFocusedRowCellValue("idvale") <> Nothing Then
                frm = New ValesConsumoEdit
                frm.Id = gvPrincipal.GetFocusedRowCellValue("idvale")
                frm.ShowDialog()
                If frm.Tag = "1" Then actualizar()
            End If
        End If

    End Sub
    Sub anular()

        ' Rows whose status code is "05" are skipped without any message.
        If gvPrincipal.GetFocusedRowCellValue("idvale") <> Nothing AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim frm = New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("numero_vale") & "?"
            frm.ShowDialog()

            If frm.Respuesta = True Then

                ' The row's audit id is sent along with the voucher id; the business layer's
                ' Boolean result picks the alert.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idvale"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If

            End If
        End If

    End Sub
    Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("idvale") <> Nothing Then
            Dim frm = New Mensaje_Confirmacion
            frm.Titulo = "Pregunta"
            frm.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("numero_vale") & "?"
            frm.ShowDialog()

            If frm.Respuesta = True Then

                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idvale")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If

            End If
        End If
    End Sub
    Sub exportar()
        ' The export goes to a new name built from a fresh temp file name plus "_datos.xls", then
        ' opens with the program associated with that extension.
        Dim file As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(file)
    End Sub
    Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            ' Only reached when the focused row has no audit id, including when nothing is
            ' focused.
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Sub salir()
        Me.Close()
    End Sub
    Sub actualizar()
        beProgreso.Visibility = BarItemVisibility.Always
        bloqueaBotones(False)
        ' The worker must be idle here; the grid's double-click checks IsBusy, but toolbar and
        ' search button clicks rely on having been disabled.
        hiloDatos.RunWorkerAsync()
    End Sub
    Sub bloqueaBotones(sw As Boolean)

        ' Disabling happens before the load and re-enabling after it, so filter dates cannot
        ' change while the query runs.
        For Each ctrl In GroupControl1.Controls
            If TypeOf (ctrl) Is LookUpEdit _
                    Or TypeOf (ctrl) Is SimpleButton _
                    Or TypeOf (ctrl) Is DateEdit _
                    Or TypeOf (ctrl) Is SpinEdit _
                    Or TypeOf (ctrl) Is TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf (ctrl) Is UC_Buscador_Nuevo Then ctrl.enabled = sw
        Next

        For Each btn In BarManager1.Items
            If TypeOf (btn) Is BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are never toggled, during either the disable or
                ' the enable pass.
                If btn.tag = "" Then btn.enabled = sw
            End If
        Next
    End Sub
    Sub actualizar_inicio()
        Try
            ' Runs on the worker thread; any failure leaves TB holding the previous result and
            ' only the message is kept.
            TB = BL.traerTodosComercial(deFechaInicio.EditValue, deFechaFin.EditValue, "")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Sub actualizar_fin()
        beProgreso.Visibility = BarItemVisibility.Never
        bloqueaBotones(True)
        ' On error the grid keeps its old data, and msg_error is cleared so the next load starts
        ' clean.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub
    Private Sub btnNuevo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub
    Private Sub btnEditar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub
    Private Sub btnAnular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub
    Private Sub btnEliminar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEliminar.ItemClick
        eliminar()
    End Sub
    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub
    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub
    Private Sub btnAuditoria_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub
    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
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

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        ' Ignores double-clicks while a load is running, since the grid may be about to be
        ' rebound.
        If hiloDatos.IsBusy Then Exit Sub
        editar()
    End Sub
End Class
