' Shows vehicle models in a DevExpress grid and loads them on a background worker so the form
' stays responsive. A refresh disables the toolbar buttons and shows a progress item. The worker
' thread then fetches the table from the business layer. On completion, the buttons are re-enabled
' and the form either binds the table or shows the captured error. The new and edit dialogs are
' modal, and the list is reloaded after each one closes. TB and msg_error carry the worker's
' result to the completion handler.
Imports DevExpress.XtraGrid.Views.Grid

Public Class ModelosVehiculos
    ''' <summary>
    ''' Last loaded table, written on the worker thread by actualizar_inicio and bound on the UI
    ''' thread only after the worker completes.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' An empty value means the last load succeeded; the worker sets it on an exception and
    ''' actualizar_fin clears it once shown.
    ''' </summary>
    Dim msg_error As String
    Dim BLVehiculo As New TelviZo.BusinessLogic.Vehiculos_BL
    Sub inicio()
        actualizar()
    End Sub
    Public Sub nuevo()
        Dim objMarca As New ModelosVehiculoEdit
        objMarca.ShowDialog()
        objMarca.Dispose()
        ' Reloads only after the modal dialog has closed, so any saved model appears in the grid.
        actualizar()
    End Sub
    Public Sub editar()
        ' Without a focused row there is no id to hand to the dialog, so nothing opens.
        If gvPrincipal.GetFocusedRowCellValue("IDMODELO_VEHICULO") = Nothing Then
            Exit Sub
        End If
        Dim objMarca As New ModelosVehiculoEdit()
        ' Setting Id before ShowDialog makes the dialog work on that model, while nuevo leaves it
        ' unset.
        objMarca.Id = gvPrincipal.GetFocusedRowCellValue("IDMODELO_VEHICULO")
        objMarca.ShowDialog()
        objMarca.Dispose()

        actualizar()

    End Sub
    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") = "05" Then
            Exit Sub
        End If

        Dim mensaje As New Mensaje_Confirmacion



    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") = Nothing Then
            Exit Sub
        End If

        Dim mensaje As New Mensaje_Confirmacion
    End Sub
    Public Sub exportar()

        ' GetTempFileName creates a temp file, and appending the suffix yields a separate path
        ' ending in .xls, which Process.Start opens with the program registered for that
        ' extension.
        Dim direc As String = My.Computer.FileSystem.GetTempFileName & "_datos.xls"
        Me.gvPrincipal.ExportToXls(direc)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(direc)


    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") = Nothing Then
            Exit Sub
        End If
        Dim objVerAuditoria As New Ver_Auditoria
        objVerAuditoria.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
        objVerAuditoria.ShowDialog()
    End Sub
    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' Disabling the refresh paths stops them from starting the worker again while it runs,
        ' since RunWorkerAsync throws when the worker is busy.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio()

        Try
            ' Runs on the worker thread, so it must not touch controls; the exception is stored
            ' instead of raised so the UI thread can report it.
            TB = BLVehiculo.traerModelos
        Catch ex As Exception
            msg_error = ex.Message

        End Try
    End Sub

    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnAuditoria.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On failure the grid keeps its previous data source, and clearing the message lets the
        ' next successful load bind normally.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            ' Sizes the columns to the content that was just bound.
            gvPrincipal.BestFitColumns()
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        nuevo()
    End Sub

    Private Sub btnEditar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        editar()
    End Sub

    Private Sub btnAnular_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnular.ItemClick
        anular()
    End Sub

    Private Sub btnEliminar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        eliminar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuditoria.ItemClick
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub hiloDatos_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles hiloDatos.ProgressChanged
        Dim percent As String = e.ProgressPercentage

    End Sub

    ''' <summary>
    ''' In WinForms this event is raised on the UI thread, which is why actualizar_fin may update
    ''' controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    ''' <summary>
    ''' Loading the form triggers the first background refresh.
    ''' </summary>
    Private Sub MarcasMaquinaria_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()
    End Sub
End Class
