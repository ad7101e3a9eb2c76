' Fills the purchase-reception entity BE from the edit form's controls and from the detail table
' TB, without saving it. The method first copies the identifiers, dates and flags. It then calls
' Actualizar_Labels before reading the exchange rate and totals. Each amount is kept in the
' currency picked in cbMoneda, and the other currency is derived from it using txtTipoCambio. The
' rows of TB are then rebuilt into a new detail list that replaces BE.Detalles.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Notificaciones
Imports DevExpress.XtraEditors

Partial Public Class Tran_Documento_Recepcion_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Grabar_Documento_Recepcion()

        BE.Codigo_Recepcion = _Id_Registro
        BE.IdAuditoria = Me.IdAuditoria

        ' When no project is selected, the project id is stored as 0.
        If busProyecto.Codigo = Nothing Then
            BE.IdProyecto = 0
        Else
            BE.IdProyecto = CInt(busProyecto.Codigo)

        End If

        BE.IdPersona = CInt(busProveedor.Codigo)
        BE.Codigo_Documento = busDocumento.Codigo
        ' A blank series stores only the number; otherwise the document is "series-number", e.g.
        ' series F001 and number 123 give "F001-123".
        BE.Documento = IIf(txtSerieDocumento.EditValue = "", txtNumeroDocumento.Text, txtSerieDocumento.Text & "-" & txtNumeroDocumento.Text)
        BE.Fecha_Emision = CDate(deFechaEmision.EditValue)
        BE.Fecha_Vencimiento = CDate(deFechaVencimiento.EditValue)
        BE.Fecha_Recepcion = CDate(deFechaRecepcion.EditValue)
        BE.Glosa = CStr(txtGlosa.EditValue)
        BE.Partida = ""
        'Conversiones de Moneda
        Actualizar_Labels()

        ' The exchange rate is stored as text with four decimals, e.g. 3.75 becomes "3.7500"; the
        ' amount conversions below use the control's value.
        BE.Tipo_Cambio = Format(txtTipoCambio.EditValue, "n4")

        BE.Porcentaje_IGV = CDec(cbIGV.EditValue)
        BE.Tiene_Detraccion = CStr(chDetraccion.EditValue)
        BE.Codigo_Detraccion = CStr(cbDetraccion.EditValue)
        BE.Porcentaje_Detraccion = CDec(txtPorcDetraccion.EditValue)
        BE.Flag_Fondo_Garantia = CStr(chFondoGarantia.EditValue)
        BE.Porcentaje_Fondo_Garantia = CDec(txtPorcFondoGarantia.EditValue)
        BE.Calculo_Manual = CStr(chCalculoManual.EditValue)

        ' Code "01" means the entered amounts are soles, and dollars are derived by dividing by
        ' the rate; any other code means they are dollars, and soles come from multiplying by the
        ' rate. Each amount is rounded to two decimals before converting, and the result is
        ' rounded again, e.g. 1,000.00 soles at 3.75 gives 266.67 dollars.
        If cbMoneda.EditValue = "01" Then
            BE.Detraccion_Soles = Format(txtDetraccion.EditValue, "n")
            BE.Detraccion_Dolares = Format(CDec(Format(txtDetraccion.EditValue, "n")) / txtTipoCambio.EditValue, "n")
            BE.Fondo_Garantia_Soles = Format(txtFondoGarantia.EditValue, "n")
            BE.Fondo_Garantia_Dolares = Format(CDec(Format(txtFondoGarantia.EditValue, "n")) / txtTipoCambio.EditValue, "n")
            BE.Valor_Venta_Soles = Format(txtValorVenta.EditValue, "n")
            BE.Valor_Venta_Dolares = Format(CDec(Format(txtValorVenta.EditValue, "n")) / txtTipoCambio.EditValue, "n")
            BE.IGV_Soles = Format(txtImpuesto.EditValue, "n")
            BE.IGV_Dolares = Format(CDec(Format(txtImpuesto.EditValue, "n")) / txtTipoCambio.EditValue, "n")
            BE.No_Afecto_Soles = Format(txtInafecto.EditValue, "n")
            BE.No_Afecto_Dolares = Format(CDec(Format(txtInafecto.EditValue, "n")) / txtTipoCambio.EditValue, "n")
            BE.Total_Soles = Format(txtTotal.EditValue, "n")
            BE.Total_Dolares = Format(CDec(Format(txtTotal.EditValue, "n")) / txtTipoCambio.EditValue, "n")
            BE.Neto_Pagar_Soles = Format(txtNetoPagar.EditValue, "n")
            BE.Neto_Pagar_Dolares = Format(CDec(Format(txtNetoPagar.EditValue, "n")) / txtTipoCambio.EditValue, "n")
        Else
            ' Dollar amounts are multiplied by the rate, e.g. 100.00 dollars at 3.75 gives 375.00
            ' soles.
            BE.Detraccion_Soles = Format(CDec(Format(txtDetraccion.EditValue, "n")) * txtTipoCambio.EditValue, "n")
            BE.Detraccion_Dolares = Format(txtDetraccion.EditValue, "n")
            BE.Fondo_Garantia_Soles = Format(CDec(Format(txtFondoGarantia.EditValue, "n")) * txtTipoCambio.EditValue, "n")
            BE.Fondo_Garantia_Dolares = Format(txtFondoGarantia.EditValue, "n")
            BE.Valor_Venta_Soles = Format(CDec(Format(txtValorVenta.EditValue, "n")) * txtTipoCambio.EditValue, "n")
            BE.Valor_Venta_Dolares = Format(txtValorVenta.EditValue, "n")
            BE.IGV_Soles = Format(CDec(Format(txtImpuesto.EditValue, "n")) * txtTipoCambio.EditValue, "n")
            BE.IGV_Dolares = Format(txtImpuesto.EditValue, "n")
            BE.No_Afecto_Soles = Format(CDec(Format(txtInafecto.EditValue, "n")) * txtTipoCambio.EditValue, "n")
            BE.No_Afecto_Dolares = Format(txtInafecto.EditValue, "n")
            BE.Total_Soles = Format(CDec(Format(txtTotal.EditValue, "n")) * txtTipoCambio.EditValue, "n")
            BE.Total_Dolares = Format(txtTotal.EditValue, "n")
            BE.Neto_Pagar_Soles = Format(CDec(Format(txtNetoPagar.EditValue, "n")) * txtTipoCambio.EditValue, "n")
            BE.Neto_Pagar_Dolares = Format(txtNetoPagar.EditValue, "n")
        End If
        ' Retention and income-tax fields are always set to "N" and zero, whatever the form shows.
        BE.Aplicar_Retencion = "N"
        BE.Porc_Renta = 0
        BE.Imp_Renta_Soles = 0
        BE.Imp_Renta_Dolares = 0
        ' The same raw selector value that chose the conversion branch is stored as the document
        ' currency.
        BE.Codigo_Moneda = cbMoneda.EditValue
        BE.Codigo_ForPag = CStr(cbFormaPago.EditValue)
        'Agregando Detalles
        Dim i As Integer = 0
        Dim detBE As Documento_Recepcion_BE.DetalleBE
        ' A new list is built on each call, so details from an earlier call are not carried over.
        Dim _lista_det = New List(Of Documento_Recepcion_BE.DetalleBE)

        Dim dr As DataRow
        For Each dr In TB.Rows
            detBE = New Documento_Recepcion_BE.DetalleBE
            ' Secuencia numbers the details 1, 2, 3… in TB row order.
            i += 1
            detBE.Secuencia = i
            ' The dh, glosa, cantidad, centro_costo, tipo_calculo and partida columns must hold
            ' values CStr and CDec can convert; a DBNull makes the cast throw.
            detBE.DH = CStr(dr("dh"))
            detBE.Glosa = CStr(dr("glosa"))
            detBE.Cantidad = CDec(dr("cantidad"))

            ' Each row follows the same currency rule as the header, using the header's exchange
            ' rate, e.g. a 50.00 import in dollars at 3.75 is stored as 187.50 soles.
            If cbMoneda.EditValue = "01" Then
                detBE.Importe_Soles = Format(dr("importe"), "n")
                detBE.Importe_Dolares = Format(CDec(Format(dr("importe"), "n")) / txtTipoCambio.EditValue, "n")
                detBE.No_Afecto_Soles = Format(dr("no_afecto"), "n")
                detBE.No_Afecto_Dolares = Format(CDec(Format(dr("no_afecto"), "n")) / txtTipoCambio.EditValue, "n")
                detBE.PU_Soles = Format(dr("pu"), "n")
                detBE.PU_Dolares = Format(CDec(Format(dr("pu"), "n")) / txtTipoCambio.EditValue, "n")
            Else
                detBE.Importe_Soles = Format(CDec(Format(dr("importe"), "n")) * txtTipoCambio.EditValue, "n")
                detBE.Importe_Dolares = Format(dr("importe"), "n")
                detBE.No_Afecto_Soles = Format(CDec(Format(dr("no_afecto"), "n")) * txtTipoCambio.EditValue, "n")
                detBE.No_Afecto_Dolares = Format(dr("no_afecto"), "n")
                detBE.PU_Soles = Format(CDec(Format(dr("pu"), "n")) * txtTipoCambio.EditValue, "n")
                detBE.PU_Dolares = Format(dr("pu"), "n")
            End If
            ' The cost center is stored without leading or trailing spaces.
            detBE.Centro_Costo = Trim(CStr(dr("centro_costo")))
            detBE.Tipo_Calculo = CStr(dr("tipo_calculo"))
            detBE.Partida = CStr(dr("partida"))

            _lista_det.Add(detBE)
        Next
        ' The rebuilt list replaces any details BE held before.
        BE.Detalles = _lista_det

    End Sub

End Class
