''' <summary>
''' Lists every document in a grid and lets the user create, edit, void, delete, export and view the
''' audit trail of the focused row. Loading always goes through actualizar. It disables the command
''' buttons and starts the hiloDatos background worker. That worker's DoWork runs actualizar_inicio
''' off the UI thread to fill TB or msg_error. RunWorkerCompleted then runs actualizar_fin on the UI
''' thread to re-enable the buttons and bind the result. Data-changing actions call actualizar again
''' afterwards, and row actions read the focused row's cells by column name.
''' </summary>
Public Class Documentos

    ''' <summary>
    ''' Written only on the worker thread and read only in actualizar_fin after the worker
    ''' completes, so the two never touch it at the same time.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' A non-empty value means the last load failed. The grid then keeps its previous data, and the
    ''' value is cleared once shown.
    ''' </summary>
    Private msg_error As String

    Public Sub inicio()
        actualizar()
    End Sub

    Public Sub nuevo()
        Dim frm As New DocumentosEdit
        frm.ShowDialog()
        ' The grid reloads only when the dialog left Tag equal to "1"; any other value skips the
        ' round trip.
        If frm.Tag = "1" Then
            actualizar()
        End If
    End Sub

    Public Sub editar()
        ' With no focused row the cell value is Nothing and no dialog opens. Unlike nuevo, the
        ' grid reloads after every close of the dialog.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> Nothing Then
            Dim frm As New DocumentosEdit
            frm.Id = gvPrincipal.GetFocusedRowCellValue("codigo_documento")
            frm.ShowDialog()
            actualizar()

        End If
    End Sub

    Public Sub anular()

        ' Rows whose codigo_estado is "05" are skipped silently. AndAlso keeps the state check
        ' from running when no row is focused.
        If gvPrincipal.GetFocusedRowCellValue("codigo_documento") <> Nothing AndAlso gvPrincipal.GetFocusedRowCellValue("codigo_estado") <> "05" Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de Anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then
                ' The call returns a Boolean and also receives the row's idauditoria.
                If TelviZo.BusinessLogic.Documento_BL.Anular(gvPrincipal.GetFocusedRowCellValue("codigo_documento"), gvPrincipal.GetFocusedRowCellValue("idauditoria")) Then
                    AlertControl1.Show(Me, "Éxito", "Se Anulo el Documento.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se puedo anular el Documento.", "", My.Resources.problema)
                End If
            End If
        End If

    End Sub

    Public Sub eliminar()

        If gvPrincipal.GetFocusedRowCellValue("codigo_documento") <> Nothing Then
            Dim msg As New Mensaje_Confirmacion
            msg.Titulo = "Pregunta"
            msg.Mensaje = "¿Esta seguro de eliminar el Documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            msg.ShowDialog()
            If msg.Respuesta = True Then

                If msg.Respuesta = True Then
                    ' The call returns "OK" on success, and any other string is shown to the user
                    ' as the reason.
                    Dim rspt As String = TelviZo.BusinessLogic.Documento_BL.eliminar(gvPrincipal.GetFocusedRowCellValue("codigo_documento"))
                    If rspt = "OK" Then
                        AlertControl1.Show(Me, "Éxito", "Se elimino el Documento.", "", My.Resources.accept)
                        actualizar()
                    Else
                        AlertControl1.Show(Me, "Denegado", rspt, "", My.Resources.problema)
                    End If

                End If

            End If

        End If

    End Sub

    Public Sub exportar()
        ' GetTempFileName creates an empty temp file, and the appended suffix yields a second,
        ' distinct path, e.g. tmpAB12.tmp becomes tmpAB12.tmp_datos.xls. The .xls ending lets
        ' Process.Start open the file with the associated program.
        Dim path_temp As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        gvPrincipal.ExportToXls(path_temp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(path_temp)
    End Sub

    Public Sub auditoria()

        If gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then

            Dim fv As New Ver_Auditoria

            fv.Id_Registro = gvPrincipal.GetFocusedRowCellValue("idauditoria")
            fv.ShowDialog()

        End If

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub

    Public Sub actualizar()
        ' Disabling the triggers prevents a second RunWorkerAsync while the worker is busy, which
        ' BackgroundWorker rejects with an exception. The export and exit buttons stay enabled.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        hiloDatos.RunWorkerAsync()
    End Sub

    Public Sub actualizar_inicio()
        Try
            ' This runs on the worker thread, so it must not touch any control.
            TB = TelviZo.BusinessLogic.Documento_BL.Listar_Todos("")
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub

    Public Sub actualizar_fin()
        btnNuevo.Enabled = True
        btnEditar.Enabled = True
        btnAnular.Enabled = True
        btnEliminar.Enabled = True
        btnAuditoria.Enabled = True
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' An unset msg_error is Nothing, which VB string comparison treats as equal to "", so a
        ' first successful load still binds. The alert's caption text is fixed, and the real error
        ' text goes in its detail argument.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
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

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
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

    Private Sub gcPrincipal_DoubleClick(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        ' The grid itself stays enabled during a load, so double-click checks IsBusy instead of
        ' relying on disabled buttons.
        If Not hiloDatos.IsBusy Then
            editar()
        End If
    End Sub
End Class
