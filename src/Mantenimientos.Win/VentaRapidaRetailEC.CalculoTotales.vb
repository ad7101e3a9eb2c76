' Recalculates the quick-sale totals from the item rows in Tabla and the discount tables, then
' shows them in the currency labels. Actualizar_Labels is the main path. It sums the affected and
' unaffected amounts per line and works out the global or manual discount as both an amount and a
' percentage. It then subtracts points, vouchers and the discount, converts with the configured
' exchange rate and finally extracts the IGV tax. Form fields such as S_Total, T_Afecto,
' T_Inafecto, Impuesto and Total carry the results, and Carcular_Afecto_InAfecto overwrites
' T_Afecto and T_Inafecto with a tax-free split based on the current discount percentage.
Imports Utilitarios
Imports System.Math
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Reportes.Win
Imports System.Data.SqlClient
Imports SPM
Imports RabbitMQ.Client
Imports Newtonsoft.Json
Imports System.Configuration
Imports System.Configuration.ConfigurationManager
Imports RabbitMQ


Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' All accumulators are reset first because they are form fields that keep their values between
    ''' calls; without this, a second call would add onto the previous figures.
    ''' </summary>
    Public Sub Actualizar_Labels()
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

        Dim Glosa_Dscto_Global As String = ""
        Dim V_Afecto_Dscto As Decimal
        Dim V_Inafecto_Dscto As Decimal


        For Each row As DataRow In Tabla.Rows

            ' Copies the motor id and description from the analysed discount table onto each line
            ' whose discount text matches it; this is skipped when that table has not been loaded.
            If Not IsNothing(TBAnalizadoHD) Then
                For Each dRowDscto As DataRow In TBAnalizadoHD.Rows
                    If row("GLOSA_DESCUENTO") = dRowDscto("DESCRIPCION") Then
                        row("idmotor") = dRowDscto("IDMOTOR")
                        row("glosa_descuento1") = dRowDscto("DESCRIPCION")
                    End If
                Next
            End If

            ' i counts matching global discounts for this line only, so the cascade restarts on
            ' each row.
            Dim i As Integer = 0
            ' S_Total collects only the affected part of each line; unaffected amounts go to
            ' T_Inafecto and are added back later in Total_Sin_Impuesto and Total.
            S_Total = S_Total + (row("importe_total") - row("total_inafecto"))
            T_Afecto = T_Afecto + Math.Round(row("importe_total"), 2, MidpointRounding.AwayFromZero)
            T_Inafecto = T_Inafecto + row("total_inafecto")

            ' Only lines whose category and season both appear in the voucher tables count toward
            ' S_Total_Prendas_Vestir.
            For Each dRow As DataRow In TBValesXAplicarCategoria.Rows
                If row("idcategoria") = dRow("idcategoria") Then

                    For Each dRowTemp As DataRow In TBValesXAplicarTemporada.Rows
                        If row("TemporadaIdItem") = dRowTemp("idtemporada") Then

                            If tmpTBDsctoGlobal.Rows.Count > 0 Then
                                For Each drowDsctoGlobal As DataRow In tmpTBDsctoGlobal.Rows
                                    If drowDsctoGlobal("idmotor") = cbDescuentosGlobales.EditValue Then
                                        CodigoGlobal = drowDsctoGlobal("idmotor")
                                        i = i + 1
                                        ' The first matching discount applies to the line amount
                                        ' and remembers the result; each further one applies to
                                        ' that remembered result and replaces its contribution. So
                                        ' 100 with 10% then 20% first adds 90, then swaps it for
                                        ' 72. Decimal.Round here rounds halves to even, unlike the
                                        ' AwayFromZero rounding used elsewhere.
                                        If i = 1 Then
                                            S_Total_Prendas_Vestir2 = Decimal.Round(row("importe_total") * ((100 - drowDsctoGlobal("Descuento")) / 100), 2)
                                            S_Total_Prendas_Vestir = S_Total_Prendas_Vestir + Decimal.Round(row("importe_total") * ((100 - drowDsctoGlobal("Descuento")) / 100), 2)
                                        Else
                                            S_Total_Prendas_Vestir = S_Total_Prendas_Vestir - S_Total_Prendas_Vestir2 + Decimal.Round((S_Total_Prendas_Vestir2) * ((100 - drowDsctoGlobal("Descuento")) / 100), 2)
                                            S_Total_Prendas_Vestir2 = Decimal.Round((S_Total_Prendas_Vestir2) * ((100 - drowDsctoGlobal("Descuento")) / 100), 2)
                                        End If

                                    End If

                                Next

                                ' With payment type V, the manual percentage is also added on top
                                ' of any global-discount result.
                                If rgPagaCon.EditValue = "V" Then
                                    S_Total_Prendas_Vestir = S_Total_Prendas_Vestir + (row("importe_total") * ((100 - txtDsctoPorc.EditValue) / 100))
                                End If

                            Else
                                S_Total_Prendas_Vestir = S_Total_Prendas_Vestir + (row("importe_total") * ((100 - txtDsctoPorc.EditValue) / 100))
                            End If
                            ' Stops at the first matching season, so one category row adds the
                            ' line only once.
                            Exit For
                        End If
                    Next
                End If
            Next

        Next

        S_Total = Math.Round(S_Total, 2, MidpointRounding.AwayFromZero)

        ' When the discount was entered as an amount, the percentage is derived from it, e.g. 10
        ' off 300 gives 3.33 with rounding on; without rounding, a zero amount leaves the earlier
        ' percentage untouched.
        If Flag_Dscto_Precio = "S" Then
            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                txtDsctoPorc.EditValue = Math.Round(((txtDsctoPrecio.EditValue / S_Total) * 100), 2, MidpointRounding.AwayFromZero)
            Else
                If txtDsctoPrecio.EditValue <> 0.0 Then
                    txtDsctoPorc.EditValue = ((txtDsctoPrecio.EditValue / S_Total) * 100)
                End If
            End If
        Else
            ' Otherwise the percentage drives the discount amount.
            If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                txtDsctoPrecio.EditValue = Math.Round(((txtDsctoPorc.EditValue / 100) * S_Total), 2, MidpointRounding.AwayFromZero)
            Else
                Dim i As Integer = 0
                ' Selected global discounts cascade over S_Total, each storing its own
                ' importe_descuento and adding its TipoDescuento to the label text. For 200 with
                ' 10% then 5%, the first leaves 180 (discount 20) and the second leaves 171
                ' (discount 9). After two or more matches, both V_ variables hold the final value.
                For Each drowDsctoGlobal As DataRow In tmpTBDsctoGlobal.Rows
                    If drowDsctoGlobal("idmotor") = cbDescuentosGlobales.EditValue Then
                        i = i + 1
                        If i = 1 Then
                            V_Afecto_Dscto = Decimal.Round(S_Total * ((100 - drowDsctoGlobal("Descuento")) / 100), 2)
                            drowDsctoGlobal("importe_descuento") = Decimal.Round(S_Total - (S_Total * ((100 - drowDsctoGlobal("Descuento")) / 100)), 2)
                            V_Inafecto_Dscto = Decimal.Round(S_Total * ((100 - drowDsctoGlobal("Descuento")) / 100), 2)
                            Glosa_Dscto_Global = Glosa_Dscto_Global & drowDsctoGlobal("TipoDescuento") & " | "
                        Else
                            V_Inafecto_Dscto = Decimal.Round((V_Afecto_Dscto) * ((100 - drowDsctoGlobal("Descuento")) / 100), 2)
                            drowDsctoGlobal("importe_descuento") = Decimal.Round(V_Afecto_Dscto - ((V_Afecto_Dscto) * ((100 - drowDsctoGlobal("Descuento")) / 100)), 2)
                            V_Afecto_Dscto = Decimal.Round((V_Afecto_Dscto) * ((100 - drowDsctoGlobal("Descuento")) / 100), 2)
                            Glosa_Dscto_Global = Glosa_Dscto_Global & drowDsctoGlobal("TipoDescuento") & " | "
                        End If

                    End If
                Next

                ' With one match the amount comes from V_Afecto_Dscto, with several from
                ' V_Inafecto_Dscto; a combo value of 0 clears the discount and its message.
                If tmpTBDsctoGlobal.Rows.Count > 0 Then
                    If cbDescuentosGlobales.EditValue <> 0 Then
                        If i = 1 Then
                            txtDsctoPrecio.EditValue = S_Total - V_Afecto_Dscto
                            If V_Afecto_Dscto > 0 Then
                                ' The ratio is scaled without rounding, so fractional
                                ' percentages are kept: 15/200 = 0.075 gives 7.5.
                                txtDsctoPorc.EditValue = (txtDsctoPrecio.EditValue / S_Total) * 100
                            End If
                        Else
                            txtDsctoPrecio.EditValue = S_Total - V_Inafecto_Dscto
                            If V_Inafecto_Dscto > 0 Then
                                txtDsctoPorc.EditValue = (txtDsctoPrecio.EditValue / S_Total) * 100
                            End If
                        End If
                    Else
                        txtDsctoPrecio.EditValue = 0.0
                        txtDsctoPorc.EditValue = 0.0
                        lblMensajeDescuento.Text = ""
                    End If
                Else
                    ' Without global discounts, the amount is zeroed only when no agreement is
                    ' selected and porc_descuento_editado is negative; otherwise it follows the
                    ' current percentage, unrounded.
                    If cbConvenios.EditValue = 0 And porc_descuento_editado < 0 Then
                        txtDsctoPrecio.EditValue = 0.0
                        txtDsctoPorc.EditValue = 0.0
                        lblMensajeDescuento.Text = ""
                    Else
                        txtDsctoPrecio.EditValue = (txtDsctoPorc.EditValue / 100) * S_Total
                    End If
                End If

                ' Drops the trailing three-character separator, so "A | B | " becomes "A | B".
                If Glosa_Dscto_Global <> "" Then lblMensajeDescuento.Text = Glosa_Dscto_Global.Substring(0, Glosa_Dscto_Global.Length - 3) Else lblMensajeDescuento.Text = ""

            End If
        End If

        ' Val yields 0 for non-numeric text, so an empty points box leaves S_Total unchanged.
        If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then S_Total = S_Total - Val(txtPuntosAplicados.EditValue)

        ' With the inter-company setting on, total_vale acts as a percentage that becomes the
        ' discount amount subtracted below; otherwise it is an amount taken straight off S_Total.
        If total_vale > 0 Then
            If ConfigurationManager.AppSettings("pc_flag_entre_empresas") Then
                txtDsctoPrecio.EditValue = Math.Round((total_vale / 100) * S_Total, 2, MidpointRounding.AwayFromZero)
                txtDsctoPorc.EditValue = total_vale
            Else
                S_Total = S_Total - total_vale
            End If
        End If

        ' The discount amount is taken off last, after points and vouchers.
        S_Total = S_Total - txtDsctoPrecio.EditValue

        Dim Total_Sin_Impuesto As Decimal = 0
        Dim Total_Sin_Impuesto_Dolares As Decimal = 0
        ' S_Total excludes unaffected amounts, so they are added back for the displayed total.
        Total_Sin_Impuesto = S_Total + T_Inafecto

        ' When no exchange rate is configured, both dollar figures stay at 0.
        If Val(ConfigurationManager.AppSettings("tipo_cambio_pos")) > 0 Then
            D_Total = S_Total / Val(ConfigurationManager.AppSettings("tipo_cambio_pos"))
            Total_Sin_Impuesto_Dolares = Total_Sin_Impuesto / Val(ConfigurationManager.AppSettings("tipo_cambio_pos"))
        Else
            D_Total = 0
        End If

        If rgMoneda.EditValue = "01" Then
            lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") + " " + Format(S_Total, "n")
            lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") + " " + Format(D_Total, "n")

            ' These assignments replace the two just made, so the labels show totals that include
            ' unaffected amounts.
            lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") + " " + Format(Total_Sin_Impuesto, "n")
            lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") + " " + Format(Total_Sin_Impuesto_Dolares, "n")
        Else
            ' For currency 02, amounts are multiplied by the exchange rate, and S_Total and
            ' D_Total are reassigned from the "n" formatted text, which rounds them to two
            ' decimals.
            If rgMoneda.EditValue = "02" Then
                lbSoles.Text = ConfigurationManager.AppSettings("moneda_mn") + " " + Format(S_Total * Val(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
                lbDolares.Text = ConfigurationManager.AppSettings("moneda_me") + " " + Format(D_Total * Val(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")

                S_Total = Format(S_Total * Val(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
                D_Total = Format(D_Total * Val(ConfigurationManager.AppSettings("tipo_cambio_pos")), "n")
            End If
        End If

        ' Tax is worked out only when payment rows exist; otherwise Impuesto keeps the 0 set at
        ' the start.
        If Tabla_FPV.Rows.Count > 0 Then
            Dim row_FPV_GC() As DataRow = Tabla_FPV.Select("codigo_forma_pagoventa='" + ConfigurationManager.AppSettings("codigo_gift_card_pos") + "'")
            If row_FPV_GC.Length > 0 Then
                IGV_Adelantado = 0
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    ' S_Total is treated as tax-inclusive: with IGV 18, a total of 118 yields 118
                    ' - 100 = 18.
                    Impuesto = Math.Round(S_Total - (S_Total / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                Else
                    Impuesto = S_Total - (S_Total / (1 + (IGV / 100)))
                End If
            Else
                IGV_Adelantado = 0
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    Impuesto = Math.Round(S_Total - (S_Total / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                Else
                    ' In the unrounded mode, no tax is charged when unaffected amounts exceed the
                    ' remaining affected total.
                    If T_Inafecto > S_Total Then
                        Impuesto = 0
                    Else
                        Impuesto = S_Total - (S_Total / (1 + (IGV / 100)))
                    End If
                End If
            End If
        End If

        ' Net total plus unaffected amounts: 118 with tax 18 and 50 unaffected gives 150.
        Total = (S_Total - Impuesto) + T_Inafecto
    End Sub

    ''' <summary>
    ''' Recomputes T_Afecto and T_Inafecto from the lines, replacing the gross values set in
    ''' Actualizar_Labels. Unaffected lines add only total_inafecto; other lines add their
    ''' discounted subtotal without IGV, plus any total_inafecto.
    ''' </summary>
    Public Sub Carcular_Afecto_InAfecto()

        T_Afecto = 0
        T_Inafecto = 0

        For Each drow As DataRow In Tabla.Rows

            Dim T_Inafecto_Dscto As Decimal

            If drow("flag_inafecto") = "S" Then
                T_Afecto = T_Afecto + 0.0
                T_Inafecto = T_Inafecto + drow("total_inafecto")
            Else
                T_Inafecto_Dscto = 0
                ' Applies the current manual percentage; e.g. a subtotal of 118 at 0% with IGV 18
                ' adds 100 to T_Afecto.
                T_Inafecto_Dscto = drow("importe_subtotal") - ((txtDsctoPorc.EditValue / 100) * drow("importe_subtotal"))
                If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then
                    T_Afecto = T_Afecto + Math.Round((T_Inafecto_Dscto / (1 + (IGV / 100))), 2, MidpointRounding.AwayFromZero)
                Else
                    T_Afecto = T_Afecto + (T_Inafecto_Dscto / (1 + (IGV / 100)))
                End If
                T_Inafecto = T_Inafecto + drow("total_inafecto")
            End If

        Next

    End Sub

    Public Sub Ordenar_Botones()

        Dim Ancho_Monitor As Integer = My.Computer.Screen.Bounds.Width
        ' Keeps 80 pixels back from the primary screen width and splits the rest into 13 equal
        ' widths, one per button below. A 1920-pixel screen gives 1840 / 13 ≈ 141.5, converted to
        ' 142.
        Dim Divison_Monitor_Btn As Decimal = (Ancho_Monitor - 80) / 13

        btnProducto.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnVendedor.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnCliente.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnCobrar.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnNuevo.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnPorcDescuento.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnVtaPersonal.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnSeparacionGuardar.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnSeparacionListar.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnGuardarDetalle.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnRecuperarDetalle.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnEliminar.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
        btnSalir.LargeWidth = Convert.ToInt32(Divison_Monitor_Btn)
    End Sub

    Public Sub Validar_TouchPanel()
        ' In touch mode the column editors are left unchanged; otherwise quantity, gift quantity
        ' and unit price use the txtDecimal editor.
        If ConfigurationManager.AppSettings("flag_touch_panel") = True Then

        Else
            colCantidad.ColumnEdit = txtDecimal
            colCantidadRegalo.ColumnEdit = txtDecimal
            colPrecioUnitario.ColumnEdit = txtDecimal
        End If
    End Sub

End Class
