' Handles the agreement (convenios) and combo tabs of the promotion editor, and the checkboxes
' that switch tabs, groups and grid columns on and off. Agreement and combo rows live in the
' form's TBConvenios and TBCombo tables. The add buttons append a row numbered after the highest
' SECUENCIA and then focus the first grid row whose key cell is empty. The delete buttons remove
' every row flagged ACTIVO. The four product boxes check a typed code through
' Producto_BL.ObtenerLight when focus leaves them, and write it into the matching CODIGO_PRODUCTOn
' column of the focused combo row.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' While a Descuento cell is being edited, finds the TBLineas rows that match the focused row's
    ''' idlinea and IDCATEGORIA and puts that line's DESCUENTO into the cell. Each match overwrites
    ''' the one before, so with several matches the last one wins. With no match the typed value
    ''' stays.
    ''' </summary>
    Private Sub gvListaProductos_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvListaProductos.CellValueChanging
        If e.Column.FieldName = "Descuento" Then
            Dim drSelectLineas As DataRow
            ' Both keys are compared as quoted text, for example idlinea='5' and idcategoria='2'.
            Dim drLineas As DataRow() = TBLineas.Select("idlinea='" & gvListaProductos.GetFocusedRowCellValue("idlinea") & "' and idcategoria='" & gvListaProductos.GetFocusedRowCellValue("IDCATEGORIA") & "'")
            For i = 0 To drLineas.Length - 1
                drSelectLineas = drLineas(i)
                gvListaProductos.SetFocusedRowCellValue("Descuento", drSelectLineas("DESCUENTO"))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds an empty agreement row and opens the editor on the first row whose RUC is still blank,
    ''' so the user can type it at once.
    ''' </summary>
    Private Sub btnConvenioAgregar_Click(sender As Object, e As EventArgs) Handles btnConvenioAgregar.Click

        ' Sorting in descending order and taking the first row gives the highest sequence. An
        ' empty table gives Nothing, so numbering starts at 1. With existing sequences 1, 2 and 5,
        ' the new row gets 6.
        Dim dr = (From x In TBConvenios
                Order By x!SECUENCIA Descending).FirstOrDefault

        Dim SecuenciaId As Integer = 0
        If Not IsNothing(dr) Then
            SecuenciaId = dr!SECUENCIA
        End If

        SecuenciaId = SecuenciaId + 1

        ' Values are placed by column position: the form's Id, the new sequence, four empty fields
        ' and a final False. They must follow the column order of TBConvenios.
        TBConvenios.Rows.Add(Id, SecuenciaId, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, False)

        Dim rowNumber As Integer

        ' Rows are scanned in grid order. The first blank RUC is usually the new row, but an older
        ' row left blank would get the focus instead.
        For i As Integer = 0 To gvConvenios.DataRowCount - 1
            rowNumber = i

            Dim existe = gvConvenios.GetRow(rowNumber)("RUC")
            If IsDBNull(existe) Then
                gvConvenios.FocusedRowHandle = rowNumber
                ' Index 1 is the second visible column. Hiding or reordering columns changes which
                ' field gets the editor.
                gvConvenios.FocusedColumn = gvConvenios.VisibleColumns(1)
                gvConvenios.ShowEditor()
                Exit For
            End If
        Next
        ' Resets the select-all caption, because the new row starts unmarked.
        btnConvenioSeleccionar.Text = "Marcar Todo"
    End Sub

    Private Sub btnConveniosEliminar_Click(sender As Object, e As EventArgs) Handles btnConveniosEliminar.Click
        ' Deletes marked rows one at a time. AcceptChanges after each Delete detaches the row, so
        ' the next query no longer finds it. Querying again each time avoids changing the table
        ' while it is being enumerated. AcceptChanges also commits every other pending edit in the
        ' table.
        Dim dr = TBConvenios.AsEnumerable.FirstOrDefault(Function(x) x!ACTIVO = True)
        Do While Not IsNothing(dr)
            dr.Delete()
            TBConvenios.AcceptChanges()
            dr = TBConvenios.AsEnumerable.FirstOrDefault(Function(x) x!ACTIVO = True)
        Loop
    End Sub

    ''' <summary>
    ''' The purchase-type radio buttons work only while the product-type flag is on. Turning the
    ''' flag on selects Blanca by default. Turning it off clears and disables both buttons.
    ''' </summary>
    Private Sub chkFlagTipoProducto_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagTipoProducto.CheckedChanged
        If chkFlagTipoProducto.Checked Then
            rbBlancaTipoCompra.Checked = True
            rbBlancaTipoCompra.Enabled = True
            rbNegraTipoCompra.Enabled = True
        Else
            rbBlancaTipoCompra.Checked = False
            rbBlancaTipoCompra.Enabled = False
            rbNegraTipoCompra.Enabled = False
            rbNegraTipoCompra.Checked = False
        End If
    End Sub

    Private Sub chkFlagDNI_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagDNI.CheckedChanged
        ' These rules apply only when the promotion type's display text contains "Descuento
        ' Global"; for other types nothing changes. Checking DNI clears and disables the agreement
        ' flag, enables the DNI tab and disables the payment-method group. Unchecking it enables
        ' the agreement flag again but leaves both tabs disabled.
        If chkFlagDNI.Checked And InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Global") > 0 Then
            chkFlagConvenios.Enabled = False
            chkFlagConvenios.Checked = False
            pageDNI.PageEnabled = True
            pageConvenios.PageEnabled = False
            gcFormaPago.Enabled = False
        ElseIf Not chkFlagDNI.Checked And InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Global") > 0 Then
            chkFlagConvenios.Enabled = True
            chkFlagConvenios.Checked = False
            pageDNI.PageEnabled = False
            pageConvenios.PageEnabled = False
            gcFormaPago.Enabled = False
        End If
    End Sub


    Private Sub chkFlagConvenios_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagConvenios.CheckedChanged
        ' Checking agreements clears and disables both voucher flags and DNI, then enables the
        ' agreements tab and the payment-method group. DNI is already unchecked at this point,
        ' because checking DNI disables this box, so setting DNI to False raises no DNI event.
        If chkFlagConvenios.Checked And InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Global") > 0 Then
            chkFlagValeAutomatico.Enabled = False
            chkFlagValeAutomatico.Checked = False
            chkFlagValeGenerico.Enabled = False
            chkFlagValeGenerico.Checked = False
            chkFlagDNI.Enabled = False
            chkFlagDNI.Checked = False
            pageDNI.PageEnabled = False
            pageConvenios.PageEnabled = True
            gcFormaPago.Enabled = True
        ElseIf Not chkFlagConvenios.Checked And InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Global") > 0 Then
            chkFlagValeAutomatico.Enabled = True
            chkFlagValeAutomatico.Checked = False
            chkFlagValeGenerico.Enabled = True
            chkFlagValeGenerico.Checked = False
            chkFlagDNI.Enabled = True
            chkFlagDNI.Checked = False
            pageDNI.PageEnabled = False
            pageConvenios.PageEnabled = False
            gcFormaPago.Enabled = False
        End If
    End Sub

    Private Sub chkFlagListaPrecio_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagListaPrecio.CheckedChanged
        ' List price and offer price exclude each other. Checking one unchecks the other, and that
        ' handler does nothing on uncheck. List price makes columns 25 and 44 editable, and offer
        ' price makes 35 and 56 editable. Unchecking either flag leaves the column settings as
        ' they are.
        If chkFlagListaPrecio.Checked Then
            chkFlagPrecioOferta.Checked = False
            GridColumn25.OptionsColumn.AllowEdit = True
            GridColumn35.OptionsColumn.AllowEdit = False
            GridColumn44.OptionsColumn.AllowEdit = True
            GridColumn56.OptionsColumn.AllowEdit = False
        End If
    End Sub

    Private Sub chkFlagPrecioOferta_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagPrecioOferta.CheckedChanged
        If chkFlagPrecioOferta.Checked Then
            chkFlagListaPrecio.Checked = False
            GridColumn25.OptionsColumn.AllowEdit = False
            GridColumn35.OptionsColumn.AllowEdit = True
            GridColumn44.OptionsColumn.AllowEdit = False
            GridColumn56.OptionsColumn.AllowEdit = True
        End If
    End Sub




    ''' <summary>
    ''' Works like adding an agreement, but on TBCombo, and focuses the first row with an empty
    ''' CODIGO_PRODUCTO1.
    ''' </summary>
    Private Sub btnNuevoCombo_Click(sender As Object, e As EventArgs) Handles btnNuevoCombo.Click

        Dim dr = (From x In TBCombo
                Order By x!SECUENCIA Descending).FirstOrDefault

        Dim SecuenciaId As Integer = 0
        If Not IsNothing(dr) Then
            SecuenciaId = dr!SECUENCIA
        End If

        SecuenciaId = SecuenciaId + 1

        ' Values follow TBCombo's column order by position, as in the agreement table.
        TBCombo.Rows.Add(Id, SecuenciaId, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, False)

        Dim rowNumber As Integer

        For i As Integer = 0 To gvCombos.DataRowCount - 1
            rowNumber = i

            Dim existe = gvCombos.GetRow(rowNumber)("CODIGO_PRODUCTO1")
            If IsDBNull(existe) Then
                gvCombos.FocusedRowHandle = rowNumber
                gvCombos.FocusedColumn = gvCombos.VisibleColumns(1)
                gvCombos.ShowEditor()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Does nothing when the grid has no rows or the box holds DBNull. A lookup result with a
    ''' non-empty Codigo_Producto counts as found: it shows a confirmation and stores the code in
    ''' CODIGO_PRODUCTO1 of the focused row. Otherwise a warning is shown and the row is left
    ''' unchanged.
    ''' </summary>
    Private Sub txtProducto01_Leave(sender As Object, e As EventArgs) Handles txtProducto01.Leave
        If gvCombos.DataRowCount > 0 Then
            If Not IsDBNull(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue) Then
                BEProductos = Producto_BL.ObtenerLight(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)
                If BEProductos.Codigo_Producto <> "" Then
                    If Not IsNothing(gvCombos.GetFocusedDataRow()) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & BEProductos.Codigo_Producto & " - " & BEProductos.Producto & " Ingresado Correctamente", "OK", My.Resources.accept)
                        gvCombos.GetFocusedDataRow()("CODIGO_PRODUCTO1") = BEProductos.Codigo_Producto
                    End If
                Else
                    AlertControl1.Show(Me, "Advertencia", "El Codigo " & DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                End If
                ' Ends the active cell edit and commits the focused row, whether or not the lookup
                ' found the product.
                gvCombos.CloseEditor()
                gvCombos.UpdateCurrentRow()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the first product box, writing to CODIGO_PRODUCTO2.
    ''' </summary>
    Private Sub txtProducto02_Leave(sender As Object, e As EventArgs) Handles txtProducto02.Leave
        If gvCombos.DataRowCount > 0 Then
            If Not IsDBNull(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue) Then
                BEProductos = Producto_BL.ObtenerLight(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)
                If BEProductos.Codigo_Producto <> "" Then
                    If Not IsNothing(gvCombos.GetFocusedDataRow()) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & BEProductos.Codigo_Producto & " - " & BEProductos.Producto & " Ingresado Correctamente", "OK", My.Resources.accept)
                        gvCombos.GetFocusedDataRow()("CODIGO_PRODUCTO2") = BEProductos.Codigo_Producto
                    End If
                Else
                    AlertControl1.Show(Me, "Advertencia", "El Codigo " & DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                End If
                gvCombos.CloseEditor()
                gvCombos.UpdateCurrentRow()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same lookup as the first product box, writing to CODIGO_PRODUCTO3.
    ''' </summary>
    Private Sub txtProducto03_Leave(sender As Object, e As EventArgs) Handles txtProducto03.Leave
        If gvCombos.DataRowCount > 0 Then
            If Not IsDBNull(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue) Then
                BEProductos = Producto_BL.ObtenerLight(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)
                If BEProductos.Codigo_Producto <> "" Then
                    If Not IsNothing(gvCombos.GetFocusedDataRow()) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & BEProductos.Codigo_Producto & " - " & BEProductos.Producto & " Ingresado Correctamente", "OK", My.Resources.accept)
                        gvCombos.GetFocusedDataRow()("CODIGO_PRODUCTO3") = BEProductos.Codigo_Producto
                    End If
                Else
                    AlertControl1.Show(Me, "Advertencia", "El Codigo " & DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                End If
                gvCombos.CloseEditor()
                gvCombos.UpdateCurrentRow()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the first product box, writing to CODIGO_PRODUCTO4.
    ''' </summary>
    Private Sub txtProducto04_Leave(sender As Object, e As EventArgs) Handles txtProducto04.Leave
        If gvCombos.DataRowCount > 0 Then
            If Not IsDBNull(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue) Then
                BEProductos = Producto_BL.ObtenerLight(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)
                If BEProductos.Codigo_Producto <> "" Then
                    If Not IsNothing(gvCombos.GetFocusedDataRow()) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & BEProductos.Codigo_Producto & " - " & BEProductos.Producto & " Ingresado Correctamente", "OK", My.Resources.accept)
                        gvCombos.GetFocusedDataRow()("CODIGO_PRODUCTO4") = BEProductos.Codigo_Producto
                    End If
                Else
                    AlertControl1.Show(Me, "Advertencia", "El Codigo " & DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                End If
                gvCombos.CloseEditor()
                gvCombos.UpdateCurrentRow()
            End If
        End If
    End Sub


    ''' <summary>
    ''' The combos tab follows the flag only when the promotion type's display text contains
    ''' "Descuento Combos"; for other types the tab is not touched.
    ''' </summary>
    Private Sub chkFlagCombos_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagCombos.CheckedChanged
        If chkFlagCombos.Checked And InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Combos") > 0 Then
            pageCombos.PageEnabled = True
        ElseIf Not chkFlagCombos.Checked And InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Combos") > 0 Then
            pageCombos.PageEnabled = False
        End If
    End Sub

    Private Sub btnEliminarCombo_Click(sender As Object, e As EventArgs) Handles btnEliminarCombo.Click
        ' Deletes marked combo rows the same way as agreements, with AcceptChanges after each
        ' Delete so the next query skips the removed row.
        Dim dr = TBCombo.AsEnumerable.FirstOrDefault(Function(x) x!ACTIVO = True)
        Do While Not IsNothing(dr)
            dr.Delete()
            TBCombo.AcceptChanges()
            dr = TBCombo.AsEnumerable.FirstOrDefault(Function(x) x!ACTIVO = True)
        Loop
    End Sub

    Private Sub btnMarcarTodoComobo_Click(sender As Object, e As EventArgs) Handles btnMarcarTodoComobo.Click
        If btnMarcarTodoComobo.Text = "Desmarcar Todo" Then
            For Each drow As DataRow In TBCombo.Rows
                drow("ACTIVO") = False
            Next
            btnMarcarTodoComobo.Text = "Marcar Todo"
        Else
            For Each drow As DataRow In TBCombo.Rows
                drow("ACTIVO") = True
            Next
            btnMarcarTodoComobo.Text = "Desmarcar Todo"
        End If
    End Sub

    Private Sub btnExportarCombos_Click(sender As Object, e As EventArgs) Handles btnExportarCombos.Click
        ' GetTempFileName creates an empty temporary file and returns its path. Adding the suffix
        ' gives a different name, so the grid is exported to a new .xls file next to it.
        Dim filename As String = My.Computer.FileSystem.GetTempFileName() + "_MotorPromocionesProductosCombos.xls"
        gvCombos.ExportToXls(filename)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program the system links to the .xls extension.
        System.Diagnostics.Process.Start(filename)
    End Sub

End Class
