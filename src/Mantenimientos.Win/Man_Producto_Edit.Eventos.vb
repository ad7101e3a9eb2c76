' Event handlers that keep the product editor's in-memory tables for characteristics, gallery
' images and recipe inputs, plus a few field behaviours. Each add handler checks the finder
' controls, appends a row to its DataTable, rebinds the grid and clears the inputs. Each remove
' handler takes rows out of the same table. caracteristicas, galeria and recetaDetalle read these
' tables when the product entity is built. Choosing a group calls Cargar_Codigo, and the tie-in
' finder fills the price fields from its first result row.
Imports System.Drawing.Imaging
Imports System.IO
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Handlers of the characteristics, image, recipe and tie-in tabs.
Partial Public Class Man_Producto_Edit

    ''' <summary>
    ''' When the characteristic code falls back to 0, the item finder keeps whatever filter it had
    ''' last.
    ''' </summary>
    Private Sub cboCaracteristicas_Actualizado(ByVal Valor As String) Handles cboCaracteristicas.Actualizado
        ' Restricts the item finder to the items of the chosen characteristic.
        If Val(cboCaracteristicas.Codigo) <> 0 Then cboItemsCaracteristicas.Filtro = "a.idcaracteristica=" & Val(cboCaracteristicas.Codigo)
    End Sub

    ''' <summary>Adds the chosen item; a product holds one item per characteristic.</summary>
    Private Sub btnAgregarCaracteristica_Click(sender As Object, e As EventArgs) Handles btnAgregarCaracteristica.Click
        ' Val gives 0 for an empty or non-numeric code, so both finders must hold a numeric code
        ' to pass.
        If Val(cboItemsCaracteristicas.Codigo) = 0 OrElse Val(cboCaracteristicas.Codigo) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar un Item.", "", My.Resources.problema)
            Exit Sub
        End If
        ' Changing a characteristic's item means removing its existing row first.
        If TBCaracteristicas.Select("idcaracteristica=" & Val(cboCaracteristicas.Codigo)).Length > 0 Then
            AlertControl1.Show(Me, "Denegado", "Ya existe Caracteristica", "", My.Resources.problema)
            Exit Sub
        End If
        Dim dr As DataRow = TBCaracteristicas.NewRow
        ' A product without a code yet stores an empty code here. caracteristicas reads only
        ' idcaracteristica and iditem, so this column is not sent.
        dr("codigo_producto") = If(txtCodigo.EditValue, "")
        dr("idcaracteristica") = Val(cboCaracteristicas.Codigo)
        dr("caracteristica") = cboCaracteristicas.Descripcion
        dr("iditem") = Val(cboItemsCaracteristicas.Codigo)
        dr("item") = cboItemsCaracteristicas.Descripcion
        TBCaracteristicas.Rows.Add(dr)
        gcCaracteristicas.DataSource = TBCaracteristicas
        gvCaracteristicas.BestFitColumns()
        cboCaracteristicas.Limpiar()
        cboItemsCaracteristicas.Limpiar()
    End Sub

    Private Sub btnEliminaCaracteristica_Click(sender As Object, e As EventArgs) Handles btnEliminaCaracteristica.Click
        Dim fila As DataRow = gvCaracteristicas.GetFocusedDataRow
        If fila Is Nothing Then Exit Sub
        ' Rows.Remove drops the row from the table itself, so caracteristicas no longer includes
        ' it.
        TBCaracteristicas.Rows.Remove(fila)
        gvCaracteristicas.RefreshData()
    End Sub

    Private Sub peProducto_DoubleClick(sender As Object, e As EventArgs) Handles peProducto.DoubleClick
        peProducto.LoadImage()
    End Sub

    ''' <summary>Adds the picture shown in peProducto to the product's image gallery.</summary>
    Private Sub btnAgregarFoto_Click(sender As Object, e As EventArgs) Handles btnAgregarFoto.Click
        If peProducto.Image Is Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe cargar una imagen (doble clic en el recuadro).", "", My.Resources.problema)
            Exit Sub
        End If
        Using ms As New MemoryStream
            ' The picture is re-encoded as PNG whatever format it was loaded from. These bytes are
            ' what galeria copies into listaImagenes.
            peProducto.Image.Save(ms, ImageFormat.Png)
            Dim fila As DataRow = TBImagenes.NewRow
            fila("codigo_producto") = If(txtCodigo.EditValue, "")
            fila("imagen") = ms.ToArray()
            TBImagenes.Rows.Add(fila)
        End Using
        gcImagenes.DataSource = TBImagenes
        ' Clearing the editor makes the next click refused until a new picture is loaded, so one
        ' picture is not added twice by accident.
        peProducto.EditValue = Nothing
    End Sub

    ''' <summary>Adds the chosen input and quantity to the recipe.</summary>
    Private Sub btnAgregarReceta_Click(sender As Object, e As EventArgs) Handles btnAgregarReceta.Click
        If cboCodigo.Codigo = Nothing OrElse Val(txtCantidad.EditValue) = 0 Then
            AlertControl1.Show(Me, "Denegado", "Debe elegir el insumo e ingresar la cantidad.", "", My.Resources.problema)
            Exit Sub
        End If
        Dim fila As DataRow = TBReceta.NewRow
        fila("codigo_producto") = cboCodigo.Codigo
        fila("producto") = cboCodigo.Descripcion
        fila("cantidad") = Val(txtCantidad.EditValue)
        ' The unit comes from the first row of the finder's table, so the finder must have
        ' resolved the chosen input to at least one row.
        fila("codigo_unimed") = cboCodigo.Tabla.Rows(0)("codigo_unimed")
        TBReceta.Rows.Add(fila)
        TBReceta.AcceptChanges()
        gcReceta.DataSource = TBReceta
        gvReceta.BestFitColumns()
        cboCodigo.Limpiar()
        txtCantidad.EditValue = 0
    End Sub

    Private Sub btnEliminarReceta_Click(sender As Object, e As EventArgs) Handles btnEliminarReceta.Click
        If gvReceta.GetFocusedRowCellValue("codigo_producto") = Nothing Then Exit Sub
        ' Every row with the focused input's code is removed, so an input added twice disappears
        ' in one click. Quotes are doubled for the Select filter, so O'X is matched as 'O''X'.
        For Each r As DataRow In TBReceta.Select("codigo_producto='" & CStr(gvReceta.GetFocusedRowCellValue("codigo_producto")).Replace("'", "''") & "'")
            TBReceta.Rows.Remove(r)
        Next
        TBReceta.AcceptChanges()
        gvReceta.RefreshData()
    End Sub

    ''' <summary>The group is part of the generated code (AUTO_REPUESTO), so a new group regenerates it.</summary>
    Private Sub cboGrupo_EditValueChanged(sender As Object, e As EventArgs) Handles cboGrupo.EditValueChanged
        ' Clearing the group leaves the current code unchanged.
        If cboGrupo.EditValue <> Nothing Then Cargar_Codigo()
    End Sub

    ''' <summary>Shows the public price and discount of the tie-in product, as Inicio does for a stored one.</summary>
    Private Sub cboProductoAmarre_Actualizado(ByVal Valor As String) Handles cboProductoAmarre.Actualizado
        Dim t As DataTable = cboProductoAmarre.Tabla
        ' With no rows or no Precio column, both fields reset to 0. A missing Dscto column alone
        ' gives a discount of 0.
        If t IsNot Nothing AndAlso t.Rows.Count > 0 AndAlso t.Columns.Contains("Precio") Then
            txtPVPAmarre.EditValue = t.Rows(0)("Precio")
            txtDsctoAmarre.EditValue = If(t.Columns.Contains("Dscto"), t.Rows(0)("Dscto"), 0)
        Else
            txtPVPAmarre.EditValue = 0
            txtDsctoAmarre.EditValue = 0
        End If
    End Sub

    ''' <summary>A new product's description follows its name.</summary>
    Private Sub txtNombreProducto_EditValueChanged(sender As Object, e As EventArgs) Handles txtNombreProducto.EditValueChanged
        If String.IsNullOrEmpty(_Id_Registro) Then txtProducto.EditValue = txtNombreProducto.EditValue
    End Sub

    ''' <summary>The parent code takes letters and digits only.</summary>
    Private Sub txtPadre_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPadre.KeyPress
        ' Backspace and other control keys are let through, so the field can still be edited.
        If Not (Char.IsLetterOrDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar)) Then e.Handled = True
    End Sub

End Class
