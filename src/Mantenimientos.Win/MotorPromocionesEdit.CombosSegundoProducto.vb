' Handles the combo and second-product parts of the promotion editor form: importing combo rows
' into TBCombo, keeping the product list TBProductos22, and toggling the option checkboxes that
' depend on how the second product set is chosen. Both importers open MotorPromocionesImportar as
' a modal dialog and read its Tabla only when its Tag comes back as 1. Combo handling branches on
' the display text of cbTipoPromocion, so the promotion type decides how many product code columns
' count: two, three or four. The ACTIVO column of TBProductos22 is the row selection that the
' mark-all toggle and the delete button share.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid


Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.ComunBE
Imports TelviZo.BusinessLogic
Imports Utilitarios.Win
Imports TelviZo.BusinessLogic.SPM
Imports TelviZo.BusinessEntities.SPM
Imports System.Drawing.Printing

Partial Public Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Imported rows whose product codes already exist in TBCombo are flagged OK and skipped. The
    ''' rest are checked against Producto_BL and appended with consecutive SECUENCIA values. InStr
    ''' returns a position above 0 only when the label occurs in the promotion text. If none of the
    ''' three combo labels occurs, every row stays NO and neither loop adds anything.
    ''' </summary>
    Private Sub btnImportarCombos_Click(sender As Object, e As EventArgs) Handles btnImportarCombos.Click
        Dim formImportar As New MotorPromocionesImportar
        formImportar.Entity = "Producto Combos"
        formImportar.ShowDialog()
        If formImportar.Tag = 1 Then
            Dim temp As DataTable = formImportar.Tabla
            ' CONDICION exists only in the imported copy and marks which rows still need
            ' inserting.
            temp.Columns.Add("CONDICION")
            For Each tr As DataRow In temp.Rows
                tr("CONDICION") = "NO"
                If InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Combos 2") > 0 Then
                    ' The match uses only as many product columns as the promotion type counts.
                    ' For example, for a two-product combo, codes A and B match an existing A/B
                    ' row whatever its third and fourth columns hold.
                    Dim consulta = TBCombo.Select("CODIGO_PRODUCTO1='" & tr("CODIGO_PRODUCTO1") & "' and CODIGO_PRODUCTO2='" & tr("CODIGO_PRODUCTO2") & "'")
                    If (consulta.Length > 0) Then
                        ' With several matches the price of the last one wins. The price and the
                        ' blanked trailing codes are written into the imported copy only, so
                        ' TBCombo is left unchanged for matched rows.
                        For j As Integer = 0 To consulta.Length - 1
                            Dim z As DataRow = consulta(j)
                            tr("CONDICION") = "OK"
                            tr("PRECIO_OFERTA") = z("PRECIO_OFERTA")
                            tr("CODIGO_PRODUCTO3") = ""
                            tr("CODIGO_PRODUCTO4") = ""
                        Next
                    End If
                ElseIf InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Combos 3") > 0 Then
                    Dim consulta = TBCombo.Select("CODIGO_PRODUCTO1='" & tr("CODIGO_PRODUCTO1") & "' and CODIGO_PRODUCTO2='" & tr("CODIGO_PRODUCTO2") & "' and CODIGO_PRODUCTO3='" & tr("CODIGO_PRODUCTO3") & "'")
                    If (consulta.Length > 0) Then
                        For j As Integer = 0 To consulta.Length - 1
                            Dim z As DataRow = consulta(j)
                            tr("CONDICION") = "OK"
                            tr("PRECIO_OFERTA") = z("PRECIO_OFERTA")
                            tr("CODIGO_PRODUCTO4") = ""
                        Next
                    End If
                ElseIf InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Combos 4") > 0 Then
                    Dim consulta = TBCombo.Select("CODIGO_PRODUCTO1='" & tr("CODIGO_PRODUCTO1") & "' and CODIGO_PRODUCTO2='" & tr("CODIGO_PRODUCTO2") & "' and CODIGO_PRODUCTO3='" & tr("CODIGO_PRODUCTO3") & "' and CODIGO_PRODUCTO4='" & tr("CODIGO_PRODUCTO4") & "'")
                    If (consulta.Length > 0) Then
                        For j As Integer = 0 To consulta.Length - 1
                            Dim z As DataRow = consulta(j)
                            tr("CONDICION") = "OK"
                            tr("PRECIO_OFERTA") = z("PRECIO_OFERTA")
                        Next
                    End If
                End If
            Next
            ' Rows still flagged NO had no matching combo during the first pass.
            Dim tempNoOk As DataRow() = temp.Select("CONDICION='NO'")
            For Each tr As DataRow In tempNoOk
                ' The next SECUENCIA is the current maximum plus one. It is recomputed for each
                ' row, so rows added earlier in this loop count: with sequences 1, 2 and 5 the
                ' first new row gets 6 and the next gets 7, and an empty table starts at 1.
                Dim IdN As DataRow = TBCombo.AsEnumerable.OrderByDescending(Function(c) c("SECUENCIA")).FirstOrDefault
                Dim newId As Integer = 0
                If Not IsNothing(IdN) Then
                    newId = IdN("SECUENCIA")
                End If
                newId = newId + 1
                Dim fila As DataRow
                If InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Combos 2") > 0 Then
                    ' TBCombo is checked again because rows appended earlier in this loop are now
                    ' in it, so an import file that lists the same pair twice adds it only once.
                    If TBCombo.Select("CODIGO_PRODUCTO1='" & tr("CODIGO_PRODUCTO1") & "' and CODIGO_PRODUCTO2='" & tr("CODIGO_PRODUCTO2") & "'").Length > 0 Then Continue For
                    ' Each code must resolve to a product. The first unknown code shows a warning
                    ' and Exit For stops the whole insert loop, leaving rows already appended in
                    ' place.
                    Dim PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO1"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO1") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO2"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO2") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    ' Unused product columns get empty strings, followed by 0, the offer price and
                    ' True. Rows.Add fills columns by position, so this order must follow
                    ' TBCombo's column order.
                    fila = TBCombo.Rows.Add(Id, newId, tr("CODIGO_PRODUCTO1"), tr("CODIGO_PRODUCTO2"), "", "", 0, tr("PRECIO_OFERTA"), True)
                ElseIf InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Combos 3") > 0 Then
                    ' Same duplicate check and product validation as the two-product branch, with
                    ' the third code included.
                    If TBCombo.Select("CODIGO_PRODUCTO1='" & tr("CODIGO_PRODUCTO1") & "' and CODIGO_PRODUCTO2='" & tr("CODIGO_PRODUCTO2") & "' and CODIGO_PRODUCTO3='" & tr("CODIGO_PRODUCTO3") & "'").Length > 0 Then Continue For
                    Dim PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO1"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO1") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO2"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO2") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO3"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO3") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    fila = TBCombo.Rows.Add(Id, newId, tr("CODIGO_PRODUCTO1"), tr("CODIGO_PRODUCTO2"), tr("CODIGO_PRODUCTO3"), "", 0, tr("PRECIO_OFERTA"), True)
                ElseIf InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Combos 4") > 0 Then
                    ' In the four-product variant all four codes take part in both the duplicate
                    ' check and the product validation.
                    If TBCombo.Select("CODIGO_PRODUCTO1='" & tr("CODIGO_PRODUCTO1") & "' and CODIGO_PRODUCTO2='" & tr("CODIGO_PRODUCTO2") & "' and CODIGO_PRODUCTO3='" & tr("CODIGO_PRODUCTO3") & "' and CODIGO_PRODUCTO4='" & tr("CODIGO_PRODUCTO4") & "'").Length > 0 Then Continue For
                    Dim PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO1"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO1") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO2"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO2") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO3"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO3") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    PRODUCTO = Producto_BL.ObtenerLight(tr("CODIGO_PRODUCTO4"))
                    If IsNothing(PRODUCTO.Producto) Then
                        AlertControl1.Show(Me, "Advertencia", "El Codigo " & tr("CODIGO_PRODUCTO4") & " Ingresado no es Correcto, Volver a ingresar correctamente ", "VOLVER A INGRESAR", My.Resources.warning)
                        Exit For
                    End If
                    fila = TBCombo.Rows.Add(Id, newId, tr("CODIGO_PRODUCTO1"), tr("CODIGO_PRODUCTO2"), tr("CODIGO_PRODUCTO3"), tr("CODIGO_PRODUCTO4"), 0, tr("PRECIO_OFERTA"), True)
                End If
            Next
            ' Runs even after an Exit For, so rows added before an invalid code are committed. It
            ' also commits any other pending edits in TBCombo.
            TBCombo.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Categories mode and product-list mode exclude each other. In categories mode only the
    ''' list-price and offer-price flags are offered, and the free-product flag stays hidden.
    ''' </summary>
    Private Sub chkFlagCategorias2_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagCategorias2.CheckedChanged
        If chkFlagCategorias2.Checked Then
            ' The other box must be unchecked first. If it was checked, its handler runs now and
            ' hides and clears the shared flags, and the lines below then show them again; doing
            ' this last would leave the flags hidden.
            chkListaProductos2.Checked = False
            chkFlagListaPrecio.Visible = True
            chkFlagPrecioOferta.Visible = True

            chkFlagListaPrecio.Enabled = True
            chkFlagPrecioOferta.Enabled = True

            ' Switching modes clears all three flags so no choice carries over from the other
            ' mode.
            chkFlagListaPrecio.Checked = False
            chkFlagPrecioOferta.Checked = False
            chkFlagProductoGratis.Checked = False

            chkFlagProductoGratis.Visible = False
            chkFlagProductoGratis.Enabled = False
        Else
            ' Leaving categories mode without picking the product list hides, disables and clears
            ' all three flags.
            chkFlagListaPrecio.Visible = False
            chkFlagPrecioOferta.Visible = False

            chkFlagListaPrecio.Enabled = False
            chkFlagPrecioOferta.Enabled = False

            chkFlagListaPrecio.Checked = False
            chkFlagPrecioOferta.Checked = False
            chkFlagProductoGratis.Checked = False

            chkFlagProductoGratis.Visible = False
            chkFlagProductoGratis.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the categories handler, except that product-list mode also offers the free-product
    ''' flag.
    ''' </summary>
    Private Sub chkListaProductos2_CheckedChanged(sender As Object, e As EventArgs) Handles chkListaProductos2.CheckedChanged
        If chkListaProductos2.Checked Then
            ' Same ordering reason as in the categories handler: if the other mode's handler
            ' fires, it hides the flags before they are shown here.
            chkFlagCategorias2.Checked = False
            chkFlagListaPrecio.Visible = True
            chkFlagPrecioOferta.Visible = True

            chkFlagListaPrecio.Enabled = True
            chkFlagPrecioOferta.Enabled = True

            chkFlagListaPrecio.Checked = False
            chkFlagPrecioOferta.Checked = False
            chkFlagProductoGratis.Checked = False

            chkFlagProductoGratis.Visible = True
            chkFlagProductoGratis.Enabled = True
        Else
            chkFlagListaPrecio.Visible = False
            chkFlagPrecioOferta.Visible = False

            chkFlagListaPrecio.Enabled = False
            chkFlagPrecioOferta.Enabled = False

            chkFlagListaPrecio.Checked = False
            chkFlagPrecioOferta.Checked = False
            chkFlagProductoGratis.Checked = False

            chkFlagProductoGratis.Visible = False
            chkFlagProductoGratis.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ProductosInvetarios opens with stock checking turned off. When its Tag is "1", the rows in
    ''' Filas are appended unless their code is already in TBProductos22, so picking the same
    ''' product again does not duplicate it.
    ''' </summary>
    Private Sub btnProductoAgregar2_Click(sender As Object, e As EventArgs) Handles btnProductoAgregar2.Click
        Dim frm As New ProductosInvetarios
        frm.NoValidaStock = True
        frm.flag_padre = "S"
        frm.ShowDialog()
        If frm.Tag = "1" Then
            Dim productos As DataRow() = frm.Filas
            For p As Integer = 0 To productos.Count - 1
                Dim lb = productos(p)
                If Not TBProductos22.AsEnumerable.Where(Function(c) c("CODIGO_PRODUCTO") = lb("codigo_producto")).Any Then
                    ' Products picked here enter with False in the last column, while the importer
                    ' below passes True.
                    TBProductos22.Rows.Add(Id, lb("codigo_producto"), lb("producto"), False)
                End If
            Next
        End If
        ' The caption is reset whatever the dialog result, so the next click of the toggle marks
        ' every row.
        btnProductoSeleccionar2.Text = "Marcar Todo"
    End Sub

    ''' <summary>
    ''' Deletes every row whose ACTIVO is True, one at a time, and does nothing when no row is
    ''' marked.
    ''' </summary>
    Private Sub btnProductoEliminar2_Click(sender As Object, e As EventArgs) Handles btnProductoEliminar2.Click
        Dim F As DataRow = TBProductos22.AsEnumerable.FirstOrDefault(Function(c) c("ACTIVO") = True)
        Do Until IsNothing(F)
            F.Delete()
            ' AcceptChanges after each Delete removes the row from the table. Without it the next
            ' search would reach a row in Deleted state, and reading a field of a deleted row
            ' throws in ADO.NET.
            TBProductos22.AcceptChanges()
            ' Searching again, instead of looping over the rows, avoids changing the collection
            ' while it is being enumerated. The loop ends when no marked row remains.
            F = TBProductos22.AsEnumerable.FirstOrDefault(Function(c) c("ACTIVO") = True)
        Loop

    End Sub

    Private Sub btnProductoSeleccionar2_Click(sender As Object, e As EventArgs) Handles btnProductoSeleccionar2.Click
        If btnProductoSeleccionar2.Text = "Desmarcar Todo" Then
            For Each p As DataRow In TBProductos22.Rows
                p("ACTIVO") = False
            Next
            btnProductoSeleccionar2.Text = "Marcar Todo"
        Else
            For Each p As DataRow In TBProductos22.Rows
                p("ACTIVO") = True
            Next
            btnProductoSeleccionar2.Text = "Desmarcar Todo"
        End If
    End Sub

    Private Sub btnProductoExportar2_Click(sender As Object, e As EventArgs) Handles btnProductoExportar2.Click
        ' GetTempFileName creates an empty temporary file and returns its path. Appending the
        ' promotion type and a suffix gives a new file name beside it, so the export does not
        ' write over that file.
        Dim tempfile As String = My.Computer.FileSystem.GetTempFileName + "_" + cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue) + "_MotorPromocionesProductos2.xlsx"
        Me.gvListaProductos2.ExportToXlsx(tempfile)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the workbook with the program the system associates with .xlsx files.
        Process.Start(tempfile)
    End Sub

    ''' <summary>
    ''' Imported codes are appended with no product name and True in the last column. Each row is
    ''' checked against the growing table, so codes already listed, or repeated in the file, are
    ''' added once.
    ''' </summary>
    Private Sub btnProductoImportar2_Click(sender As Object, e As EventArgs) Handles btnProductoImportar2.Click
        Dim f As New MotorPromocionesImportar
        f.Entity = "Producto"
        f.ShowDialog()
        If f.Tag = 1 Then
            For Each row As DataRow In f.Tabla.Rows
                If Not TBProductos22.AsEnumerable.Where(Function(c) c("CODIGO_PRODUCTO") = row("CODIGO_PRODUCTO")).Any Then
                    TBProductos22.Rows.Add(Id, row("CODIGO_PRODUCTO"), DBNull.Value, True)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Unchecking clears the generic voucher code before disabling the box, so turning the option
    ''' off drops any code already typed.
    ''' </summary>
    Private Sub chkFlagValeGenerico_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagValeGenerico.CheckedChanged
        If chkFlagValeGenerico.Checked = True Then
            txtCodigoValeGenerico.Enabled = True
        Else
            txtCodigoValeGenerico.EditValue = ""
            txtCodigoValeGenerico.Enabled = False
        End If
    End Sub
End Class
