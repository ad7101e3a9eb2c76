' Ticking guides in gvPrincipal rebuilds the invoice detail table TBDet from the ticked rows of
' TB. Each line gets a price from the guide or the customer price list, plus the quantity still to
' invoice. Detail edits, the IGV check and the rebuild all end in actualizaLabels, which writes
' each line's descuento and importe back into TBDet and fills the total editors. TBPercepciones,
' base_percepcion and flag_agente_percepcion are shared by Percepciones, the cboEmpresas and
' customer handlers and actualizaLabels.
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Handlers of this screen's editors and grids, as FacturarPedidos and FacturarGuiasMasiva have them.
Partial Public Class FacturarGuias

    ''' <summary>Ticking guides in "ok" rebuilds the detail from their lines still to invoice, at the guide's sale price (an order's guide carries the order's),
    ''' or priced by the customer's list when the guide has none.</summary>
    Private Sub gvPrincipal_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvPrincipal.CellValueChanged
        Try
            Dim facturado As New DataTable
            ' TBDet is replaced on every tick or untick, so quantities or prices already edited in
            ' the detail grid are lost.
            TBDet = New DataTable
            TB.AcceptChanges()
            For Each guia As DataRow In TB.Select("ok=True")
                ' Merge appends each guide's lines, and facturado gathers the lines already
                ' invoiced so they can be matched by idkardex and secuencia below.
                TBDet.Merge(Kardex_BL.Listar_Todos_Detalles(guia("idkardex"), guia("idalmacen")))
                facturado.Merge(Kardex_BL.ItemsFacturadosPorIDKardex(guia("idkardex")))
            Next
            ' With no ticked guide, TBDet has no columns yet, so all of these are added and the
            ' row loop does nothing, leaving an empty detail.
            For Each col As String In {"atender_ahora", "precio_publico", "porcentaje_descuento", "descuento", "importe", "cantidad_atendida"}
                If Not TBDet.Columns.Contains(col) Then TBDet.Columns.Add(col, GetType(Decimal))
            Next
            For Each col As String In {"flag_inafecto", "flag_titulo", "obs", "codigo_sunat", "codigo_unimed", "producto", "codigo_producto"}
                If Not TBDet.Columns.Contains(col) Then TBDet.Columns.Add(col, GetType(String))
            Next
            For Each fila As DataRow In TBDet.Rows
                Dim precio As Object = fila("precio_venta")
                Dim dscto As Object = 0
                ' Val of an empty or null price gives 0, so only such lines fall back to the price
                ' list. If several list rows match the product, the last one's price and discount
                ' win.
                If Val(precio.ToString) = 0 AndAlso Not IsNothing(TBListaPrecios) AndAlso TBListaPrecios.Columns.Contains("codigo_producto") Then
                    For Each item As DataRow In TBListaPrecios.Select("codigo_producto='" & CStr(fila("codigo_producto")).Replace("'", "''") & "'")
                        precio = item("precio")
                        If TBListaPrecios.Columns.Contains("porc_descuento") Then dscto = item("porc_descuento")
                    Next
                End If
                fila("precio_publico") = If(IsDBNull(precio), 0D, CDec(precio))
                fila("porcentaje_descuento") = If(IsDBNull(dscto), 0D, CDec(dscto))
                ' Only the first matching invoiced row is used. With none, nothing counts as
                ' attended and the whole guide quantity is offered.
                Dim ya As DataRow() = facturado.Select("idkardex=" & fila("idkardex") & " AND secuencia=" & fila("secuencia"))
                fila("cantidad_atendida") = If(ya.Length > 0, CDec(ya(0)("cantidad_facturada")), 0D)
                ' Saldo a atender: ordered 10 with 4 already invoiced leaves 6.
                fila("atender_ahora") = CDec(fila("cantidad")) - CDec(fila("cantidad_atendida"))
                ' Every rebuilt line starts as taxable, not a title, with no note and unit code
                ' "NIU".
                fila("flag_inafecto") = "N"
                fila("flag_titulo") = "N"
                fila("obs") = ""
                fila("codigo_sunat") = "NIU"
            Next
            TBDet.AcceptChanges()
            gcDetalle.DataSource = TBDet
            actualizaLabels()
        Catch ex As Exception
            ' Any failure during the rebuild ends here, with the exception text shown in the
            ' alert.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>The quantity to invoice may not exceed what is left on the guide; the totals are recalculated.</summary>
    Private Sub gvDetalle_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvDetalle.CellValueChanged
        Dim pedida As Decimal = Val(gvDetalle.GetFocusedRowCellValue("atender_ahora"))
        Dim atendida As Decimal = Val(gvDetalle.GetFocusedRowCellValue("cantidad_atendida"))
        Dim cantidad As Decimal = Val(gvDetalle.GetFocusedRowCellValue("cantidad"))
        ' For example, guide quantity 10 with 4 already attended: entering 7 gives 11 > 10, so the
        ' focused cell is reset to 0 and the alert is shown.
        If cantidad < pedida + atendida Then
            gvDetalle.SetFocusedValue(0)
            AlertControl1.Show(Me, "Denegado", "No puedo ingresar una cantidad mayor a la Guia.", "", My.Resources.problema)
        End If
        ' Totals are recalculated in both cases, after any reset.
        actualizaLabels()
    End Sub

    Private Sub chIncluyeIGV_CheckedChanged(sender As Object, e As EventArgs) Handles chIncluyeIGV.CheckedChanged
        actualizaLabels()
    End Sub

    Private Sub cboSeries_EditValueChanged(sender As Object, e As EventArgs) Handles cboSeries.EditValueChanged
        ' The correlative is looked up only once init is true.
        If init Then buscaCorrelativo()
    End Sub

    Private Sub cboEmpresas_EditValueChanged(sender As Object, e As EventArgs) Handles cboEmpresas.EditValueChanged
        ' A null flag leaves the perception flag and the fields as they were. Series are reloaded
        ' either way.
        If Not IsDBNull(cboEmpresas.GetColumnValue("flag_agente_percepcion")) Then
            flag_agente_percepcion = (cboEmpresas.GetColumnValue("flag_agente_percepcion") = "S")
            Percepciones()
        End If
        Serie()
        ' Guide series need a chosen warehouse, because SerieGuias filters branches by it.
        If Val(busAlmacen.EditValue) > 0 Then SerieGuias()
    End Sub

    Private Sub busCliente_Actualizado1(ByVal Valor As String) Handles busCliente.Actualizado
        If Val(busCliente.Codigo) > 0 Then
            ' The rate and base come from the first row of the table that Percepciones loaded.
            BECanalCliente = Persona_BL.traerCanalCliente(CInt(busCliente.Codigo))
            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0).Item("porc_percepcion_normal")
                base_percepcion = CDec(TBPercepciones.Rows(0).Item("base_percepcion"))
            End If
        End If
    End Sub

    ''' <summary>Shows the perception fields and loads the month's rate when the company is a perception agent.</summary>
    Sub Percepciones()
        lblPorcPercepcion.Visible = flag_agente_percepcion
        txtPorcPercepcion.Visible = flag_agente_percepcion
        lblImportePercepcion.Visible = flag_agente_percepcion
        txtImportePercepcion.Visible = flag_agente_percepcion
        ' Rate and base are reset first, so a non-agent company, or a month with no rows, leaves
        ' both at 0.
        txtPorcPercepcion.EditValue = 0
        base_percepcion = 0
        If flag_agente_percepcion Then
            ' The rate is for the month and year of the issue date.
            TBPercepciones = Parametro_BL.traerPercepciones(Month(CDate(deFechaEmision.EditValue)), Year(CDate(deFechaEmision.EditValue)))
            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0).Item("porc_percepcion_normal")
                base_percepcion = CDec(TBPercepciones.Rows(0).Item("base_percepcion"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Line amounts (quantity × price less discount) and the totals. With "N" the prices include IGV:
    ''' at IGV 18, 118 shows a net of 100 and tax 18; otherwise tax is added on top. Perception is added last.
    ''' </summary>
    Public Sub actualizaLabels()
        Dim neto As Decimal = 0, dscto As Decimal = 0, inafecto As Decimal = 0
        For Each fila As DataRow In TBDet.Rows
            ' Without the rebuilt columns, the loop stops and every total comes out 0.
            If Not TBDet.Columns.Contains("atender_ahora") Then Exit For
            Dim imp As Decimal = Val(fila("atender_ahora").ToString) * Val(fila("precio_publico").ToString)
            Dim d As Decimal = imp * Val(fila("porcentaje_descuento").ToString) / 100
            fila("descuento") = d
            fila("importe") = imp - d
            dscto += d
            ' Exempt lines go only to inafecto, which is added to the total with no tax.
            If fila("flag_inafecto").ToString = "S" Then inafecto += imp - d Else neto += imp - d
        Next
        TBDet.AcceptChanges()
        txtImporteDescuento.EditValue = dscto
        txtImporteInafecto.EditValue = inafecto
        If chIncluyeIGV.EditValue = "N" Then
            txtImporteNeto.EditValue = neto / (1 + IGV / 100)
            txtImporteImpuesto.EditValue = neto - txtImporteNeto.EditValue
            txtImporteTotal.EditValue = neto + inafecto
        Else
            txtImporteNeto.EditValue = neto
            txtImporteImpuesto.EditValue = neto * IGV / 100
            txtImporteTotal.EditValue = neto * (1 + IGV / 100) + inafecto
        End If
        txtImportePercepcion.EditValue = 0
        ' Document "001" always pays perception, and "002" only when the total exceeds
        ' base_percepcion. For example, total 1000 at 2% adds 20, making 1020. The exempt amount
        ' is part of that base.
        If Val(txtPorcPercepcion.EditValue) > 0 AndAlso (busDocumento.Codigo = "001" OrElse (busDocumento.Codigo = "002" AndAlso txtImporteTotal.EditValue > base_percepcion)) Then
            txtImportePercepcion.EditValue = txtImporteTotal.EditValue * Val(txtPorcPercepcion.EditValue) / 100
            txtImporteTotal.EditValue += txtImportePercepcion.EditValue
        End If
    End Sub

End Class
