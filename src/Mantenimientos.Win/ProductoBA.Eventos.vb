Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Handlers of this screen's editors, as its twin ProductoTerminadoEdit has them. This screen has no
' child-code grid, so the twin's handlers that only rebuild it (grid clicks, padre and description
' changes) have no job here.
Partial Public Class ProductoBA

    ''' <summary>Season, brand and purchase type make up the generic code, so each rebuilds it and its sequence.</summary>
    Private Sub RehacerGenerico()
        If EsInicio = "S" Then Exit Sub
        generico()
        If IsNothing(codigo_generico) Then Exit Sub
        If codigo_generico.Length = 7 AndAlso cboTemporada.Tabla IsNot Nothing AndAlso cboTemporada.Tabla.Rows.Count > 0 Then
            txtSecuencia.EditValue = Producto_BL.BuscarSecuenciaProductoPadre(txtPadre.EditValue, cboTemporada.Tabla.Rows(0)("abreviado").ToString.Length)
        ElseIf codigo_generico.Length = 8 Then
            txtSecuencia.EditValue = Producto_BL.BuscarSecuenciaProductoPadre(txtPadre.EditValue, 916)
        End If
        ' The sequence comes from table producto alone, so it moves past the codes the plan's other styles already hold (TBCodigos);
        ' the line's own code (CodigoPadre) is kept.
        Do While txtPadre.EditValue & txtSecuencia.EditValue <> CodigoPadre AndAlso TBCodigos.Select("codigo_padre='" & txtPadre.EditValue & txtSecuencia.EditValue & "'").Length > 0
            txtSecuencia.EditValue = (CInt(txtSecuencia.EditValue) + 1).ToString("00")
        Loop
    End Sub

    Private Sub cbMarca_EditValueChanged(sender As Object, e As EventArgs) Handles cbMarca.EditValueChanged
        RehacerGenerico()
    End Sub

    Private Sub cboTemporada_Actualizado(ByVal Valor As String) Handles cboTemporada.Actualizado
        RehacerGenerico()
    End Sub

    Private Sub cboTipoCompra_Actualizado(ByVal Valor As String) Handles cboTipoCompra.Actualizado
        RehacerGenerico()
    End Sub

    ''' <summary>Picking an existing product copies its family, brand, unit and supplier onto the plan line.</summary>
    Private Sub cboProducto_Actualizado(ByVal Valor As String) Handles cboProducto.Actualizado
        If EsInicio = "S" OrElse String.IsNullOrEmpty(cboProducto.Codigo) Then Exit Sub
        Dim p As Producto_BE = Producto_BL.Obtener(cboProducto.Codigo)
        If p Is Nothing OrElse String.IsNullOrEmpty(p.Codigo_Producto) Then Exit Sub
        cbCategoria.EditValue = p.Idcategoria
        cbLinea.EditValue = p.Idlinea
        cbSubLinea.EditValue = p.Idsublinea
        cbMarca.EditValue = p.Codigo_Marca
        cbUnidadMedida.EditValue = p.Codigo_UniMed
        txtProducto.EditValue = p.Producto
        If Val(p.Idpersona) > 0 Then cboProveedor.Codigo = p.Idpersona
    End Sub

    ''' <summary>A curve must have one amount per size of the run ("S-M-L" takes "1-2-1"), so a run of another length clears it.</summary>
    Private Sub cbTallas_EditValueChanged(sender As Object, e As EventArgs) Handles cbTallas.EditValueChanged
        If EsInicio = "S" OrElse String.IsNullOrEmpty(CStr(txtCurva.EditValue)) OrElse cbTallas.EditValue Is Nothing Then Exit Sub
        If CStr(txtCurva.EditValue).Split("-"c).Length <> cbTallas.EditValue.ToString.Split("-"c).Length Then
            txtCurva.EditValue = ""
        End If
    End Sub

    ''' <summary>The curve takes only digits and the "-" that separates the sizes.</summary>
    Private Sub txtCurva_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCurva.KeyPress
        If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "-"c OrElse Char.IsControl(e.KeyChar)) Then e.Handled = True
    End Sub

End Class
