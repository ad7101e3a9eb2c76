Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Handlers of the price tab and of the code editors.
Partial Public Class ProductoTerminadoEdit

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If Man_Producto_Edit.AgregarFilaPrecio(TBListaPrecios, cboListaPrecios, cboTipoPrecio, txtPrecio.EditValue, txtDescuento.EditValue) Then
            gcPrecios.DataSource = TBListaPrecios
            gvPrecios.BestFitColumns()
        Else
            AlertControl1.Show(Me, "Denegado", "Debe elegir la lista, el tipo de precio e ingresar el precio.", "", My.Resources.problema)
        End If
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Man_Producto_Edit.QuitarFilaPrecio(TBListaPrecios, gvPrecios.GetFocusedDataRow)
        gvPrecios.RefreshData()
    End Sub

    ''' <summary>
    ''' Picking an existing product takes its code as the parent and copies its family, brand and
    ''' supplier, so new colours and sizes are added under it (generico does nothing while it is set).
    ''' </summary>
    Private Sub cboProducto_Actualizado(ByVal Valor As String) Handles cboProducto.Actualizado
        If String.IsNullOrEmpty(cboProducto.Codigo) Then Exit Sub
        Dim p As Producto_BE = Producto_BL.Obtener(cboProducto.Codigo)
        If p Is Nothing OrElse String.IsNullOrEmpty(p.Codigo_Producto) Then Exit Sub
        cbCategoria.EditValue = p.Idcategoria
        cbLinea.EditValue = p.Idlinea
        cbSubLinea.EditValue = p.Idsublinea
        cbMarca.EditValue = p.Codigo_Marca
        cbUnidadMedida.EditValue = p.Codigo_UniMed
        If Val(p.Idpersona) > 0 Then cboProveedor.Codigo = p.Idpersona
        txtNombreProducto.EditValue = If(String.IsNullOrEmpty(p.nombre_producto), p.Producto, p.nombre_producto)
        txtProducto.EditValue = p.Producto
        txtPadre.EditValue = p.Codigo_Producto
        For Each fila As DataRow In Producto_BL.traerCaracteristiasPorProducto(p.Codigo_Producto).Select("identificador='TEMPORADAS'")
            cboTemporada.Codigo = fila("iditem")
        Next
    End Sub

    ''' <summary>With "Automatico" the parent code and its sequence are generated; without it they are typed.</summary>
    Private Sub ckbAutomatico_CheckedChanged(sender As Object, e As EventArgs) Handles ckbAutomatico.CheckedChanged
        txtPadre.Enabled = Not ckbAutomatico.Checked
        txtSecuencia.Enabled = Not ckbAutomatico.Checked
        If ckbAutomatico.Checked Then generico()
    End Sub

    ''' <summary>The description the child codes are named with follows the product name.</summary>
    Private Sub txtNombreProducto_EditValueChanged(sender As Object, e As EventArgs) Handles txtNombreProducto.EditValueChanged
        If String.IsNullOrEmpty(_Id_Registro) Then txtProducto.EditValue = txtNombreProducto.EditValue
    End Sub

    ''' <summary>Names go into the product codes' descriptions and text filters, so the quote is refused.</summary>
    Private Sub txtNombreProducto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNombreProducto.KeyPress
        If e.KeyChar = "'"c Then e.Handled = True
    End Sub

    ''' <summary>The parent code takes letters and digits only.</summary>
    Private Sub txtPadre_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPadre.KeyPress
        If Not (Char.IsLetterOrDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar)) Then e.Handled = True
    End Sub

End Class
