' Computes the sale totals for the quick retail sale form and lays out part of its screen.
' Actualizar_Labels walks the line rows in Tabla and sums their amounts into form-level totals. It
' turns the selected global discounts, the percentage or amount discount, points and vouchers into
' a discount amount, then writes soles and dollar totals to the labels and the tax into Impuesto.
' Carcular_Afecto_InAfecto separately rebuilds the taxable and exempt sums from the current
' discount percentage, while the last two methods size the toolbar buttons and pick grid cell
' editors.
Imports DevExpress.XtraEditors.Repository

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the discount fields, the discount combo, the payment rows and app settings, and writes
    ''' back the discount fields, the labels and the form totals. On exit S_Total and D_Total hold
    ''' the totals without vouchers, while Impuesto and the currency '02' labels use the total after
    ''' vouchers.
    ''' </summary>
    Public Sub Actualizar_Labels()
        Dim TIS_Afecto2 As Decimal

        Dim TIS_Descuento As Decimal

        ' All accumulators are reset so that repeated calls recompute from the rows instead of
        ' adding onto the previous result.
        S_Total = 0
        S_Total_Prendas_Vestir = 0
        S_Total_Prendas_Vestir2 = 0


        D_Total = 0
        Impuesto = 0
        Total = 0
        T_Afecto = 0
        T_Inafecto = 0
        IGV_Adelantado = 0
        Imp_Adelantado = 0
        Dim Mensaje_Descuento As String = ""
        For Each dr As DataRow In Tabla.Rows
            Dim cantidad_dsctos_en_la_fila As Integer = 0


            ' Rows whose discount text matches an analysed row get that row's IDMOTOR and
            ' description copied in; when TBAnalizadoHD is unset this step is skipped.
            If Not IsNothing(TBAnalizadoHD) Then
                For Each drTBAnalizadoHD As DataRow In TBAnalizadoHD.Rows
                    If dr("GLOSA_DESCUENTO") = drTBAnalizadoHD("DESCRIPCION") Then
                        dr("idmotor") = drTBAnalizadoHD("IDMOTOR")
                        dr("glosa_descuento1") = drTBAnalizadoHD("DESCRIPCION")
                    End If
                Next

            End If


            ' Only the taxed part of each line enters S_Total, and exempt amounts are kept apart
            ' in T_Inafecto. A line of 150 with 50 exempt adds 100.
            S_Total += (dr("importe_total") - dr("total_inafecto"))


            T_Afecto += dr("total_afecto")
            T_Inafecto += dr("total_inafecto")
            Impuesto += dr("importe_impuesto")

            ' A line counts toward S_Total_Prendas_Vestir only when its category is in the
            ' category voucher table and its season is in the season voucher table.
            For Each drVC As DataRow In TBValesXAplicarCategoria.Rows
                If dr("idcategoria") = drVC("idcategoria") Then
                    For Each drVT As DataRow In TBValesXAplicarTemporada.Rows
                        If dr("TemporadaIdItem") = drVT("idtemporada") Then
                            If tmpTBDsctoGlobal.Rows.Count > 0 Then
                                For Each drDG As DataRow In tmpTBDsctoGlobal.Rows
                                    If drDG("idmotor") = cbDescuentosGlobales.EditValue Then
                                        CodigoGlobal = drDG("idmotor")
                                        cantidad_dsctos_en_la_fila += 1

                                        ' Global discounts chain on the line: the first one
                                        ' applies to importe_total, and each later one replaces
                                        ' the line's share with a further discounted share. A line
                                        ' of 100 with 10% then 20% adds 90, then swaps that 90 for
                                        ' 72.
                                        If cantidad_dsctos_en_la_fila = 1 Then
                                            S_Total_Prendas_Vestir2 = Decimal.Round((dr("importe_total") * ((100 - drDG("Descuento")) / 100)), 2)
                                            S_Total_Prendas_Vestir += Decimal.Round((dr("importe_total") * ((100 - drDG("Descuento")) / 100)), 2)
                                        Else
                                            S_Total_Prendas_Vestir = S_Total_Prendas_Vestir - S_Total_Prendas_Vestir2 + Decimal.Round((S_Total_Prendas_Vestir2 * ((100 - drDG("Descuento")) / 100)), 2)
                                            S_Total_Prendas_Vestir2 = Decimal.Round((S_Total_Prendas_Vestir2 * ((100 - drDG("Descuento")) / 100)), 2)


                                        End If

                                    End If

                                Next
                                ' When paying with 'V', the line is added again, reduced by
                                ' txtDsctoPorc, on top of the amounts added above.
                                If rgPagaCon.EditValue = "V" Then
                                    S_Total_Prendas_Vestir += (dr("importe_total") * ((100 - txtDsctoPorc.EditValue) / 100))
                                End If

                            Else


                                S_Total_Prendas_Vestir += (dr("importe_total") * ((100 - txtDsctoPorc.EditValue) / 100))

                            End If


                            ' Exit For leaves only the season loop, so the category loop goes on
                            ' and a line is added once per matching category row.
                            Exit For
                        End If
                    Next
                End If

            Next
        Next


        ' With Flag_Dscto_Precio set to 'S' the amount is the input and the percentage is derived
        ' from it over S_Total. 15 off 200 gives 7.5.
        If Flag_Dscto_Precio = "S" Then
            If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                txtDsctoPorc.EditValue = Math.Round((txtDsctoPrecio.EditValue / S_Total) * 100, 2, MidpointRounding.AwayFromZero)
            Else

                ' A zero amount leaves the percentage as it was typed.
                If txtDsctoPrecio.EditValue <> 0.0 Then
                    txtDsctoPorc.EditValue = (txtDsctoPrecio.EditValue / S_Total) * 100

                End If

            End If

        Else
            ' Otherwise the percentage drives the amount. With rounding on, 7.5% of 200 gives
            ' 15.00, and global discounts are not applied in this branch.
            If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                txtDsctoPrecio.EditValue = Math.Round((txtDsctoPorc.EditValue / 100) * S_Total, 2, MidpointRounding.AwayFromZero)
            Else


                Dim cantidad_dsctos_en_todas_las_fila As Integer = 0

                ' Selected global discounts compound over the whole S_Total, and each discount's
                ' own amount is written back into its row as importe_descuento. For 200 with 10%
                ' then 20%, the steps give 180 and 20, then 144 and 36, so TIS_Descuento and
                ' TIS_Afecto2 both end at 144.
                For Each DRGLOBAL As DataRow In tmpTBDsctoGlobal.Rows

                    If DRGLOBAL("idmotor") = cbDescuentosGlobales.EditValue Then
                        cantidad_dsctos_en_todas_las_fila += 1

                        If cantidad_dsctos_en_todas_las_fila = 1 Then
                            TIS_Descuento = Decimal.Round(S_Total * ((100 - DRGLOBAL("Descuento")) / 100), 2)
                            DRGLOBAL("importe_descuento") = Decimal.Round(S_Total - (S_Total * ((100 - DRGLOBAL("Descuento")) / 100)), 2)
                            TIS_Afecto2 = Decimal.Round((S_Total * ((100 - DRGLOBAL("Descuento")) / 100)), 2)
                            Mensaje_Descuento = Mensaje_Descuento & DRGLOBAL("TipoDescuento") & " | "
                        Else
                            TIS_Afecto2 = Decimal.Round((TIS_Descuento * ((100 - DRGLOBAL("Descuento")) / 100)), 2)
                            DRGLOBAL("importe_descuento") = Decimal.Round(TIS_Descuento - (TIS_Descuento * ((100 - DRGLOBAL("Descuento")) / 100)), 2)
                            TIS_Descuento = Decimal.Round((TIS_Descuento * ((100 - DRGLOBAL("Descuento")) / 100)), 2)
                            Mensaje_Descuento = Mensaje_Descuento & DRGLOBAL("TipoDescuento") & " | "

                        End If




                    End If

                Next

                If tmpTBDsctoGlobal.Rows.Count > 0 Then

                    If cbDescuentosGlobales.EditValue <> 0 Then
                        ' One matching discount uses TIS_Descuento and any other count uses
                        ' TIS_Afecto2, which hold the same value after the loop. With no matching
                        ' row, TIS_Afecto2 stays 0, so the amount becomes all of S_Total and the
                        ' percentage is left unchanged.
                        If cantidad_dsctos_en_todas_las_fila = 1 Then
                            txtDsctoPrecio.EditValue = S_Total - TIS_Descuento
                            If TIS_Descuento > 0 Then
                                ' The ratio is multiplied by 100 without rounding, so fractional
                                ' percentages are kept. 18 / 200 = 0.09
                                ' gives 9.
                                txtDsctoPorc.EditValue = (txtDsctoPrecio.EditValue / S_Total) * 100
                            End If

                        Else
                            txtDsctoPrecio.EditValue = S_Total - TIS_Afecto2
                            If TIS_Afecto2 > 0 Then
                                txtDsctoPorc.EditValue = (txtDsctoPrecio.EditValue / S_Total) * 100
                            End If

                        End If
                    Else
                        ' A combo value of 0 means no global discount, so both fields and the
                        ' message are cleared.
                        txtDsctoPrecio.EditValue = 0.0
                        txtDsctoPorc.EditValue = 0.0
                        lblMensajeDescuento.Text = ""

                    End If


                Else
                    ' Without global discount rows, the fields are cleared only when no agreement
                    ' is selected and porc_descuento_editado is negative. Otherwise the amount
                    ' follows the percentage, so 10% of 200 gives 20.
                    If cbConvenios.EditValue = 0 And porc_descuento_editado < 0 Then
                        txtDsctoPrecio.EditValue = 0.0
                        txtDsctoPorc.EditValue = 0.0
                        lblMensajeDescuento.Text = ""

                    Else
                        txtDsctoPrecio.EditValue = (txtDsctoPorc.EditValue / 100) * S_Total
                    End If


                End If

                ' Substring drops the trailing three-character ' | ' separator, so 'A | B | '
                ' shows as 'A | B'.
                If Mensaje_Descuento <> "" Then
                    lblMensajeDescuento.Text = Mensaje_Descuento.Substring(0, Mensaje_Descuento.Length - 3)
                Else
                    lblMensajeDescuento.Text = ""
                End If


            End If

        End If

        If System.Configuration.ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then
            ' Points are subtracted before vouchers, so a percentage voucher applies to the total
            ' after points.
            S_Total -= Val(txtPuntosAplicados.EditValue)

        End If

        If total_vale > 0 Then
            ' In this case total_vale is a percentage of S_Total that replaces both discount
            ' fields, so 10 on 200 gives a discount of 20.00. Otherwise it is an amount subtracted
            ' from S_Total.
            If System.Configuration.ConfigurationManager.AppSettings("pc_flag_entre_empresas") Then
                txtDsctoPrecio.EditValue = Math.Round((total_vale / 100) * S_Total, 2, MidpointRounding.AwayFromZero)
                txtDsctoPorc.EditValue = total_vale
            Else
                S_Total -= total_vale

            End If
        End If


        ' The discount amount is taken off last, after points and vouchers.
        S_Total = S_Total - txtDsctoPrecio.EditValue
        Dim S_Total_Soles_SD As Decimal = 0

        Dim D_Total_Dolares_SD As Decimal = 0
        ' This total is built from the row sums minus the discount amount and, when paying with points, the points applied (the
        ' total the sale saves and charges: its points are part of its discount). It ignores vouchers.
        S_Total_Soles_SD = (T_Afecto + Impuesto + T_Inafecto) - txtDsctoPrecio.EditValue
        If System.Configuration.ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then S_Total_Soles_SD -= Val(txtPuntosAplicados.EditValue)
        ' Val yields 0 for text that does not start with a number, so a missing or non-positive
        ' rate leaves both dollar totals at 0 and avoids a division by zero.
        If Val(System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")) > 0 Then
            D_Total = S_Total / Val(System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos"))
            D_Total_Dolares_SD = S_Total_Soles_SD / Val(System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos"))

        Else
            D_Total = 0

        End If



        ' For currency '01' the second pair of assignments overwrites the first, so the labels
        ' show the totals without vouchers.
        If rgMoneda.EditValue = "01" Then

            lbSoles.Text = System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " " & Format(S_Total, "n")

            lbDolares.Text = System.Configuration.ConfigurationManager.AppSettings("moneda_me") & " " & Format(D_Total, "n")

            lbSoles.Text = System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " " & Format(S_Total_Soles_SD, "n")

            lbDolares.Text = System.Configuration.ConfigurationManager.AppSettings("moneda_me") & " " & Format(D_Total_Dolares_SD, "n")
        ElseIf rgMoneda.EditValue = "02" Then
            ' For '02' both amounts are multiplied by the exchange rate. S_Total and D_Total are
            ' then stored from their 'n' formatted text, so the tax below uses the displayed
            ' value.
            lbSoles.Text = System.Configuration.ConfigurationManager.AppSettings("moneda_mn") & " " & Format(S_Total * Val(System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
            lbDolares.Text = System.Configuration.ConfigurationManager.AppSettings("moneda_me") & " " & Format(D_Total * Val(System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
            S_Total = Format((S_Total * Val(System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos"))), "n")
            D_Total = Format((D_Total * Val(System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos"))), "n")
        End If


        ' With no payment rows, Impuesto keeps the sum of the rows' tax.
        If Tabla_FPV.Rows.Count > 0 Then
            ' When a gift card payment is present, tax is always recomputed from S_Total, without
            ' the exempt check below. With IGV 18, a total of 118 gives 118 - 100 = 18.
            Dim drArray() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='" & System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") & "'")
            If drArray.Length > 0 Then
                IGV_Adelantado = 0
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Impuesto = Math.Round(S_Total - (S_Total / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                Else
                    Impuesto = S_Total - (S_Total / (1 + (IGV / 100)))
                End If
            Else

                IGV_Adelantado = 0
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Impuesto = Math.Round(S_Total - (S_Total / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                Else
                    ' On the unrounded path, tax becomes zero when the exempt sum exceeds the
                    ' total.
                    If T_Inafecto > S_Total Then
                        Impuesto = 0
                    Else
                        Impuesto = S_Total - (S_Total / (1 + (IGV / 100)))

                    End If

                End If


            End If

        End If


        ' Total adds the row sums to the recomputed tax. S_Total and D_Total are then set back to
        ' the totals without vouchers, which is what callers read.
        Total = T_Afecto + T_Inafecto + Impuesto
        S_Total = S_Total_Soles_SD
        D_Total = D_Total_Dolares_SD
    End Sub

    ''' <summary>
    ''' Recomputes T_Afecto and T_Inafecto by applying txtDsctoPorc to each taxed line and removing
    ''' IGV; every row adds its total_inafecto. A subtotal of 118 with 10% off and IGV 18 gives
    ''' 106.2 / 1.18 = 90. With rounding on, each line is rounded before summing, so the sum can
    ''' differ by cents from rounding the total.
    ''' </summary>
    Public Sub Carcular_Afecto_InAfecto()
        T_Afecto = 0
        T_Inafecto = 0
        For Each dr As DataRow In Tabla.Rows
            If dr("flag_inafecto") = "S" Then
                T_Afecto += 0.0
                T_Inafecto += dr("total_inafecto")
            Else
                Dim Producto_NoVestir As Decimal = 0

                Producto_NoVestir = dr("importe_subtotal") - ((txtDsctoPorc.EditValue / 100) * dr("importe_subtotal"))
                If System.Configuration.ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    T_Afecto += Math.Round(Producto_NoVestir / (1 + (IGV / 100)), 2, MidpointRounding.AwayFromZero)

                Else
                    T_Afecto += Producto_NoVestir / (1 + (IGV / 100))

                End If

                T_Inafecto += dr("total_inafecto")
            End If
        Next

    End Sub

    ''' <summary>
    ''' Splits the screen width, less 80 pixels, evenly across thirteen buttons. On a 1920 pixel
    ''' screen, 1840 / 13 is about 141.54, which Convert.ToInt32 rounds to 142.
    ''' </summary>
    Public Sub Ordenar_Botones()
        Dim screenX As Integer = My.Computer.Screen.Bounds.Width
        Dim Ancho As Decimal
        Ancho = (screenX - 80) / 13

        btnProducto.LargeWidth = Convert.ToInt32(Ancho)
        btnVendedor.LargeWidth = Convert.ToInt32(Ancho)
        btnCliente.LargeWidth = Convert.ToInt32(Ancho)
        btnCobrar.LargeWidth = Convert.ToInt32(Ancho)
        btnNuevo.LargeWidth = Convert.ToInt32(Ancho)
        btnPorcDescuento.LargeWidth = Convert.ToInt32(Ancho)
        btnVtaPersonal.LargeWidth = Convert.ToInt32(Ancho)
        btnSeparacionGuardar.LargeWidth = Convert.ToInt32(Ancho)
        btnSeparacionListar.LargeWidth = Convert.ToInt32(Ancho)
        btnGuardarDetalle.LargeWidth = Convert.ToInt32(Ancho)
        btnRecuperarDetalle.LargeWidth = Convert.ToInt32(Ancho)
        btnEliminar.LargeWidth = Convert.ToInt32(Ancho)
        btnSalir.LargeWidth = Convert.ToInt32(Ancho)

    End Sub

    ''' <summary>
    ''' When flag_touch_panel is off, the quantity, gift quantity and unit price cells use the
    ''' txtDecimal editor; when it is on, those columns keep their current editors.
    ''' </summary>
    Public Sub Validar_TouchPanel()
        If System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then
        Else
            colCantidad.ColumnEdit = txtDecimal
            colCantidadRegalo.ColumnEdit = txtDecimal
            colPrecioUnitario.ColumnEdit = txtDecimal
        End If

    End Sub

End Class
