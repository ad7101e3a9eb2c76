''' <summary>
''' Lists vehicle makes in a DevExpress grid and offers new, edit, audit and Excel export actions
''' for the focused row. Data loads on a background worker. actualizar locks the toolbar and starts
''' the worker. The DoWork handler calls actualizar_inicio, which fills TB or records msg_error. The
''' completion handler then calls actualizar_fin on the UI thread, which unlocks the toolbar and
''' either shows the error or binds TB. The modal dialogs reload the list once they close.
''' </summary>
Public Class MarcasVehiculo
    ''' <summary>
    ''' Replaced on the worker thread by actualizar_inicio. If a load fails, it keeps the previous
    ''' table.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' A non-empty value marks the last load as failed. actualizar_fin shows it and resets it to
    ''' "".
    ''' </summary>
    Dim msg_error As String

    Dim BLVehiculo As New TelviZo.BusinessLogic.Vehiculos_BL

    Sub inicio()
        actualizar()
    End Sub

    Sub nuevo()
        ' ShowDialog blocks until the form closes, so the refresh below sees any saved make. It
        ' runs even if the dialog was cancelled.
        Dim ME_nuevo As New MarcasVehiculoEdit
        ME_nuevo.ShowDialog()
        ME_nuevo.Dispose()
        actualizar()
    End Sub

    Sub editar()
        If Not gvPrincipal.GetFocusedRowCellValue("IDMARCA_VEHICULO") = Nothing Then
            Dim ME_editar As New MarcasVehiculoEdit
            ' Id is set before ShowDialog so the form has it when it opens.
            ME_editar.Id = gvPrincipal.GetFocusedRowCellValue("IDMARCA_VEHICULO")
            ME_editar.ShowDialog()
            ME_editar.Dispose()

            actualizar()
        End If
    End Sub

    Sub anular()
        If Not gvPrincipal.GetFocusedRowCellValue("codigo_estado") = "05" Then
            Dim confirmacion As New Mensaje_Confirmacion

        End If
    End Sub

    Sub eliminar()
        If Not gvPrincipal.GetFocusedRowCellValue("") = Nothing Then
            Dim confirmacion As New Mensaje_Confirmacion
        End If
    End Sub

    Sub exportar()
        ' Adding "_datos.xls" to the generated temp name gives a new path on each export, next to
        ' the file GetTempFileName creates.
        Dim rutatemp As String = My.Computer.FileSystem.GetTempFileName() + "_datos.xls"
        gvPrincipal.ExportToXls(rutatemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with the application associated with .xls files.
        Process.Start(rutatemp)
    End Sub

    Sub auditoria()
        If Not gvPrincipal.GetFocusedRowCellValue("idauditoria") = Nothing Then
            Dim Auditoria As New Ver_Auditoria

            ' The focused row's idauditoria value tells the audit form which record to show.
            Auditoria.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            Auditoria.ShowDialog()
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' Buttons stay disabled until actualizar_fin runs, which keeps a second RunWorkerAsync
        ' from starting while the worker is busy.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnAuditoria.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub

    Sub actualizar_inicio()
        ' Runs on the worker thread, so it touches no controls. Errors are passed back through
        ' msg_error instead of being thrown.
        Try
            TB = BLVehiculo.traerMarcas()
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnAuditoria.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' On failure, Exit Sub skips the rebinding, so the grid keeps its old rows.
        If Not msg_error = "" Then
            AlertControl1.Show(Me, "Error", msg_error, "", My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        gcPrincipal.DataSource = TB

        ' Called after binding so column widths fit the newly loaded content.
        gvPrincipal.BestFitColumns()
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

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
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
        Dim progreso As String = e.ProgressPercentage
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs)
        actualizar()
    End Sub

    Private Sub MarcasMaquinaria_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Starts the first background load as soon as the form loads.
        inicio()
    End Sub
End Class
