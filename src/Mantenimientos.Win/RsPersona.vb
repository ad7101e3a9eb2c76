' Shows a list of people for a date range in a grid, and opens an edit dialog for new or existing
' rows. actualizar disables the controls, shows a progress item and starts the hiloDatos worker.
' The worker runs actualizar_inicio, which fills TB or records an error message. Completion runs
' actualizar_fin, which turns the controls back on and then either binds TB to the grid or shows
' the error. Dialogs ask for a reload by setting their Tag to "1".
Imports TelviZo.BusinessLogic

Public Class RsPersona
    ''' <summary>
    ''' Replaced on the worker thread and bound to the grid on the UI thread, only after the worker
    ''' completes.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' An empty value means the last load succeeded; the worker sets it and actualizar_fin clears
    ''' it once it has been shown.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New Persona_BL

#Region "Metodos Generales"
    ''' <summary>
    ''' Sets the range from the first day of the current month to today, so on the 17th it covers
    ''' the 1st through the 17th, then loads at once.
    ''' </summary>
    Sub inicio()
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        actualizar()
    End Sub

    ''' <summary>
    ''' A Tag of "1" from the dialog triggers a reload; any other value leaves the grid as it was.
    ''' </summary>
    Sub nuevo()
        Dim f As New RsPersonaEdit
        f.ShowDialog()
        If f.Tag = "1" Then actualizar()
        f.Dispose()

    End Sub
    ''' <summary>
    ''' Also reached by double-clicking the grid, so the visibility check stops a double-click from
    ''' editing when the edit button is hidden; nothing happens unless the focused row has an
    ''' idpersona.
    ''' </summary>
    Sub editar()
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            If gvPrincipal.GetFocusedRowCellValue("idpersona") <> Nothing Then
                Dim f As New RsPersonaEdit
                f.Id = gvPrincipal.GetFocusedRowCellValue("idpersona")
                f.ShowDialog()
                If f.Tag = "1" Then actualizar()
                f.Dispose()
            End If
        End If
    End Sub

    Sub anular()

    End Sub

    Sub eliminar()

    End Sub

    ''' <summary>
    ''' Appending the suffix gives a separate .xls path beside the temp file, and Process.Start
    ''' opens it with the program associated with that extension.
    ''' </summary>
    Sub exportar()
        Dim file As String = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(file)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(file)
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

    ''' <summary>
    ''' The controls stay disabled until actualizar_fin runs on completion, so every call must reach
    ''' the worker's completed event.
    ''' </summary>
    Sub actualizar()

        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        bloqueaBotones(False)
        hiloDatos.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Bar large buttons with a non-empty Tag are skipped, so they keep their own enabled state
    ''' whatever sw is.
    ''' </summary>
    Sub bloqueaBotones(ByVal sw As Boolean)
        For Each botones In Me.GroupControl1.Controls
            If TypeOf botones Is DevExpress.XtraEditors.LookUpEdit Or TypeOf botones Is DevExpress.XtraEditors.SimpleButton Or TypeOf botones Is DevExpress.XtraEditors.DateEdit Or TypeOf botones Is DevExpress.XtraEditors.SpinEdit Or TypeOf botones Is DevExpress.XtraEditors.TextEdit Then
                botones.enabled = sw
            End If
            If TypeOf botones Is UC_Buscador_Nuevo Then botones.enabled = sw
        Next

        For Each botones In Me.BarManager1.Items
            If TypeOf botones Is DevExpress.XtraBars.BarLargeButtonItem Then
                If botones.tag = "" Then
                    botones.enabled = sw
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Catches every exception and keeps only its message, so RunWorkerCompleted sees no error and
    ''' the failure reaches the user through msg_error instead.
    ''' </summary>
    Sub actualizar_inicio()
        Try
            TB = Persona_BL.ListarRsPersona(deFechaInicio.EditValue, deFechaFin.EditValue, "")
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' On error the grid keeps its previous data source, because TB is bound only when msg_error is
    ''' empty.
    ''' </summary>
    Sub actualizar_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        bloqueaBotones(True)
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
        End If
    End Sub

#End Region

#Region "Eventos"
#Region "Botones"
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

#Region "Background Worker"
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
#End Region

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub RsPersona_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    ''' <summary>
    ''' Although named for Click, this handler is wired to DoubleClick and opens the focused row for
    ''' editing.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
#End Region
End Class
