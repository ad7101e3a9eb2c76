' Lists vehicle units in a DevExpress grid and sends toolbar clicks to actions that open edit and
' audit dialogs, export the grid or reload it. A reload is split across a BackgroundWorker.
' actualizar locks the toolbar and starts the worker. actualizar_inicio fetches the table off the
' UI thread. actualizar_fin runs on completion to unlock the toolbar and then bind the data or
' report the error. The fields TB and msg_error carry the result from the worker thread to the
' completion handler. The new and edit dialogs are modal, and the list reloads once they close.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Public Class UnidadVehicular

    ''' <summary>
    ''' Filled on the worker thread and bound to the grid only in actualizar_fin, so a failed fetch
    ''' leaves the previous table in place.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Set when the fetch throws and cleared once the alert has shown it, so that a later
    ''' successful reload binds its data again.
    ''' </summary>
    Dim msg_error As String
    Dim BLVehiculo As New TelviZo.BusinessLogic.Vehiculos_BL

    Public Sub inicio()
        actualizar()

    End Sub
    Public Sub nuevo()
        Dim form1 As UnidadVehicularEdit = New UnidadVehicularEdit()
        form1.ShowDialog()
        actualizar()

    End Sub
    Public Sub editar()
        ' Editing needs a focused row with a vehicle id; otherwise the click does nothing.
        If gvPrincipal.GetFocusedRowCellValue("IDVEHICULO") <> Nothing Then
            Dim form1 As UnidadVehicularEdit = New UnidadVehicularEdit()
            form1.Id = gvPrincipal.GetFocusedRowCellValue("IDVEHICULO")
            ' ShowDialog blocks until the dialog closes, so the reload below runs only after the
            ' user is done with it.
            form1.ShowDialog()
            actualizar()
        End If

    End Sub
    Public Sub anular()
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim frm As New Mensaje_Confirmacion
            Return
        End If

    End Sub
    Public Sub eliminar()
        If gvPrincipal.GetFocusedRowCellValue("") <> Nothing Then
            Dim frm As New Mensaje_Confirmacion
            Return
        End If

    End Sub

    Public Sub exportar()
        Dim destino As String
        ' A random name in the temp folder plus the suffix gives a unique path, and the file is
        ' opened with whatever program handles .xls.
        destino = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName()) + "_datos.xls"
        Me.gvPrincipal.ExportToXls(destino)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        System.Diagnostics.Process.Start(destino)

    End Sub

    Public Sub auditoria()
        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Dim form As Ver_Auditoria = New Ver_Auditoria()
            form.Id_Registro = Me.gvPrincipal.GetFocusedRowCellValue("idauditoria")
            form.ShowDialog()
        End If
    End Sub
    Public Sub salir()
        Me.Close()

    End Sub


    Public Sub actualizar()
        ' Disabling new, edit and refresh keeps RunWorkerAsync from being called while the worker
        ' is still busy, which BackgroundWorker rejects by throwing InvalidOperationException.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = BarItemVisibility.Always
        ' Returns at once, and the DoWork and RunWorkerCompleted handlers carry out the rest of
        ' the reload.
        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio()
        Try
            TB = BLVehiculo.traerVehiculos(Nothing, Nothing)

        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs through RunWorkerCompleted on the UI thread, so it can touch the controls directly.
    ''' </summary>
    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = BarItemVisibility.Never
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.Resources.problema)
            ' Cleared so that the next reload is not treated as failed.
            msg_error = ""
        Else
            gcPrincipal.DataSource = TB
            ' After each successful bind, the columns are resized to fit the new contents.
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

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs)
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Loading the form starts the first background fetch, so the grid stays empty until that
        ' fetch completes.
        inicio()
    End Sub

    Private _id As Integer

    Public Property id As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
End Class
