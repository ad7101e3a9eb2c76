' Lists records from Conductores_BL in a grid, loading them on the hiloDatos background worker,
' and opens edit, audit or export actions for the focused row. Load calls inicio, which calls
' actualizar; actualizar disables the toolbar and starts the worker. DoWork runs
' actualizar_inicio, which fills TB or stores the exception text in msg_error. RunWorkerCompleted
' runs actualizar_fin back on the UI thread, which re-enables the toolbar and then either shows
' the error or binds TB to the grid. TB and msg_error are the only channel between the worker and
' the UI.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Conductor

    ''' <summary>
    ''' Filled on the worker thread and bound to the grid only in actualizar_fin, after the worker
    ''' has finished.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Set by the worker on failure and cleared once shown, so the next successful refresh binds
    ''' data again.
    ''' </summary>
    Dim msg_error As String
    Dim BLConductor As New Conductores_BL

    Sub inicio()
        actualizar()
    End Sub

    Sub nuevo()
        Dim f As New ConductorEdit
        f.ShowDialog()
        ' ShowDialog blocks until the editor closes, so this reload picks up whatever the editor
        ' saved.
        actualizar()
    End Sub

    Sub editar()
        ' The editor opens only when the focused row yields an id to pass to it.
        If gvPrincipal.GetFocusedRowCellValue("IDCONDUCTOR") <> Nothing Then
            Dim f As New ConductorEdit
            f.Id = gvPrincipal.GetFocusedRowCellValue("IDCONDUCTOR")
            f.ShowDialog()
            actualizar()
        End If


    End Sub

    Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim m As New Mensaje_Confirmacion
        End If
    End Sub

    Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim m As New Mensaje_Confirmacion
        End If
    End Sub

    Sub exportar()
        Dim archivo As String

        ' GetTempFileName creates an empty .tmp file, and the suffix gives a separate path, e.g.
        ' tmp1A.tmp becomes tmp1A.tmp_datos.xls.
        archivo = My.Computer.FileSystem.GetTempFileName() & "_datos.xls"
        gvPrincipal.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever application the system associates with .xls.
        Process.Start(archivo)
    End Sub

    Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim F As New Ver_Auditoria
            F.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            F.ShowDialog()
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' The buttons stay off while loading so that no second refresh calls RunWorkerAsync on a
        ' busy worker, which would throw.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub

    Sub actualizar_inicio()
        Try
            ' This runs off the UI thread, so it touches no controls, and a failure is recorded
            ' rather than thrown.
            TB = BLConductor.traerConductores
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' In Visual Basic string comparison, Nothing equals "", so a never-set msg_error still
        ' takes the Else branch.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' On the error path this line is skipped, so the grid keeps its previous data.
            gcPrincipal.DataSource = TB
            gvPrincipal.BestFitColumns()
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

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()


    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        ' The worker was started from the UI thread, so this event is raised there and controls
        ' can be updated directly.
        actualizar_fin()


    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
