' Recomputes an order's totals from the detail table TB and splits the focused detail line across
' distribution rows in TB_Dist. Actualizar_Labels sums the detail rows and applies the header
' discount and the IGV rate. It writes the subtotal, tax, exempt and total boxes, then calls
' calculoPorcentaje and calculaRetencion. Distribucion opens a dialog on the focused line with
' TB_Dist and keeps the table it returns. actualizaDistribucion rescales that line's distribution
' rows from its current quantity and amount, first by percentage and then by weight.
#Region "Imports"
#End Region

Partial Public Class Tran_Orden_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables Generales"

#End Region

#Region "Metodos Generales"

    Public Sub Actualizar_Labels()

        SubTotal = 0
        TotalPU = 0
        Impuesto = 0
        Descuento = 0
        Inafecto = 0
        Total = 0
        Dim incluye As String = chIncluyeIGV.EditValue
        For Each row As DataRow In TB.Rows
            ' Rows flagged "S" as exempt add only to Inafecto and stay out of the subtotal and the
            ' tax.
            If row("flag_inafecto") = "S" Then
                Impuesto = Impuesto + 0.0
                Inafecto = Inafecto + row("importe_total")
            Else
                TotalPU += row("cantidad") * row("precio_unitario")
                SubTotal += row("importe_total")
                If incluye = "S" Then
                    Impuesto += (row("importe_total")) - ((row("importe_total")) / (1 + (IGV / 100)))
                Else
                    Impuesto += ((row("importe_total"))) * (1 + (IGV / 100)) - (row("importe_total"))
                End If
                Inafecto = Inafecto + 0.0
            End If

        Next

        ' The header discount comes off the taxable subtotal and not off the exempt amount.
        SubTotal = SubTotal - txtDescuentoTotal.EditValue

        If rgLocalExterior.EditValue = "L" Then
            ' Tax is recomputed from the discounted subtotal, so a subtotal of 100 with IGV 18
            ' gives 18. A zero or negative subtotal gives no tax, and when "L" is not selected
            ' there is none.
            Impuesto = IIf((Subtotal) <= 0, 0, ((Subtotal) * (1 + (IGV / 100))) - Subtotal)
        Else
            Impuesto = 0
        End If

        If incluye = "S" Then
            txtTotal.EditValue = SubTotal + Inafecto
            ' Prices include tax, so the base is backed out of the taxed amount: 118 with IGV 18 gives
            ' subtotal 100 and tax 18.
            txtSubTotal.EditValue = IIf(rgLocalExterior.EditValue = "L", SubTotal / (1 + (IGV / 100)), SubTotal)
            txtImpuesto.EditValue = IIf(rgLocalExterior.EditValue = "L", txtSubTotal.EditValue * (IGV / 100), 0)
            ' A blank perception box counts as zero; otherwise its value is added on top of the
            ' total.
            txtTotal.EditValue += IIf(txtPercepcion.EditValue = Nothing, 0, txtPercepcion.EditValue)
        Else
            txtSubTotal.EditValue = IIf((SubTotal) <= 0, 0, SubTotal)
            txtTotal.EditValue = SubTotal + Impuesto + Inafecto + IIf(txtPercepcion.EditValue = Nothing, 0, txtPercepcion.EditValue)
            txtImpuesto.EditValue = Impuesto
        End If

        txtInafecto.EditValue = Inafecto

        txtDescuento.EditValue = Descuento
        calculoPorcentaje()
        calculaRetencion()
    End Sub

    Public Sub actualizaDistribucion(ByVal codigo_producto As String)

        Dim peso As Decimal
        Dim pesoTotal As Decimal
        Dim porcentaje As Decimal

        Dim idAlmacen As Integer = gvDetalle.GetFocusedRowCellValue("idalmacen")

        ' Only rows for this product and the focused line's warehouse are changed. A row with a
        ' percentage gets that share, so 25 percent of quantity 8 gives 2.
        For Each row In TB_Dist.Select("codigo_producto='" & codigo_producto & "' and idalmacen='" & idAlmacen & "'")

            If Not IsDBNull(row("porcentaje")) Then
                row("cantidad") = gvDetalle.GetFocusedRowCellValue("cantidad") * (row("porcentaje") / 100)
                row("importe") = gvDetalle.GetFocusedRowCellValue("importe_total") * (row("porcentaje") / 100)
            End If
        Next

        pesoTotal = 0
        porcentaje = 0

        For Each row In TB_Dist.Select("codigo_producto='" & codigo_producto & "' and idalmacen='" & idAlmacen & "'")

            pesoTotal += IIf(IsDBNull(row("peso")), 0, row("peso"))

        Next

        If pesoTotal = 0 Then
            porcentaje = 0
        Else
            ' This is the amount per unit of weight: a line total of 300 over weights 1 and 2
            ' gives 100.
            porcentaje = gvDetalle.GetFocusedRowCellValue("importe_total") / pesoTotal
        End If

        For Each row In TB_Dist.Select("codigo_producto='" & codigo_producto & "'  and idalmacen='" & idAlmacen & "'")
            peso = IIf(IsDBNull(row("peso")), 0, row("peso"))

            ' Rows with positive weight replace their percentage-based amount; with the numbers
            ' above they get 100 and 200.
            If peso > 0 Then
                row("importe") = porcentaje * IIf(IsDBNull(row("peso")), 0, row("peso"))
            End If

        Next

        ' Commits the edits so the rows no longer show as modified.
        TB_Dist.AcceptChanges()
    End Sub

    Public Sub Distribucion()

        ' Without a product on the focused line no dialog opens, and the alert is shown instead.
        If gvDetalle.GetFocusedRowCellValue("codigo_producto") <> "" Then

            With New DistribucionCentroCosto
                .Codigo_Producto = gvDetalle.GetFocusedRowCellValue("codigo_producto")
                .Cantidad = gvDetalle.GetFocusedRowCellValue("cantidad")
                .Importe = gvDetalle.GetFocusedRowCellValue("importe_total")
                .Idalmacen = gvDetalle.GetFocusedRowCellValue("idalmacen")
                .TB = TB_Dist
                .ShowDialog()
                ' The table coming back from the dialog replaces TB_Dist, so edits made there
                ' become the form's distribution.
                TB_Dist = .TB
            End With
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If

    End Sub
#End Region

End Class
