' Lists the inventory movements that the business layer's movimientosNoValidos returns for a date
' range and a chosen set of movement ids, and can recalculate kardex details for the listed
' products. Loading runs on the hiloDatos worker: actualizar checks the selection and disables
' buttons, actualizar_inicio queries into TB off the UI thread, and actualizar_fin binds TB to the
' grid. Recalculation runs on BackgroundWorker1: recalcular copies grid rows into filasRecalcular,
' recalculaInicio processes them, and RecalculaFin reloads through actualizar. Both workers report
' failure through the shared msg_error field, which each completion handler shows and clears.
Imports Utilitarios

Public Class MovimientosNoValorizados
    ''' <summary>
    ''' Filled on the worker thread and bound to the grid only in actualizar_fin, after the worker
    ''' has finished.
    ''' </summary>
    Private TB As DataTable = New DataTable
    ''' <summary>
    ''' Error text passed from either worker to its completion handler; an empty value means
    ''' success, and it is cleared after being shown so the next run starts empty.
    ''' </summary>
    Private msg_error As String
    Private BL As New TelviZo.BusinessLogic.AuditoriaInventarios_BL
    Private filtro As String
    ''' <summary>
    ''' Each entry is {idalmacen, codigo_producto}, copied from the grid on the UI thread so the
    ''' recalculation worker never reads grid controls.
    ''' </summary>
    Private filasRecalcular As New List(Of Object())
    ''' <summary>
    ''' Only the year of this captured start date is used by recalculaInicio.
    ''' </summary>
    Private fechaRecalcular As Object

    Public Sub inicio()
        ' The default range runs from the first of the current month to today; on the 17th it
        ' covers the 1st through the 17th.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = New Date(Now.Year, Now.Month, Now.Day)
        ' The movement list depends on the selected movement type;
        ' rgTipoMovimiento_SelectedIndexChanged reloads it the same way.
        Me.cboMovimiento.Properties.DataSource = TelviZo.BusinessLogic.Almacen_Movimiento_BL.Lista_CB(Me.rgTipoMovimiento.EditValue)
    End Sub

    Sub nuevo()
        Dim xfrm As New Liquidaciones()
        xfrm.ShowDialog()
        ' The grid reloads only when the closed dialog's Tag is "1"; any other value leaves it
        ' unchanged.
        If xfrm.Tag = "1" Then
            actualizar()
        End If
        xfrm.Dispose()
    End Sub

    Sub exportar()
        Dim _nombre As String = My.Computer.FileSystem.GetTempFileName
        ' The suffix is appended to the full temp name, so the export goes to a new file next to
        ' the empty temp file that GetTempFileName created.
        _nombre = _nombre & "_datos.xls"
        gvPrincipal.ExportToXls(_nombre)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(_nombre)
    End Sub

    Sub auditoria()
        ' The audit view opens only when the focused row has an idauditoria value; otherwise the
        ' user is asked to select a row.
        If Me.gvPrincipal.GetFocusedRowCellValue("idauditoria") <> Nothing Then
            Util.Auditoria(Me.gvPrincipal.GetFocusedRowCellValue("idauditoria"))
        Else
            Me.AlertControl1.Show(Me, "Debe selecionar un registro.", "", My.Resources.problema)
        End If
    End Sub

    Sub salir()
        Me.Close()
    End Sub

    Sub actualizar()
        ' EditValue is the text of the checked movement ids, which actualizar_inicio puts inside
        ' an IN list; a value of "3, 7" yields the filter "c.idmovimiento in (3, 7)".
        If Me.cboMovimiento.EditValue = "" Then
            Me.AlertControl1.Show(Me, "Denegado", "Debe selecionar al menos un movimiento.", "", My.Resources.problema)
            Me.cboMovimiento.Focus()
            Exit Sub
        End If
        ' These buttons stay disabled until actualizar_fin, so they cannot start hiloDatos again
        ' while it is busy.
        Me.btnBuscar.Enabled = False
        Me.btnActualizar.Enabled = False
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        hiloDatos.RunWorkerAsync()
    End Sub

    Sub actualizar_inicio()
        Try
            filtro = "c.idmovimiento in (" & Me.cboMovimiento.EditValue & ")"
            ' If this throws, TB keeps its previous table and the message goes to msg_error for
            ' actualizar_fin to show.
            TB = BL.movimientosNoValidos(Me.deFechaInicio.EditValue, Me.deFechaFin.EditValue, filtro)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Sub actualizar_fin()
        Me.btnBuscar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        ' On failure the grid keeps its previous contents, because TB is bound only on the success
        ' path below.
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        Me.gcPrincipal.DataSource = TB
        Me.gvPrincipal.BestFitColumns()

        ' Runs after each bind so every current column's filter dropdown offers a checked list of
        ' values.
        For Each c As DevExpress.XtraGrid.Columns.GridColumn In Me.gvPrincipal.Columns
            c.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Next
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        nuevo()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        exportar()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualizar()
    End Sub

    Private Sub btnAuditoria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        auditoria()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles hiloDatos.DoWork
        actualizar_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles hiloDatos.RunWorkerCompleted
        actualizar_fin()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualizar()
    End Sub

    Private Sub Plantilla_bandeja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub

    Private Sub rgTipoMovimiento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgTipoMovimiento.SelectedIndexChanged
        Me.cboMovimiento.Properties.DataSource = TelviZo.BusinessLogic.Almacen_Movimiento_BL.Lista_CB(Me.rgTipoMovimiento.EditValue)
    End Sub

    Private Sub btnRecalcukar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecalcukar.ItemClick
        recalcular()
    End Sub
    Sub recalcular()
        ' A second RunWorkerAsync on a busy worker throws, so a click during a running
        ' recalculation or a running load is ignored.
        If Me.BackgroundWorker1.IsBusy OrElse Me.hiloDatos.IsBusy Then Exit Sub
        If Util.confirmacion("Pregunta", "¿Esta seguro de recalcular todos los códigos?") Then
            Me.btnBuscar.Enabled = False
            Me.btnActualizar.Enabled = False
            Me.btnExportar.Enabled = False
            Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            filasRecalcular.Clear()
            ' Each grid row contributes one warehouse and product pair, read here rather than on
            ' the worker thread.
            For i = 0 To Me.gvPrincipal.RowCount - 1
                filasRecalcular.Add(New Object() {Me.gvPrincipal.GetRowCellValue(i, "idalmacen"), Me.gvPrincipal.GetRowCellValue(i, "codigo_producto")})
            Next
            ' A range that starts partway through a year still recalculates that year, since only
            ' dfecha.Year reaches RecalculaDetalleKardex.
            fechaRecalcular = Me.deFechaInicio.EditValue
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Sub recalculaInicio()
        Dim dfecha As Date
        Try
            dfecha = fechaRecalcular
            For Each fila As Object() In filasRecalcular
                ' Rows whose warehouse id equals 0 are skipped.
                If fila(0) = 0 Then
                    Continue For
                End If
                ' Products are recalculated one at a time; an exception ends the loop, so later
                ' rows are left untouched and the message goes to msg_error.
                TelviZo.BusinessLogic.ConsultasStock_BL.RecalculaDetalleKardex(fila(0), fila(1), dfecha.Year)
            Next
        Catch ex As Exception
            msg_error = ex.Message
        End Try

    End Sub
    Sub RecalculaFin()
        Me.btnBuscar.Enabled = True
        Me.btnActualizar.Enabled = True
        Me.btnExportar.Enabled = True
        ' The progress bar is hidden only on error; on success actualizar shows it again and
        ' actualizar_fin later hides it.
        If msg_error <> "" Then
            Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If
        Me.AlertControl1.Show(Me, "Éxito", "Se recalcularon todos los productos.", "", My.Resources.ok)
        ' Reloads with the current filters so the grid reflects the recalculated kardex.
        actualizar()
    End Sub
    Private Sub BackgroundWorker1_DoWork1(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        recalculaInicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted1(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        RecalculaFin()
    End Sub

    Private Sub btnVerKardex_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerKardex.ItemClick
        Kardex_Producto()
    End Sub
    Sub Kardex_Producto()
        Dim f As New KardexProducto
        ' An empty product code on the focused row shows an error instead of opening the kardex.
        If gvPrincipal.GetFocusedRowCellValue("codigo_producto") <> "" Then
            ' The kardex opens as a sibling child window under this form's MDI parent.
            f.MdiParent = Me.MdiParent
            f.Codigo_Almacen = gvPrincipal.GetFocusedRowCellValue("idalmacen")
            f.Id_Registro = gvPrincipal.GetFocusedRowCellValue("codigo_producto")
            Dim fecha As Date = Me.deFechaFin.EditValue
            ' The kardex covers January 1 of the end date's year through the end date, so an end
            ' date in year Y gives "01/01/Y" onward.
            f.Fecha_Ini = "01/01/" & fecha.Year
            f.Fecha_Fin = fecha
            f.Costos = True
            If f.Visible Then
                f.Focus()
                f.Cargar_Datos()
            Else
                f.Show()
            End If
        Else
            Me.AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub
End Class
