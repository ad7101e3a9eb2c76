''' <summary>
''' Shows a grid of records for a date range and lets the user create, edit, void, delete, export or
''' audit them, calling the late-bound BL object for data work. Each refresh goes through
''' actualizar, which copies the two date editors into fields, locks the controls and starts the
''' hiloDatos worker. On the worker thread, actualizar_inicio fills TB or stores an exception
''' message in msg_error. Back on the UI thread, actualizar_fin unlocks the controls and either
''' binds TB to the grid or shows the error. Actions that change data refresh the grid afterwards.
''' TB, msg_error, fechaInicio and fechaFin are the state handed between the UI thread and the
''' worker.
''' </summary>
Public Class Plantilla_bandeja
    ''' <summary>
    ''' Holds the latest query result; it is written by the worker and bound to the grid only after
    ''' the worker completes.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' An empty value means the last query succeeded; actualizar_fin clears it once it has been
    ''' shown.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Plain copies of the date editor values, so the worker thread never reads the controls.
    ''' </summary>
    Dim fechaInicio As Object
    Dim fechaFin As Object
    Dim BL
    Public Sub inicio()
        ' The default range runs from the first of the current month to today at midnight; for
        ' example, at 15:30 on the 17th it covers the 1st 00:00 to the 17th 00:00.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Public Sub nuevo()
        Dim Detalle As New Liquidaciones
        Detalle.ShowDialog()
        ' Only a Tag of "1" from the dialog triggers a reload; any other value leaves the grid as
        ' it is.
        If Detalle.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
        ' Double-clicking the grid also reaches this method, so this check keeps editing tied to
        ' the Edit button being visible.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
                Dim Detalle As New CriteriosExteriorEdit
                Detalle.Id = gvPrincipal.GetFocusedRowCellValue("")
                Detalle.ShowDialog()
                If Detalle.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is "05" are skipped without any message.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim x As New Mensaje_Confirmacion
            x.Titulo = "Pregunta"
            x.Mensaje = "¿" & "Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            x.ShowDialog()
            If x.Respuesta = True Then
                ' On True the success alert is shown and the grid reloads; on False only the
                ' denial alert appears and the grid keeps its rows.
                If BL.Anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim x As New Mensaje_Confirmacion
            x.Titulo = "Pregunta"
            x.Mensaje = "¿" & "Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            x.ShowDialog()
            If x.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idpartida")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If

        End If
    End Sub
    Public Sub exportar()
        ' GetTempFileName returns a new temporary path, and the suffix turns it into a separate
        ' .xls path; Process.Start then opens that file with the program associated with its
        ' extension.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(archivo)
    End Sub
    Public Sub auditoria()
        ' Auditing needs an idauditoria value on the focused row; otherwise only a warning is
        ' shown.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Locking the controls before RunWorkerAsync stops a second refresh from starting while
        ' the worker is busy, which the BackgroundWorker would reject.
        bloqueaBotones(False)
        fechaInicio = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        For Each i In GroupControl1.Controls
            If TypeOf i Is DevExpress.XtraEditors.LookUpEdit _
                Or TypeOf i Is DevExpress.XtraEditors.SimpleButton _
                Or TypeOf i Is DevExpress.XtraEditors.DateEdit _
                Or TypeOf i Is DevExpress.XtraEditors.SpinEdit _
                Or TypeOf i Is DevExpress.XtraEditors.TextEdit _
                Then
                i.enabled = sw
            End If
            If TypeOf i Is UC_Buscador_Nuevo Then
                i.enabled = sw
            End If
        Next
        ' Large bar buttons with a non-empty Tag are skipped, so giving a button a Tag keeps its
        ' enabled state out of this locking.
        For Each i In BarManager1.Items
            If TypeOf i Is DevExpress.XtraBars.BarLargeButtonItem Then
                If i.tag = "" Then
                    i.enabled = sw
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it touches only fields and BL; any exception is caught and
    ''' stored in msg_error instead of escaping the worker.
    ''' </summary>
    Public Sub actualizar_inicio()
        Try
            TB = BL.traerTodos(fechaInicio, fechaFin)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()
        ' Controls are unlocked before the error check, so the form becomes usable again whether
        ' or not the query failed.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' When there is an error the grid keeps its earlier data source, and msg_error is reset so
        ' the next refresh does not report it again.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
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

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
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

    ''' <summary>
    ''' This handler is wired to DoubleClick, so double-clicking the grid goes through the same
    ''' visibility check as the Edit button.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
