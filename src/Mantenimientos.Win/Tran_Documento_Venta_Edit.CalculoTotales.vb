' Recalculates a sales document's line amounts and totals from the item table TB and shows them in
' the form's editors. Actualizar_Labels works out each row's discounted subtotal, line discount
' and tax, either included in or added to the price at the rate in cbIGV. It can flag promotion
' rows and adds each row into form-level fields such as SubTotal, Impuesto and Inafecto. After the
' loop it applies the global and promotion discounts, recomputes tax on the discounted base, fills
' the editors and then adds a perception charge for document codes "001" and "002".
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraEditors.Repository
Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Recomputes every row of TB in place, then overwrites the subtotal, tax, exempt, discount,
    ''' total and perception editors.
    ''' </summary>
    Sub Actualizar_Labels()
        Try
            ' The method does nothing unless init is True or Flag_consignacion holds something
            ' other than "N". Otherwise the accumulators are zeroed, so each call sums the rows
            ' from scratch.
            If init = False And IIf(Flag_consignacion = Nothing, "N", Flag_consignacion) = "N" Then
                Exit Sub
            Else
                SubTotal = 0 : TotalPU = 0 : Impuesto = 0 : Descuento = 0 : DescuentoItem = 0 : Inafecto = 0 : Total = 0
            End If

            For Each DR As DataRow In TB.Rows
                DR("cantidad") = Math.Round(DR("cantidad"), 2)
                ' Subtotal is |quantity| × (price − price × percent / 100), rounded through the
                ' "n" format and parsed back. For example, quantity 3, price 10 and 10% gives 3 ×
                ' 9 = 27, and the next line gives a discount of 3 × 1 = 3.
                DR("importe_subtotal") = CDec(Format(Math.Abs(CDec(DR("cantidad"))) * (DR("precio_unitario") - (Math.Abs(CDec(DR("porc_descuento"))) / 100) * DR("precio_unitario")), "n"))
                DR("descuento") = CDec(Format(Math.Abs(CDec(DR("cantidad"))) * ((Math.Abs(CDec(DR("porc_descuento"))) / 100) * DR("precio_unitario")), "n"))

                ' The promotion block runs inside the row loop, so it repeats for every row.
                ' descuento_promociones is reset on each pass, so only the last pass's value is
                ' used after the loop. The selected item's text is split on "x", and its first
                ' part is the number of units required, e.g. "3x2" requires 3.
                If rgPromociones.EditValue <> Nothing Then
                    descuento_promociones = 0
                    Dim arrTemp() As String = rgPromociones.Properties.Items(CInt(rgPromociones.EditValue)).ToString.Split("x"c)
                    Dim cantidad As Integer
                    If TB.Rows.Count = 0 Then
                        cantidad = 0
                    Else
                        cantidad = CInt(TB.Compute("sum(cantidad)", ""))
                    End If

                    If cantidad > 0 Then
                        ' If the table holds fewer units than the promotion needs, the user is
                        ' warned and every promotion flag is cleared.
                        If cantidad < arrTemp(0) Then
                            AlertControl1.Show(Me, "Denegado", "Para aplicar la promoción la venta debe tener " & arrTemp(0) & " unidades.", "", My.Resources.problema)
                            For Each drP As DataRow In TB.Rows
                                drP("flag_promocion") = "N"
                            Next
                        Else
                            For Each drP As DataRow In TB.Rows
                                drP("flag_promocion") = "N"
                            Next
                            Select Case rgPromociones.EditValue
                                Case 1
                                    ' Despite the variable name, this is the highest price. Each
                                    ' row priced below it is flagged, and its unit price, not
                                    ' price × quantity, is added to the promotion discount.
                                    Dim menorP As Decimal = TB.Compute("max(precio_unitario)", "")
                                    Dim arrM() As DataRow = TB.Select("precio_unitario<" & menorP)
                                    For Each drP As DataRow In arrM
                                        drP("flag_promocion") = "S"
                                        descuento_promociones = descuento_promociones + drP("precio_unitario")
                                    Next
                                    Dim filasEnPromocion As Integer = TB.Compute("count(flag_promocion)", "flag_promocion='S'")
                                    ' When every row has the same price, nothing was flagged
                                    ' above. Instead the first (required − 1) rows in table order
                                    ' are flagged, e.g. the first two rows for a requirement of 3.
                                    If filasEnPromocion = 0 Then
                                        Dim cont As Integer = 0
                                        For Each drP As DataRow In TB.Rows
                                            cont += 1
                                            If cont >= arrTemp(0) Then
                                            Else
                                                drP("flag_promocion") = "S"
                                                descuento_promociones = descuento_promociones + drP("precio_unitario")
                                            End If
                                        Next
                                    End If
                                Case "3x1"
                                    Dim menorP As Decimal = TB.Compute("max(precio_unitario)", "")
                                    Dim arrM() As DataRow = TB.Select("precio_unitario<" & menorP)
                                    For Each drP As DataRow In arrM
                                        drP("flag_promocion") = "S"
                                        descuento_promociones = descuento_promociones + drP("precio_unitario")
                                    Next
                                    Dim filasEnPromocion As Integer = TB.Compute("count(flag_promocion)", "flag_promocion='S'")
                                    If filasEnPromocion = 0 Then
                                        Dim cont As Integer = 0
                                        For Each drP As DataRow In TB.Rows
                                            cont += 1
                                            If cont >= arrTemp(0) Then
                                            Else
                                                drP("flag_promocion") = "S"
                                                descuento_promociones = descuento_promociones + drP("precio_unitario")
                                            End If
                                        Next
                                    ElseIf filasEnPromocion = 1 Then
                                        Dim cont As Integer = 1
                                        For Each drP As DataRow In TB.Select("flag_promocion<>'S'")
                                            cont += 1
                                            If cont >= arrTemp(0) Then
                                            Else
                                                drP("flag_promocion") = "S"
                                                descuento_promociones = descuento_promociones + drP("precio_unitario")
                                            End If
                                        Next
                                    End If
                                Case "3x2"
                                    ' For this case, every row at the lowest price is flagged, and
                                    ' each such row adds its unit price to the promotion discount.
                                    Dim menorP As Decimal = TB.Compute("min(precio_unitario)", "")
                                    Dim arrM() As DataRow = TB.Select("precio_unitario=" & menorP)
                                    For Each drP As DataRow In arrM
                                        drP("flag_promocion") = "S"
                                        descuento_promociones = descuento_promociones + drP("precio_unitario")
                                    Next
                            End Select
                            ' Commits all pending row edits in TB, so RowState no longer reports
                            ' them as modified.
                            TB.AcceptChanges()
                        End If
                    End If
                End If

                ' Exempt rows carry no tax, and their total equals their subtotal.
                If DR("flag_inafecto") = "S" Then
                    DR("importe_impuesto") = 0.0
                    DR("importe_total") = CDec(Format(DR("importe_subtotal"), "n"))
                Else
                    If chIncluyeIGV.Checked = True Then  'Incluyendo Impuesto
                        ' When the price includes tax, the tax is extracted from the subtotal. For
                        ' example, 118 at 18% gives 118 − 118 / 1.18 = 18. The value is rounded in
                        ' stages: four places, then three, then the "n" digits.
                        DR("importe_impuesto") = CDec(Format(DR("importe_subtotal") - (DR("importe_subtotal") / (1 + (cbIGV.EditValue / 100))), "n4"))
                        DR("importe_impuesto") = CDec(Format(DR("importe_impuesto"), "n3"))
                        DR("importe_impuesto") = CDec(Format(DR("importe_impuesto"), "n"))
                        DR("importe_total") = CDec(Format(DR("importe_subtotal"), "n"))
                    Else ' Sin impuesto
                        ' When the price excludes tax, tax is added on top. For example, 100 at
                        ' 18% gives tax 18 and a total of 118.
                        DR("importe_impuesto") = CDec(Format((DR("importe_subtotal") * (1 + (cbIGV.EditValue / 100))) - DR("importe_subtotal"), "n4"))
                        DR("importe_impuesto") = CDec(Format(DR("importe_impuesto"), "n3"))
                        DR("importe_impuesto") = CDec(Format(DR("importe_impuesto"), "n"))
                        DR("importe_total") = CDec(Format(DR("importe_subtotal") + DR("importe_impuesto"), "n"))
                    End If
                End If

                SubTotal += DR("importe_subtotal")
                Impuesto += DR("importe_impuesto")
                ' TotalPU adds up the gross amount before discounts, |quantity| × price, for each
                ' row.
                TotalPU += CDec(Format(Math.Abs(CDec(DR("cantidad"))) * DR("precio_unitario"), "n"))
                DescuentoItem += DR("descuento")
                If DR("flag_inafecto") = "S" Then
                    Impuesto += 0.0
                    ' Exempt subtotals are also part of SubTotal. Inafecto keeps them separately
                    ' so the totals below can remove them from the taxable base.
                    Inafecto += DR("importe_subtotal")
                Else
                    Inafecto += 0.0
                End If

                If DR("flag_titulo") = "S" Then
                    Gratuito_SubTotal += DR("importe_subtotal")
                    Gratuito_Total += DR("importe_total")
                End If

                If DR("flag_inafecto") <> "S" Then
                    If chIncluyeIGV.Checked = True Then
                        ' This runs after SubTotal was accumulated, so SubTotal still holds
                        ' tax-inclusive amounts. The row's stored subtotal becomes net of tax,
                        ' e.g. 118 − 18 = 100.
                        DR("importe_subtotal") = DR("importe_total") - DR("importe_impuesto")
                    End If
                End If

            Next

            ' The total discount combines the global discount from the editor with the last
            ' computed promotion discount.
            Descuento = txtDescuentoGlobal.EditValue + descuento_promociones

            ' The check uses the global discount alone, while the amount subtracted also includes
            ' the promotion discount.
            If SubTotal - txtDescuentoGlobal.EditValue >= 0.0 Then
                SubTotal = Format(SubTotal - Descuento, "n")
            End If

            ' Tax is recomputed only when there is a discount. It is based on the discounted
            ' taxable amount, SubTotal − Inafecto. Without a discount, the sum of the per-line
            ' taxes stands.
            If Descuento > 0 Then
                If chIncluyeIGV.Checked = True Then
                    Impuesto = Format((SubTotal - Inafecto) - ((SubTotal - Inafecto) / (1 + (cbIGV.EditValue / 100))), "n")  'Incluyendo Impuesto
                Else
                    Impuesto = Format(((SubTotal - Inafecto) * (1 + (cbIGV.EditValue / 100))) - (SubTotal - Inafecto), "n")
                End If

                Impuesto = Format(Impuesto, "n3")
                Impuesto = Format(Impuesto, "n")
            End If

            txtInafecto.EditValue = Inafecto
            ' The discount editor shows only the per-line percentage discounts, not the global or
            ' promotion amounts.
            txtDescuento.EditValue = DescuentoItem
            txtImpuesto.EditValue = Impuesto

            If chIncluyeIGV.Checked = True Then
                ' With tax included, SubTotal is already tax-inclusive. For example, 118 with 18
                ' tax and nothing exempt shows a subtotal of 100 and a total of 118.
                txtSubTotal.EditValue = CDec(Format((SubTotal - Impuesto) - Inafecto, "n"))
                txtTotal.EditValue = CDec(Format(SubTotal, "n"))
            Else
                ' With tax excluded, the displayed subtotal leaves out exempt amounts. The total
                ' is SubTotal plus tax, so exempt amounts are still counted in it.
                txtSubTotal.EditValue = CDec(Format(SubTotal - Inafecto, "n"))
                txtTotal.EditValue = CDec(Format((SubTotal) + Impuesto, "n"))
            End If

            ' Perception applies only when TBPercepciones has rows. For example, a total of 1000
            ' at 2% adds 20, giving 1020.
            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then
                Select Case Codigo_documento
                    Case "001"
                        If txtPorcPercepcion.EditValue > 0 Then
                            txtImportePercepcion.EditValue = txtTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                            txtTotal.EditValue = txtTotal.EditValue + txtImportePercepcion.EditValue
                        Else
                            txtImportePercepcion.EditValue = 0
                        End If
                    Case "002"
                        ' For "002", perception applies only above base_percepcion. If the total
                        ' is above the base but the percentage is zero, the perception editor
                        ' keeps its previous value.
                        If txtTotal.EditValue > base_percepcion Then
                            If txtPorcPercepcion.EditValue > 0 Then
                                txtImportePercepcion.EditValue = txtTotal.EditValue * (txtPorcPercepcion.EditValue / 100)
                                txtTotal.EditValue = txtTotal.EditValue + txtImportePercepcion.EditValue
                            End If
                        Else
                            txtImportePercepcion.EditValue = 0
                        End If
                End Select
            End If

        Catch ex As Exception
            ' Any failure shows a generic support message with the exception text as detail.
            ' Editors already written before the failure keep their new values.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
