''' <summary>
''' Lists records from the business-logic object in a grid and runs toolbar actions over the focused
''' row. Loading runs in the background: actualizar shows the progress item, disables the controls
''' and starts hiloDatos. Its DoWork handler calls actualizar_inicio, which fills TB or stores the
''' error text in msg_error. The RunWorkerCompleted handler calls actualizar_fin, which re-enables
''' the controls and either binds TB or shows the error. New, edit, annul and delete all end by
''' calling actualizar again when they change data.
''' </summary>
Public Class CriteriosExterior
    ''' <summary>
    ''' TB and msg_error are written on the worker thread and read on the UI thread only after the
    ''' worker completes, so the worker never touches controls.
    ''' </summary>
    Dim TB As New DataTable
    Dim msg_error As String
    Dim BL As New TelviZo.BusinessLogic.CriteriosExterior_BL

    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()
        Dim frm As New CriteriosExteriorEdit
        frm.ShowDialog()
        ' The grid reloads only when the dialog leaves its Tag as "1". Any other value, such as
        ' closing without saving, keeps the current rows.
        If frm.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Public Sub editar()
        ' The grid's double-click also comes here, so hiding btnEditar turns off double-click
        ' editing as well.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' Nothing happens unless a row is focused and has an idcriterio value.
            If gvPrincipal.GetFocusedRowCellValue("idcriterio") <> Nothing Then
                Dim frm As New CriteriosExteriorEdit
                frm.Id = gvPrincipal.GetFocusedRowCellValue("idcriterio")
                frm.ShowDialog()
                If frm.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub

    Public Sub anular()
        ' Rows whose codigo_estado is "02" are skipped, so they cannot be annulled again.
        If gvPrincipal.GetFocusedRowCellValue("idcriterio") <> Nothing AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "02" Then
            Dim form As New Mensaje_Confirmacion
            form.Titulo = "Pregunta"
            form.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            form.ShowDialog()
            If form.Respuesta Then
                ' The audit id is passed along with the record id. Success or failure comes back
                ' as the Boolean result, and only success reloads the grid.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idcriterio"), gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("idcriterio") <> Nothing Then
            Dim form As New Mensaje_Confirmacion
            form.Titulo = "Pregunta"
            form.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            form.ShowDialog()
            If form.Respuesta Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idcriterio")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty temp file and returns its path. The suffix makes a
        ' second, distinct path, for example "tmpA1.tmp_datos.xls", and that path is the one
        ' written.
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the system associates with .xls.
        Process.Start(archivo)
    End Sub

    Public Sub auditoria()
        ' IIf turns DBNull into Nothing so the comparison never runs against DBNull. Both branches
        ' are evaluated either way.
        If IIf(IsDBNull(gvPrincipal.GetFocusedRowCellValue("idauditoria")), Nothing, (gvPrincipal.GetFocusedRowCellValue("idauditoria"))) <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' RunWorkerAsync raises an exception if the worker is still busy. Disabling the buttons
        ' first stops a second load from starting.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '//BLOQUEO DE BOTONES
        bloqueaBotones(False)
        '//HILOS DATOS
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        ' Only editor-type controls and UC_Buscador_Nuevo inside GroupControl1 are toggled. Labels
        ' and other controls keep their state.
        For Each ctl In GroupControl1.Controls
            If TypeOf (ctl) Is DevExpress.XtraEditors.LookUpEdit _
            Or TypeOf (ctl) Is DevExpress.XtraEditors.SimpleButton _
            Or TypeOf (ctl) Is DevExpress.XtraEditors.DateEdit _
            Or TypeOf (ctl) Is DevExpress.XtraEditors.SpinEdit _
            Or TypeOf (ctl) Is DevExpress.XtraEditors.TextEdit Then
                ctl.enabled = sw
            End If
            If TypeOf (ctl) Is UC_Buscador_Nuevo Then
                ctl.enabled = sw
            End If
        Next
        For Each ctl In BarManager1.Items
            If TypeOf (ctl) Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Large bar buttons with a non-empty Tag are left alone, so their enabled state is
                ' managed elsewhere and is not restored here.
                If ctl.tag = "" Then
                    ctl.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread. An exception leaves TB holding the previous rows and
            ' sends only the message to actualizar_fin.
            TB = BL.traerTodos(Nothing, Nothing, "")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' A non-empty msg_error means the load failed. It is cleared after the alert so the next
        ' successful load binds normally.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Binding happens here on the UI thread, after the worker has finished replacing TB.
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

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As System.EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
