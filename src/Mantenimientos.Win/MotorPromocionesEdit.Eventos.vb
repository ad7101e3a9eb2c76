' Handlers of the general tab and the groups tab, in the manner of this screen's other flags and of btnNuevoCombo.
Partial Public Class MotorPromocionesEdit

    ''' <summary>Only a "Descuento Diferencial" promotion lets each line and product carry its own discount, as inicio sets on load.</summary>
    Private Sub cbTipoPromocion_EditValueChanged(sender As Object, e As EventArgs) Handles cbTipoPromocion.EditValueChanged
        If isInicio Then Exit Sub
        Dim diferencial As Boolean = InStr(cbTipoPromocion.Properties.GetDisplayText(cbTipoPromocion.EditValue), "Descuento Diferencial") > 0
        GridColumn24.OptionsColumn.AllowEdit = diferencial
        GridColumn25.OptionsColumn.AllowEdit = diferencial
    End Sub

    ''' <summary>Free products carry no list price or offer price, so both flags go off and their price columns are locked.</summary>
    Private Sub chkFlagProductoGratis_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagProductoGratis.CheckedChanged
        If chkFlagProductoGratis.Checked Then
            chkFlagListaPrecio.Checked = False
            chkFlagPrecioOferta.Checked = False
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In {GridColumn25, GridColumn35, GridColumn44, GridColumn56}
                c.OptionsColumn.AllowEdit = False
            Next
        End If
        chkFlagListaPrecio.Enabled = (chkListaProductos2.Checked OrElse chkFlagCategorias2.Checked) AndAlso Not chkFlagProductoGratis.Checked
        chkFlagPrecioOferta.Enabled = (chkListaProductos2.Checked OrElse chkFlagCategorias2.Checked) AndAlso Not chkFlagProductoGratis.Checked
    End Sub

    ''' <summary>An automatic voucher and a generic voucher code exclude each other.</summary>
    Private Sub chkFlagValeAutomatico_CheckedChanged(sender As Object, e As EventArgs) Handles chkFlagValeAutomatico.CheckedChanged
        If chkFlagValeAutomatico.Checked Then chkFlagValeGenerico.Checked = False
    End Sub

    ''' <summary>Adds an empty group row with the next sequence (highest 3 gives 4) and opens it for editing.</summary>
    Private Sub btnNuevoGrupo_Click(sender As Object, e As EventArgs) Handles btnNuevoGrupo.Click
        Dim secuencia As Integer = 0
        For Each r As DataRow In TBGrupo.Rows
            If Not IsDBNull(r("SECUENCIA")) AndAlso CInt(r("SECUENCIA")) > secuencia Then secuencia = CInt(r("SECUENCIA"))
        Next
        TBGrupo.Rows.Add(Id, secuencia + 1, DBNull.Value, DBNull.Value, DBNull.Value, False)
        gvGrupo.FocusedRowHandle = gvGrupo.DataRowCount - 1
        gvGrupo.FocusedColumn = gvGrupo.VisibleColumns(1)
        gvGrupo.ShowEditor()
    End Sub

End Class
