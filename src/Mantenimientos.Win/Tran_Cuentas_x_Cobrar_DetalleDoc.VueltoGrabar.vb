' Works out a sale's totals, tax, payment sums and change for this collection form, then saves the
' payment. ActualizarLabels turns the item table Tabla into the discounted total S_Total and its
' tax. ActualizarLabelsPago compares the payment table Tabla_FPV with S_Total to find what is
' still due and the change, so it relies on ActualizarLabels having run first. Grabar validates,
' refreshes the payment figures, prepares a cash-box entry when cash was taken, and has Vuelto add
' the change as a negative "000" row. It then builds one movement per nonzero payment row, saves
' them through Documento_Caja_BL, and forwards referenced rows and gift-card payments to the
' central site.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class Tran_Cuentas_x_Cobrar_DetalleDoc
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Writes the change owed into Tabla_FPV as a negative payment row, so the saved payment rows
    ''' net to the sale total. ActualizarLabelsPago runs first so that SCambio is current.
    ''' </summary>
    Public Sub Vuelto()
        ActualizarLabelsPago()

        For Each Fila As DataRow In Tabla_FPV.Rows

            ' Only the first "000" row is updated. Calling Vuelto again, as Grabar does through
            ' GrabarMovimiento, overwrites the amount instead of adding a second change row.
            If Fila("codigo_forma_pagoventa") = "000" Then

                ' Format gives text, and negating it turns it back into a number, rounded to the
                ' format's decimals. For example, SCambio 20 is stored as -20.
                Fila("importe") = -Format(SCambio, "n")
                Fila("importe_total") = -Format(SCambio, "n")

                Exit Sub
            End If
        Next

        Dim NuevaFila As DataRow
        NuevaFila = Tabla_FPV.NewRow()

        ' No "000" row exists yet, so a new one is built. Every column is filled, using empty
        ' text, zero or DBNull, so GrabarMovimiento can read each field without a missing value.
        NuevaFila("codigo_forma_pagoventa") = "000"

        NuevaFila("codigo_moneda") = "01"
        NuevaFila("forma_pagoventa") = "VUELTO EFECTIVO S/."
        NuevaFila("abreviado") = "VUELTO S/."
        NuevaFila("importe_total") = -Format(SCambio, "n")
        NuevaFila("importe") = -Format(SCambio, "n")
        NuevaFila("nc_documento") = ""
        NuevaFila("nc_fecha") = DBNull.Value
        NuevaFila("nc_importe_total") = 0.0
        NuevaFila("nc_saldo") = 0.0
        NuevaFila("nc_diferencia") = 0.0
        NuevaFila("nc_origen") = ""
        NuevaFila("codigo_movimiento_caja_ref") = 0
        NuevaFila("codigo_transaccion_ref") = 0
        NuevaFila("flag_nc_otro_pos") = "N"
        NuevaFila("gift_card") = ""
        NuevaFila("gift_fecha") = DBNull.Value
        NuevaFila("gift_importe_total") = 0.0
        NuevaFila("gift_saldo") = 0.0
        NuevaFila("gift_diferencia") = 0.0
        Tabla_FPV.Rows.Add(NuevaFila)

        ' Hides the change row from GridView1. It stays in Tabla_FPV and is still saved.
        GridView1.Columns("codigo_forma_pagoventa").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Value, DBNull.Value, "[codigo_forma_pagoventa]<>'000'")

    End Sub
    ''' <summary>
    ''' Sums the item rows into the gross total, then applies the percentage in txtDscto. The tax is
    ''' taken out as the part already included in the total. Example with IGV 18: rows of 100 and 50
    ''' with a 10% discount give Dcto 15 and S_Total 135, so Impuesto is 135 - 135/1.18 = 20.59 and
    ''' Total is 114.41.
    ''' </summary>
    Public Sub ActualizarLabels()

        S_Total = 0
        D_Total = 0
        Impuesto = 0

        Dcto = 0
        Total = 0

        T_Afecto = 0
        T_Inafecto = 0

        IGV_Adelantado = 0
        Imp_Adelantado = 0

        For Each Fila As DataRow In Tabla.Rows

            S_Total = S_Total + Fila("importe_total")
            T_Afecto = T_Afecto + Fila("total_afecto")
            T_Inafecto = T_Inafecto + Fila("total_inafecto")

        Next
        Dcto = (txtDscto.EditValue / 100) * S_Total
        S_Total = S_Total - Dcto

        ' TipoCambio divides the total, so it must be nonzero. At 3.5, S_Total 135 gives D_Total
        ' 38.57.
        D_Total = S_Total / TipoCambio

        lbSoles.Text = "S/. " + Format(S_Total, "n")
        lbDolares.Text = "$ " + Format(D_Total, "n")

        ' The gift-card payment code comes from the setting codigo_gift_card_pos and is placed
        ' inside the Select filter text.
        Dim Fila_Gift_Card As DataRow() = Tabla_FPV.Select("codigo_forma_pagoventa='" + System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") + "'")

        If Fila_Gift_Card.Length > 0 Then

            ' With the setting at "S", all included tax counts as Impuesto, just as when no gift
            ' card is used.
            If System.Configuration.ConfigurationManager.AppSettings("flag_gift_card_no_bv_ft_pos") = "S" Then

                IGV_Adelantado = 0
                Impuesto = S_Total - (S_Total / (1 + (IGV / 100)))

            Else

                Imp_Adelantado = 0
                Dim IGvNo, IGvSi As Decimal

                For Each fila As DataRow In Fila_Gift_Card
                    Imp_Adelantado = Imp_Adelantado + fila("importe_total")
                Next

                ' Otherwise only the part not paid by gift card carries Impuesto, and the rest of
                ' the included tax goes to IGV_Adelantado. Example with IGV 18: S_Total 118 with a
                ' 59 gift card gives IGvNo 59 and IGvSi 18, so Impuesto is 9 and IGV_Adelantado is
                ' 9.
                IGvNo = S_Total - Imp_Adelantado
                IGvSi = S_Total - (S_Total / (1 + (IGV / 100)))


                If IGvNo > 0 Then

                    Impuesto = IGvNo - (IGvNo / (1 + (IGV / 100)))
                    IGV_Adelantado = IGvSi - Impuesto

                Else

                    ' If the gift cards cover the whole total, all the included tax goes to
                    ' IGV_Adelantado.
                    Impuesto = 0
                    IGV_Adelantado = IGvSi
                End If

            End If

        Else

            IGV_Adelantado = 0
            Impuesto = S_Total - (S_Total / (1 + (IGV / 100)))

        End If

        Total = S_Total - Impuesto

    End Sub
    ''' <summary>
    ''' Splits the payment rows by method, adds Pago_Anterior, and compares the result with S_Total.
    ''' This yields either an amount still to receive or the change to give back. The results are
    ''' shown in soles and dollars.
    ''' </summary>
    Public Sub ActualizarLabelsPago()

        SPago = 0
        DPago = 0

        SCambio = 0
        DCambio = 0

        P_Efectivo = 0
        P_NC = 0
        P_Gift = 0
        P_TC = 0

        SRecibir = s_recibir.Text
        DRecibir = d_recibir.Text


        ' Anything that is not cash ("001"), credit note ("004") or the configured gift-card code
        ' is added to P_TC. The change row "000" that Vuelto adds is left out.
        For Each Fila As DataRow In Tabla_FPV.Rows

            If Fila("codigo_forma_pagoventa") = "001" Then

                P_Efectivo = P_Efectivo + Fila("importe_total")

            ElseIf Fila("codigo_forma_pagoventa") = "004" Then

                P_NC = P_NC + Fila("importe_total")

            ElseIf Fila("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then

                P_Gift = P_Gift + Fila("importe_total")

            ElseIf Fila("codigo_forma_pagoventa") = "000" Then

            Else

                P_TC = P_TC + Fila("importe_total")

            End If

        Next


        SPago = Pago_Anterior + P_Efectivo + P_NC + P_TC + P_Gift

        ' Change is only kept when it is smaller than the cash received. Example: total 100 paid
        ' with 120 cash gives change 20. Paid with a 120 card and no cash, the 20 is at least
        ' P_Efectivo (0), so the change becomes 0.
        If SPago >= S_Total Then

            SRecibir = 0.0
            SCambio = SPago - S_Total

            If SCambio >= P_Efectivo Then

                SCambio = 0.0

            End If

        Else

            ' When the payment falls short, the amount still due is shown and no change is given.
            SRecibir = S_Total - SPago
            SCambio = 0.0

        End If

        DPago = SPago / TipoCambio
        DCambio = SCambio / TipoCambio
        DRecibir = SRecibir / TipoCambio

        s_pago.Text = Format(SPago, "n")
        d_pago.Text = Format(DPago, "n")

        s_cambio.Text = Format(SCambio, "n")
        d_cambio.Text = Format(DCambio, "n")

        s_recibir.Text = Format(SRecibir, "n")
        d_recibir.Text = Format(DRecibir, "n")

    End Sub
    ''' <summary>
    ''' Fails only when Tabla_FPV has no rows. It then shows an alert and resets the panel to its
    ''' default state through Validar_PanelCobranza(False, 0).
    ''' </summary>
    Public Function Validar() As Boolean
        If Tabla_FPV.Rows.Count = 0 Then

            AlertControl1.Show(Me, "Error", "No ha ingresado el pago aun", "error", My.Resources.problema)
            Validar_PanelCobranza(False, 0)

            Return False
        Else

            Return True

        End If

    End Function
    ''' <summary>
    ''' With Btn True, keeps only the pressed payment button checked. Tipo_Btn 1 is soles cash, 2 is
    ''' dollar cash, 3 is card (which also shows lbTarjeta), 4 is credit note and 5 is gift card.
    ''' Values outside 1 to 5 only reset the title and hide lbTarjeta. With Btn False, it
    ''' recalculates both totals and goes back to soles cash.
    ''' </summary>
    Public Sub Validar_PanelCobranza(ByVal Btn As Boolean, ByVal Tipo_Btn As Integer)

        DockPanel1.Text = "Cobranza"
        lbTarjeta.Visible = False

        If Btn = True Then

            If Tipo_Btn = 1 Then

                btnEfectivoDolares.Checked = False
                btnTarjetaCredito.Checked = False
                btnNotaCredito.Checked = False
                btnGiftCard.Checked = False


                ' The flag_touch_panel setting text is converted to Boolean, so it has to hold a
                ' value that converts, such as True or False.
                If System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then

                    txtImporte_TouchPanel.EditValue = 0.0
                    txtImporte_TouchPanel.popTexto.ShowPopup()

                Else

                    txtImporte.EditValue = 0.0
                    txtImporte.Focus()

                End If

            ElseIf Tipo_Btn = 2 Then

                btnEfectivoSoles.Checked = False
                btnTarjetaCredito.Checked = False
                btnNotaCredito.Checked = False
                btnGiftCard.Checked = False


                If System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then

                    txtImporte_TouchPanel.EditValue = 0.0
                    txtImporte_TouchPanel.popTexto.ShowPopup()

                Else

                    txtImporte.EditValue = 0.0
                    txtImporte.Focus()

                End If

            ElseIf Tipo_Btn = 3 Then

                btnEfectivoSoles.Checked = False
                btnEfectivoDolares.Checked = False
                btnNotaCredito.Checked = False
                btnGiftCard.Checked = False

                lbTarjeta.Visible = True

            ElseIf Tipo_Btn = 4 Then

                btnEfectivoSoles.Checked = False
                btnEfectivoDolares.Checked = False
                btnTarjetaCredito.Checked = False
                btnGiftCard.Checked = False

            ElseIf Tipo_Btn = 5 Then

                btnEfectivoSoles.Checked = False
                btnEfectivoDolares.Checked = False
                btnTarjetaCredito.Checked = False
                btnNotaCredito.Checked = False

            End If

        Else

            ActualizarLabels()
            ActualizarLabelsPago()
            lbTarjeta.Visible = False
            btnEfectivoSoles.Checked = True
            btnEfectivoDolares.Checked = False
            btnTarjetaCredito.Checked = False
            btnNotaCredito.Checked = False
            btnGiftCard.Checked = False

            If System.Configuration.ConfigurationManager.AppSettings("flag_touch_panel") Then

                txtImporte_TouchPanel.EditValue = 0.0

            Else

                txtImporte.EditValue = 0.0
                txtImporte.Focus()

            End If

        End If

    End Sub
    ''' <summary>
    ''' The order of steps matters. The payment figures are refreshed before the cash entry is
    ''' prepared, and GrabarMovimiento adds the change row before the movements are saved together
    ''' with BE_Mov_CajaVenta. The central-site and gift-card steps run only after a successful
    ''' local save. Me.Tag "1" lets the caller tell a saved close from a cancelled one.
    ''' </summary>
    Public Sub Grabar()

        If Validar() = True Then

            BE.Codigo_Movimiento_Caja = _Codigo_Movimiento_Caja
            Fecha = Now()

            ActualizarLabelsPago()

            If P_Efectivo > 0.0 Then

                GrabarMovimiento_CajaVenta()

            Else

                ' Without cash, the cash-box entry is marked not to be saved, but it is still
                ' passed to NuevoMovimiento.
                BE_Mov_CajaVenta.Grabar = False

            End If

            GrabarMovimiento()

            If Documento_Caja_BL.NuevoMovimiento(BE, BE_Mov_CajaVenta) Then


                GrabarMovimiento_Central(Codigo_Movimiento_Caja)

                Dim Fila_Gift_Card As DataRow() = Tabla_FPV.Select("codigo_forma_pagoventa='" + System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") + "'")

                If Fila_Gift_Card.Length > 0 Then
                    Enviar_PagoGiftCard_Central()
                End If

                Ticket()

                AlertControl1.Show(Me, "Registro Grabado", "Se grabo el pago", "Ok", My.Resources.ok)

                Me.Tag = "1"
                Me.Close()

            Else

                AlertControl1.Show(Me, "Error", "No se grabo el pago", "error", My.Resources.problema)

            End If

        End If

    End Sub
    ''' <summary>
    ''' Rows with a zero importe_total are skipped, and the negative change row is included.
    ''' Contador is a field that is not reset here, so sequence numbers continue from its current
    ''' value.
    ''' </summary>
    Public Sub GrabarMovimiento()

        Vuelto()

        Dim LD As List(Of Documento_Caja_BE.MovimientoBE) = New List(Of Documento_Caja_BE.MovimientoBE)
        Dim DCO As Documento_Caja_BE.MovimientoBE

        Fecha_Pago = deFecha.EditValue

        For Each Fila As DataRow In Tabla_FPV.Rows

            If Fila("importe_total") <> 0.0 Then

                DCO = New Documento_Caja_BE.MovimientoBE

                Contador = Contador + 1

                DCO.Secuencia_Movimiento = Contador

                DCO.Fecha = Fecha_Pago
                DCO.Tipo_Cambio = TipoCambio

                DCO.Codigo_Forma_PagoVenta = Fila("codigo_forma_pagoventa")
                DCO.Codigo_Moneda = Fila("codigo_moneda")

                ' The saved amount comes from the importe column, while the zero test above uses
                ' importe_total. NC and gift-card balances are taken from the *_diferencia
                ' columns.
                DCO.Importe_Total = Fila("importe")
                DCO.NC_Documento = Fila("nc_documento")

                ' A DBNull date becomes Nothing, because the DataRow value cannot be assigned
                ' directly.
                If Fila("nc_fecha") Is DBNull.Value Then

                    DCO.NC_Fecha = Nothing

                Else

                    DCO.NC_Fecha = Fila("nc_fecha")

                End If

                DCO.NC_Saldo = Fila("nc_diferencia")

                DCO.NC_Origen = Fila("nc_origen")
                DCO.Codigo_Movimiento_Caja_Ref = Fila("codigo_movimiento_caja_ref")
                DCO.Codigo_Transaccion_Ref = Fila("codigo_transaccion_ref")
                DCO.Flag_NC_Otro_Pos = Fila("flag_nc_otro_pos")

                DCO.Gift_Card = Fila("gift_card")
                DCO.Gift_Saldo = Fila("gift_diferencia")

                If Fila("gift_fecha") Is DBNull.Value Then

                    DCO.Gift_Fecha = Nothing

                Else

                    DCO.Gift_Fecha = Fila("gift_fecha")

                End If

                LD.Add(DCO)
            End If

        Next

        BE.Movimientos = LD

    End Sub
    ''' <summary>
    ''' Records only the cash kept in the box: cash received minus change. Example: 120 cash with 20
    ''' change gives an Importe of 100.
    ''' </summary>
    Public Sub GrabarMovimiento_CajaVenta()

        ActualizarLabelsPago()

        BE_Mov_CajaVenta.Grabar = True
        BE_Mov_CajaVenta.Codigo_Banco = System.Configuration.ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CajaVenta.Cuenta_Banco = System.Configuration.ConfigurationManager.AppSettings("cuenta_banco")

        BE_Mov_CajaVenta.Fecha = Now()
        BE_Mov_CajaVenta.Glosa = "INGRESO DE DINERO POR VENTA"
        BE_Mov_CajaVenta.Codigo_Moneda = "01"
        BE_Mov_CajaVenta.Codigo_Tipo_MovimientoCaja = "001"
        BE_Mov_CajaVenta.Tipo_Cambio = TipoCambio
        BE_Mov_CajaVenta.Indicador = "1"
        BE_Mov_CajaVenta.Importe = P_Efectivo - SCambio

    End Sub
    ''' <summary>
    ''' Sends one central-site movement for each payment row with a positive codigo_transaccion_ref
    ''' and a nonzero importe_total. BE_Central and BECierreCaja are reused across iterations.
    ''' </summary>
    Public Sub GrabarMovimiento_Central(ByVal Codigo_Movimiento_Caja As Integer)

        Dim Fila_Ref_pos_Central As DataRow() = Tabla_FPV.Select("codigo_transaccion_ref>0")

        If Fila_Ref_pos_Central.Length > 0 Then
            For Each Fila As DataRow In Fila_Ref_pos_Central
                If Fila("importe_total") <> 0.0 Then
                    BE_Central.Codigo_Transaccion = Fila("codigo_transaccion_ref")

                    Dim LD As List(Of Documento_Caja_Sede_Central_BE.MovimientoBE) = New List(Of Documento_Caja_Sede_Central_BE.MovimientoBE)
                    Dim DCO As Documento_Caja_Sede_Central_BE.MovimientoBE

                    DCO = New Documento_Caja_Sede_Central_BE.MovimientoBE

                    DCO.Movimiento = 1
                    DCO.Fecha = Fecha_Pago
                    DCO.Importe = Fila("importe")
                    DCO.Importe_MN = Fila("importe")
                    ' The foreign-currency amount is the local amount divided by the exchange
                    ' rate. For example, 350 at 3.5 gives 100.
                    DCO.Importe_ME = Fila("importe") / TipoCambio
                    DCO.Tipo_Cambio = TipoCambio
                    DCO.Codigo_Transaccion_Ref = 0

                    If Codigo_Movimiento_Caja > 0 Then

                        DCO.Codigo_Movimiento_Caja_Ref = Codigo_Movimiento_Caja

                    Else

                        DCO.Codigo_Movimiento_Caja_Ref = 0

                    End If

                    DCO.Codigo_Moneda = Fila("codigo_moneda")
                    DCO.Glosa = "CANCELACION POR INTERFASE"
                    DCO.Codigo_Forma_PagoVenta = "006"

                    LD.Add(DCO)

                    BECierreCaja.Codigo_Punto_Emision = Pto_Emision_SC
                    BECierreCaja.Fecha = Fecha_Pago
                    BE_Central.Movimientos = LD

                    ' A failure only shows an alert. The loop goes on, and the local save already
                    ' done is not undone.
                    If Not Documento_Caja_Sede_Central_BL.NuevoMovimiento_Venta(BE_Central, BECierreCaja, Con_SC) Then
                        AlertControl1.Show(Me, "Error", "No se grabo el movimiento en la sede central", "error", My.Resources.problema)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Sends every row returned by ListarNoEnviados to the central site as one gift-card detail
    ''' with Factor -1.
    ''' </summary>
    Public Sub Enviar_PagoGiftCard_Central()
        Try
            Tb_PagoGiftCard = Documento_Caja_BL.ListarNoEnviados()
            If Tb_PagoGiftCard.Rows.Count > 0 Then
                For Each Fila As DataRow In Tb_PagoGiftCard.Rows

                    BEGiftCard.Gift_Card = Fila("gift_card")

                    Dim LD As List(Of Gift_Card_Sede_Central_BE.DetalleBE) = New List(Of Gift_Card_Sede_Central_BE.DetalleBE)
                    Dim DCO As Gift_Card_Sede_Central_BE.DetalleBE

                    DCO = New Gift_Card_Sede_Central_BE.DetalleBE

                    DCO.Fecha = Fila("fecha")
                    DCO.Codigo_Gift = 0
                    DCO.Codigo_Punto_Emision = System.Configuration.ConfigurationManager.AppSettings("punto_emision_central")
                    DCO.DocRefer = Fila("documento")
                    DCO.Beneficiario = Fila("auxiliar")
                    DCO.Codigo_Movimiento_Caja = Fila("codigo_movimiento_caja")
                    DCO.Codigo_Moneda = Fila("codigo_moneda")
                    DCO.Importe = Fila("importe_total")
                    DCO.Factor = -1
                    DCO.Codigo_Estado = "12"

                    LD.Add(DCO)
                    BEGiftCard.Detalles = LD

                    Gift_Card_Sede_Central_BL.Nuevo_Detalle(BEGiftCard, True)
                Next
            End If
        Catch ex As Exception
            ' Any exception stops the remaining rows and is reported with its message. It does not
            ' reach Grabar, which then goes on to print the ticket.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

End Class
