' Shows the vehicle types in a grid and opens the edit, audit and export actions for the focused
' row. Loading runs on the hiloDatos background worker. actualizar disables the toolbar and starts
' the worker. DoWork then calls actualizar_inicio to fill TB, or to record msg_error, away from
' the UI thread. RunWorkerCompleted calls actualizar_fin, which restores the buttons and then
' either binds the data or reports the error. Dialog actions reload the grid after the dialog
' closes, so changes show up.
Imports TelviZo.BusinessLogic
Public Class TipoVehiculo
    ''' <summary>
    ''' Filled by the background load and read by actualizar_fin; it keeps the previous table if a
    ''' fetch throws.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Set by the worker when the fetch fails and cleared once it has been shown, so an empty value
    ''' means the last fetch succeeded.
    ''' </summary>
    Dim msg_error As String

    Private BLVehiculo As New Vehiculos_BL()

    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()
        ' The dialog is modal, so the reload below runs only after the user closes it.
        Dim frm As New TipoVehiculoEdit()
        frm.ShowDialog()
        frm.Dispose()
        actualizar()
    End Sub

    Public Sub editar()
        ' Skips editing when no row is focused or the focused row has no id.
        If gvPrincipal.GetFocusedRowCellValue("IDTIPO_VEHICULO") <> Nothing Then
            Dim frm As New TipoVehiculoEdit
            ' The id tells the edit dialog which record to load; nuevo leaves it unset to create a
            ' new one.
            frm.Id = gvPrincipal.GetFocusedRowCellValue("IDTIPO_VEHICULO")
            frm.ShowDialog()
            frm.Dispose()
            actualizar()
        End If
    End Sub

    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim fep As New Mensaje_Confirmacion
        End If
    End Sub

    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim fep As New Mensaje_Confirmacion
        End If
    End Sub

    Public Sub exportar()
        ' GetTempFileName creates a file; the appended suffix gives a separate path ending in
        ' .xls, for example "...\tmpA1.tmp_datos.xls".
        Dim temporal As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        gvPrincipal.ExportToXls(temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program Windows associates with .xls.
        Diagnostics.Process.Start(temporal)
    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim frm As New Ver_Auditoria
            frm.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            frm.ShowDialog()
        End If
    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' The buttons stay disabled until actualizar_fin. This keeps them from starting a second
        ' RunWorkerAsync while the worker is busy, which would throw.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        hiloDatos.RunWorkerAsync()
    End Sub
    Public Sub actualizar_inicio()
        Try
            ' Runs on the worker thread, so it must not touch controls. Exceptions are stored
            ' rather than rethrown so that actualizar_fin can report them on the UI thread.
            TB = BLVehiculo.traerTipos()
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    'Thread que se ejecuta al finalizat la tarea en segundo plano
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' When there is an error, the grid keeps its previous data source.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Binding is done here because RunWorkerCompleted is raised on the UI thread that owns
            ' the grid.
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

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub hiloDatos_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged

    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub
    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

End Class
