''' <summary>
''' Shows in a grid the records returned for a date range and lets the user create, edit, cancel,
''' delete, export and audit them from toolbar buttons. Loading runs in two halves. actualizar reads
''' the date editors, locks the controls and starts the hiloDatos worker. The worker's DoWork calls
''' actualizar_inicio to fill the shared fields TB and msg_error, and its completion calls
''' actualizar_fin to unlock the controls and then either show the error or bind TB. Create and edit
''' open a modal edit form and reload only when it reports a save, while cancel and delete ask for
''' confirmation and reload on success.
''' </summary>
Public Class Liquidaciones
    ''' <summary>
    ''' Written by the worker and read by actualizar_fin. A failed load leaves it and the grid
    ''' holding the previous result.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Non-empty means the last load failed. actualizar_fin clears it after showing it, so the next
    ''' load starts clean.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Copies of the date editors taken on the UI thread, so the worker never reads controls.
    ''' </summary>
    Dim fechaInicio, fechaFin As Object
    Dim BL As New TelviZo.BusinessLogic.Liquidaciones_BL
    Public Sub inicio()
        ' The default range runs from the first of the current month to today; on the 17th, for
        ' example, it covers days 1 to 17.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub
    Public Sub nuevo()
        Dim FL As New LiquidacionesEdit
        FL.ShowDialog()
        ' Reloads only when the dialog leaves its Tag as "1", so a cancelled dialog causes no
        ' query.
        If FL.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Public Sub editar()
        ' editar is also reached by double-clicking the grid, so this check blocks editing
        ' whenever the toolbar's edit button is hidden.
        If Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("idliquidacion") <> Nothing Then
                Dim FL As New LiquidacionesEdit
                FL.Id = gvPrincipal.GetFocusedRowCellValue("idliquidacion")
                FL.ShowDialog()
                If FL.Tag = "1" Then
                    actualizar()
                End If

            End If
        End If
    End Sub
    Public Sub anular()
        ' Rows with status code "05" are skipped without any message; all others go to
        ' confirmation.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim FM As New Mensaje_Confirmacion
            FM.Titulo = "Pregunta"
            FM.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            FM.ShowDialog()
            If FM.Respuesta = True Then
                ' Sends both the row id and its audit id; the list reloads only when the call
                ' returns True.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idliquidacion"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) = True Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub

    Public Sub eliminar()
        ' Needs a focused row with an id; otherwise it does nothing.
        If gvPrincipal.GetFocusedRowCellValue("idliquidacion") <> Nothing Then
            Dim FM As New Mensaje_Confirmacion
            FM.Titulo = "Pregunta"
            FM.Mensaje = "¿Esta seguro de eliminar el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            FM.ShowDialog()
            If FM.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("idliquidacion")) = True Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If

    End Sub

    Public Sub exportar()
        ' Appending a suffix to the temp file name yields a new path beside the empty temp file
        ' that GetTempFileName creates.
        Dim tmpfile As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(tmpfile)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xls.
        System.Diagnostics.Process.Start(tmpfile)
    End Sub

    Public Sub auditoria()

        ' Without an audit id on the focused row, only an alert is shown.
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            Me.AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' The progress item and the locked controls stay in this state until actualizar_fin
        ' reverses both.
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        fechaInicio = Me.deFechaInicio.EditValue
        fechaFin = Me.deFechaFin.EditValue
        ' A BackgroundWorker runs one job at a time, which is why the controls are locked before
        ' it starts.
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub bloqueaBotones(ByVal sw As Boolean)
        ' Only direct children of GroupControl1 are visited; nested controls keep their state.
        For Each ctrl In Me.GroupControl1.Controls
            If TypeOf ctrl Is DevExpress.XtraEditors.LookUpEdit Or _
                  TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton Or _
                   TypeOf ctrl Is DevExpress.XtraEditors.DateEdit Or _
                   TypeOf ctrl Is DevExpress.XtraEditors.SpinEdit Or _
                   TypeOf ctrl Is DevExpress.XtraEditors.TextEdit Then
                ctrl.enabled = sw
            End If
            If TypeOf ctrl Is UC_Buscador_Nuevo Then
                ctrl.enabled = sw
            End If
        Next
        For Each elem In Me.BarManager1.Items
            If TypeOf elem Is DevExpress.XtraBars.BarLargeButtonItem Then
                ' Bar buttons with a non-empty Tag are left as they are during loads.
                If elem.tag = "" Then
                    elem.enabled = sw
                End If
            End If
        Next
    End Sub

    Public Sub actualizar_inicio()
        ' Runs on the worker thread, so an exception is stored for actualizar_fin instead of being
        ' raised.
        Try
            TB = BL.traerTodos(fechaInicio, fechaFin)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub actualizar_fin()
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        ' On error the grid is not rebound and keeps its earlier rows.
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            Me.gcPrincipal.DataSource = TB
            ' Sizes the columns to the newly bound content.
            Me.gvPrincipal.BestFitColumns()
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

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Double-click goes through editar, so the same visibility and focused-row checks apply.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub

End Class
