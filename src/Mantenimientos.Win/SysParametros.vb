''' <summary>
''' Lists year/month records for the year in txtPeriodo in the gvPrincipal grid, and routes the
''' toolbar buttons to add, edit, annul, delete, export and audit actions on the focused row.
''' Loading runs off the UI thread. actualizar disables the toolbar and starts hiloDatos, whose
''' DoWork calls actualizar_inicio to fill TB or capture msg_error. The completion handler then
''' calls actualizar_fin on the form to re-enable controls and bind TB. Each action that changes
''' data reloads through actualizar, so the grid is refreshed only once that background fetch
''' completes.
''' </summary>
Public Class SysParametros
 
    Sub inicio()
        ' Defaults the period to the current year before the first load, because actualizar_inicio
        ' passes txtPeriodo.EditValue to traerTodos.
        txtPeriodo.EditValue = Now.Year
        actualizar()
    End Sub
    Sub nuevo()
        Dim v As New SysParametrosEdit
        v.ShowDialog()
        ' The dialog's Tag is "1" when it reports a saved change; any other Tag, including closing
        ' without saving, skips the reload.
        If v.Tag = "1" Then
            actualizar()
        End If
    End Sub
    Sub editar()
        ' Editing depends on the button being shown, so a double-click on the grid cannot open the
        ' dialog while btnEditar is hidden.
        If btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            ' Both key columns of the focused row must hold values, because the dialog is given
            ' the record by year and month.
            If gvPrincipal.GetFocusedRowCellValue("anio") <> Nothing And gvPrincipal.GetFocusedRowCellValue("mes") <> Nothing Then
                Dim v As New SysParametrosEdit
                v.Anio = gvPrincipal.GetFocusedRowCellValue("anio")
                v.mes = gvPrincipal.GetFocusedRowCellValue("mes")
                v.ShowDialog()
                If v.Tag = "1" Then
                    actualizar()
                End If
            End If
           
        End If
       
    End Sub
    Sub anular()

        ' Rows whose codigo_estadi is "02" are passed over with no message; the confirmation
        ' appears only for other values.
        If gvPrincipal.GetFocusedRowCellValue("codigo_estadi") <> "02" Then
            Dim p As New Mensaje_Confirmacion
            p.Titulo = "Pregunta"
            p.Mensaje = "¿Esta seguro de anular el documento " & gvPrincipal.GetFocusedRowCellValue("documento") & "?"
            p.ShowDialog()
            If p.Respuesta = True Then
                ' The Boolean result of BL.anula chooses between the success and denial alerts,
                ' and only a success reloads the grid.
                If BL.anula(gvPrincipal.GetFocusedRowCellValue("idpartida"), gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")) Then
                    AlertControl1.Show(Me, "Éxito", "Se anulo el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se anulo registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Sub eliminar()
        ' Only the year column is checked, yet both year and month go to BL.eliminar and into the
        ' prompt, so a row with 2024 and 3 asks about "2024/3".
        If gvPrincipal.GetFocusedRowCellValue("anio") <> Nothing Then
            Dim p As New Mensaje_Confirmacion
            p.Titulo = "Pregunta"
            p.Mensaje = "¿Esta seguro de eliminar el registro " & gvPrincipal.GetFocusedRowCellValue("anio") & "/" & gvPrincipal.GetFocusedRowCellValue("mes") & "?"
            p.ShowDialog()
            If p.Respuesta = True Then
                If BL.eliminar(gvPrincipal.GetFocusedRowCellValue("anio"), gvPrincipal.GetFocusedRowCellValue("mes")) Then
                    AlertControl1.Show(Me, "Éxito", "Se elimino el registro.", "", My.Resources.accept)
                    actualizar()
                Else
                    AlertControl1.Show(Me, "Denegado", "No se elimino el registro.", "", My.Resources.problema)
                End If
            End If
        End If
    End Sub
    Sub exportar()
        ' GetTempFileName creates an empty temporary file; appending "_datos.xls" gives a separate
        ' path for the export, which Process.Start then opens with the program associated with
        ' .xls.
        Dim temporal As String = My.Computer.FileSystem.GetTempFileName + "_datos.xls"
        gvPrincipal.ExportToXls(temporal)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(temporal)
    End Sub
    Sub auditoria()
        ' The auditoria column decides whether the viewer opens, but the viewer itself is keyed by
        ' IDAUDITORIA.
        If gvPrincipal.GetFocusedRowCellValue("auditoria") <> Nothing Then
            Dim p As New Ver_Auditoria
            p.Id_Registro = gvPrincipal.GetFocusedRowCellValue("IDAUDITORIA")
            p.ShowDialog()
        End If
    End Sub
    Sub salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' TB and msg_error are written on the worker thread in actualizar_inicio and read on the UI
    ''' thread in actualizar_fin; they carry the load result between the two.
    ''' </summary>
    Private TB As New DataTable
    Private msg_error As String
    Private BL As New TelviZo.BusinessLogic.SysParametros_BL
    Sub actualizar()
        ' Disabling the buttons during a load prevents a second RunWorkerAsync call while
        ' hiloDatos is busy, which BackgroundWorker rejects with an exception; export and exit
        ' stay available.
        btnNuevo.Enabled = False
        btnEditar.Enabled = False
        btnAnular.Enabled = False
        btnEliminar.Enabled = False
        btnAuditoria.Enabled = False
        btnBuscar.Enabled = False
        btnActualizar.Enabled = False
        lblProgreso.Visible = True
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
       
        hiloDatos.RunWorkerAsync() 'Iniciar su ejecucion
    End Sub

    Sub actualizar_inicio()
        Try
            ' The exception message is kept instead of rethrown so that actualizar_fin can report
            ' it on the UI thread.
            TB = BL.traerTodos(txtPeriodo.EditValue)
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
        btnBuscar.Enabled = True
        btnActualizar.Enabled = True
        lblProgreso.Visible = False
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' On error TB is not bound, so the grid keeps its previous rows; clearing msg_error stops
        ' a stale error from blocking the next load.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Return
        End If
        gcPrincipal.DataSource = TB
        ' Column widths are refitted after every rebind, since the row contents may have changed.
        gvPrincipal.BestFitColumns()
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

    ''' <summary>
    ''' actualizar_inicio runs on a background thread, and RunWorkerCompleted then runs
    ''' actualizar_fin on the form's thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub


    ''' <summary>
    ''' Searching reloads with whatever year is currently entered in txtPeriodo.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles Me.Load
        inicio()
    End Sub

    ''' <summary>
    ''' A double-click on the grid follows the same edit path as the toolbar button.
    ''' </summary>
    Private Sub gcPrincipal_Click(sender As Object, e As EventArgs) Handles gcPrincipal.DoubleClick
        editar()
    End Sub
End Class
