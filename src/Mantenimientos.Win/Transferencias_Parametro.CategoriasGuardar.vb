' Loading fills the category, line, brand and white-list tables and binds each one to its grid.
' Edits then keep these tables in step: category shares and on/off state flow down to that
' category's lines, and each row stores its week total. The lines grid is a filtered view of
' TBLineas that follows the focused category. Saving refuses any active row over 100, then passes
' all five tables, the order cycle included, to the business layer in one call.
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessLogic
' The replenishment parameters screen's work: weekly shares per category and line, brands, the white list of
' order dates and the order cycle, loaded and saved through ReposicionesParametros_BL.
Partial Public Class Transferencias_Parametro

    ''' <summary>
    ''' sePeriodoRol is set last, after the white list is loaded, because a change there runs
    ''' LLenarRolPeriodo, which reads TBListaBlanca to build the order cycle; any failure skips the
    ''' remaining steps.
    ''' </summary>
    Private Sub Transferencias_Parametro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            TBCategorias = ReposicionesParametros_BL.Listar_Categorias()
            TBLineas = ReposicionesParametros_BL.Listar_Lineas()
            TBListaMarca = ReposicionesParametros_BL.Listar_Marcas()
            TBListaBlanca = ReposicionesParametros_BL.Listar_Lista_Blanca()
            gcCategoria.DataSource = TBCategorias
            gcLinea.DataSource = TBLineas
            gcMarca.DataSource = TBListaMarca
            gcFecha.DataSource = TBListaBlanca
            FiltrarLineas()
            sePeriodo.EditValue = Now.Year
            deFecha.EditValue = Today
            sePeriodoRol.EditValue = Now.Year
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ' The lines grid shows the focused category's lines.
    Private Sub FiltrarLineas()
        ' Only the view is filtered, so TBLineas.Select elsewhere still sees every line; with no
        ' focused category the id becomes 0.
        TBLineas.DefaultView.RowFilter = "idcategoria = " & CInt(Val(CStr(gvCategoria.GetFocusedRowCellValue("idcategoria"))))
        gvLinea.RefreshData()
    End Sub

    Private Sub gvCategoria_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gvCategoria.FocusedRowChanged
        FiltrarLineas()
    End Sub

    ' As gvLinea_CellValueChanged: the total of the weekly shares, which may not pass 100.
    Private Sub gvCategoria_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvCategoria.CellValueChanged
        If Not e.Column.FieldName.StartsWith("PORC_") Then Exit Sub
        Dim fila As DataRow = gvCategoria.GetDataRow(e.RowHandle)
        Dim total As Double = 0
        For i = 0 To 4
            ' Empty cells convert to an empty string and count as 0; for example, 30, 30, 20, 20
            ' and 10 total 110.
            total += Val(fila("PORC_S" & i).ToString())
        Next
        fila("total") = total
        ' The total is stored before this check, so an over-100 row keeps it for btnGuardar to
        ' refuse; skipping UpdateCurrentRow also keeps RowUpdated from copying these shares to the
        ' lines.
        If total > 100 Then
            AlertControl1.Show(Me, "Denegado", "La suma de los porcentajes tiene que ser 100%", "Denegado", My.Resources.warning1)
            Exit Sub
        End If
        gvCategoria.UpdateCurrentRow()
    End Sub

    ' A category's shares, once its row is posted, pass to its lines.
    Private Sub gvCategoria_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles gvCategoria.RowUpdated
        Dim cat = TryCast(e.Row, DataRowView)
        If cat Is Nothing Then Exit Sub
        ' Every line of the category is overwritten, whatever its own shares, since Select ignores
        ' the lines view's filter.
        For Each linea In TBLineas.Select("idcategoria = " & CInt(cat("idcategoria")))
            For Each c In {"PORC_S0", "PORC_S1", "PORC_S2", "PORC_S3", "PORC_S4", "total"}
                linea(c) = cat(c)
            Next
        Next
    End Sub

    ' Switching a category on or off switches its lines with it.
    Private Sub chkCategoriaActivo_CheckedChanged(sender As Object, e As EventArgs) Handles chkCategoriaActivo.CheckedChanged
        Dim activo = CType(sender, DevExpress.XtraEditors.CheckEdit).Checked
        gvCategoria.SetFocusedRowCellValue("ok", activo)
        ' All the category's lines take the new state, including any switched separately with
        ' chkLineaActivo.
        For Each linea In TBLineas.Select("idcategoria = " & CInt(Val(CStr(gvCategoria.GetFocusedRowCellValue("idcategoria")))))
            linea("ok") = activo
        Next
    End Sub

    Private Sub chkLineaActivo_CheckedChanged(sender As Object, e As EventArgs) Handles chkLineaActivo.CheckedChanged
        gvLinea.SetFocusedRowCellValue("ok", CType(sender, DevExpress.XtraEditors.CheckEdit).Checked)
    End Sub

    ' White list: a date of the period, with its week (Sunday first, week 1 holds January 1).
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If deFecha.EditValue Is Nothing OrElse CDate(deFecha.EditValue).Year <> CInt(sePeriodo.Value) Then
            AlertControl1.Show(Me, "Denegado", "La fecha debe pertenecer al periodo", "", My.Resources.problema)
            Exit Sub
        End If
        Dim fecha = CDate(deFecha.EditValue).Date
        ' The date literal is written month/day/year, the way DataTable expressions read it; a
        ' date already listed is ignored with no message.
        If TBListaBlanca.Select("fecha = #" & fecha.ToString("MM/dd/yyyy") & "#").Length > 0 Then Exit Sub
        Dim fila = TBListaBlanca.NewRow()
        fila("periodo") = CInt(sePeriodo.Value)
        fila("fecha") = fecha
        ' For example, Sunday January 5, 2025 falls in week 2, because week 1 runs from Wednesday
        ' January 1 to Saturday January 4.
        fila("semana") = DatePart(DateInterval.WeekOfYear, fecha, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        fila("glosa") = CStr(txtGlosa.EditValue)
        TBListaBlanca.Rows.Add(fila)
        ' The order-cycle grid is repainted so that its RowCellStyle handler highlights the new
        ' date's day.
        gvRolPedido.RefreshData()
    End Sub

    Private Sub cmdEliminar_Click(sender As Object, e As EventArgs) Handles cmdEliminar.Click
        ' Negative handles, such as group rows or the new-item row, are skipped.
        If gvFecha.FocusedRowHandle >= 0 Then gvFecha.DeleteRow(gvFecha.FocusedRowHandle)
    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Try
            ' Pending editor values are posted first so the checks and the save both see them.
            gvCategoria.CloseEditor() : gvLinea.CloseEditor() : gvMarca.CloseEditor() : gvRolPedido.CloseEditor()
            ' Inactive rows may exceed 100, and totals under 100 pass.
            If TBCategorias.Select("ok = True AND total > 100").Length > 0 OrElse TBLineas.Select("ok = True AND total > 100").Length > 0 Then
                AlertControl1.Show(Me, "Denegado", "La suma de los porcentajes tiene que ser 100%", "Denegado", My.Resources.warning1)
                Exit Sub
            End If
            ' Nothing is shown when the call returns False.
            If ReposicionesParametros_BL.Grabar_Parametros(TBCategorias, TBLineas, TBListaMarca, TBListaBlanca, TBRolPedido) Then
                AlertControl1.Show(Me, "Grabar", "Se grabaron los parametros de reposicion", "Ok", My.Resources.ok)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
