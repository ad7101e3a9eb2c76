' A list form for import concepts. Loading runs on the hiloDatos background worker:
' actualizar_inicio fills the shared TB table off the UI thread, or records the failure in
' msg_error. On completion, actualizar_fin re-enables the toolbar and either binds TB to the grid
' or shows the error. Create and edit open ConceptosImportacionesEdit modally and reload only when
' that form's Tag comes back as "1". Toolbar clicks, a grid double-click and form load all route
' into the public methods below.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraReports.UI

Public Class ConceptosImportaciones

    ''' <summary>
    ''' The worker thread writes this table and the UI thread reads it in actualizar_fin, which runs
    ''' after DoWork finishes, so the two threads never touch it at the same time.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' An empty or Nothing value means the last load succeeded. actualizar_fin resets it after
    ''' showing the error, so one failed load does not block later ones.
    ''' </summary>
    Dim msg_error As String
    Dim BL As New ConceptosImportaciones_BL

    Public Sub inicio()
        actualizar()
    End Sub
    Public Sub nuevo()

        Dim frm As New ConceptosImportacionesEdit
        frm.ShowDialog()
        ' The editor sets Tag to "1" to report a saved change; any other value, including Nothing,
        ' skips the reload.
        If frm.Tag = "1" Then
            actualizar()
        End If

    End Sub
    Public Sub editar()
        ' Gating on the button's visibility and enabled state makes a double-click on the grid follow the same rule
        ' as the toolbar.
        If Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always AndAlso Me.btnEditar.Enabled Then
            ' Does nothing when no row is focused, so the editor never opens without an id.
            If Me.gvPrincipal.GetFocusedRowCellValue("idimportacion_concepto") <> Nothing Then
                Dim frm As New ConceptosImportacionesEdit
                frm.Id = Me.gvPrincipal.GetFocusedRowCellValue("idimportacion_concepto")
                frm.ShowDialog()
                If frm.Tag = "1" Then
                    actualizar()
                End If
            End If
        End If
    End Sub
    Public Sub anular()
        ' Rows whose codigo_estado is "02", and rows with no state value, are not offered for
        ' annulment.
        If Me.gvPrincipal.GetFocusedRowCellValue("codigo_estado") IsNot Nothing AndAlso Me.gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "02" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de anular el documento " & Me.gvPrincipal.GetFocusedRowCellValue("concepto") & "?"
            msg.ShowDialog()
            If msg.Respuesta Then
                ' The business layer returns True on success; only then is the grid reloaded, and
                ' a False result just shows the denial alert.
                If BL.anular(Me.gvPrincipal.GetFocusedRowCellValue("idimportacion_concepto"), Me.gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    Me.AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    Me.AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Public Sub eliminar()

    End Sub
    Public Sub exportar()
        Dim cTotal As String
        ' Appending a suffix to a unique temp name gives a fresh path. Process.Start then opens
        ' the exported file with whatever program is associated with .xls.
        cTotal = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        Me.gvPrincipal.ExportToXls(cTotal)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(cTotal)

    End Sub
    Public Sub auditoria()
        If Me.gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = Me.gvPrincipal.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
        End If
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()

        ' The buttons are disabled before the worker starts so no click can call RunWorkerAsync
        ' again while it is busy, which would throw. actualizar_fin re-enables them.
        Me.btnNuevo.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnAnular.Enabled = False
        Me.btnEliminar.Enabled = False
        Me.btnAuditoria.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.lblProgreso.Visible = True
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub
    Public Sub actualizar_inicio()

        Try
            ' Passes Date.MinValue for both date arguments. The exception is only stored here
            ' because this code runs on the worker thread and must not touch controls.
            TB = BL.traerTodos(Date.MinValue, Date.MinValue)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualizar_fin()

        Me.btnNuevo.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnAnular.Enabled = True
        Me.btnEliminar.Enabled = True
        Me.btnAuditoria.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.lblProgreso.Visible = False
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' On failure the grid keeps whatever data it was already showing.
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Binding happens here, on the UI thread, after the worker has finished.
            Me.gcPrincipal.DataSource = TB
            Me.gvPrincipal.BestFitColumns()

        End If

    End Sub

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
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        ' Runs on a thread-pool thread; nothing reachable from here may update controls.
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        ' Routing through editar applies the same button gating as the toolbar.
        editar()
    End Sub
End Class
