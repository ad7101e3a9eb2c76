' Runs the payment-method step of a quick retail sale, where every payment the cashier enters
' becomes a row in the shared Tabla_FPV table that is bound to GridControl2. Inicio must run
' first: it picks the amount editors, enables the payment buttons from form flags and config
' settings, and binds the table to the grid. Checking a payment button calls a helper for that
' method; cash rows are merged per currency by the two Actualizar methods, and card rows are added
' only after the card dialog returns an authorization code. Actualizar_Labels_Pago then sums all
' rows into amount paid, change and balance due in both currencies.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration
Imports Utilitarios.Windows

#Region " MÓDULO DE TODOS LOS PUBLIC :  "

Partial Public Class VentaRapidaRetailFormaPago
    Inherits DevExpress.XtraEditors.XtraForm
















#Region "BOTONES"

    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick

        ' The button is disabled before printing so a second click cannot start another print
        ' while Imprimir runs; PreImpreso is cleared only after the call returns.
        btnImprimir.Enabled = False

        Imprimir()

        PreImpreso = False

    End Sub

    Private Sub btnGrabar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        ' Imprimir
        PreImpreso = False
        Imprimir()
    End Sub

    Private Sub btnEfectivoSoles_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnEfectivoSoles.CheckedChanged

        ' CheckedChanged fires on both check and uncheck; only checking resets the amount. The
        ' config text is converted to Boolean by VB, so flag_touch_panel must hold a value VB can
        ' read as a Boolean.
        If btnEfectivoSoles.Checked Then

            If ConfigurationManager.AppSettings("flag_touch_panel") Then

                txtImporte_TouchPanel.EditValue = 0

            Else

                txtImporte.EditValue = 0.0

                txtImporte.Focus()

            End If

        End If

    End Sub

    Private Sub btnEfectivoDolares_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnEfectivoDolares.CheckedChanged

        If btnEfectivoDolares.Checked Then

            If ConfigurationManager.AppSettings("flag_touch_panel") Then

                txtImporte_TouchPanel.EditValue = 0

            Else

                txtImporte.EditValue = 0.0

                txtImporte.Focus()

            End If

        End If

    End Sub

    Private Sub btnTarjetaCredito_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnTarjetaCredito.CheckedChanged

        ' The label is shown before the dialog opens; TarjetaCredito sets its text once a card is
        ' chosen.
        If btnTarjetaCredito.Checked Then
            lbTarjeta.Visible = True
            TarjetaCredito()
        End If

    End Sub

    Private Sub btnNotaCredito_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnNotaCredito.CheckedChanged

        If btnNotaCredito.Checked Then

            NotaCredito()

        End If

    End Sub

    Private Sub btnGiftCard_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnGiftCard.CheckedChanged

        If btnGiftCard.Checked Then

            GiftCard()

        End If

    End Sub

    Private Sub btnChekes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnChekes.CheckedChanged

        If btnChekes.Checked Then

            Cheque()

        End If


    End Sub

    Private Sub btnVtaPersonal_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnVtaPersonal.CheckedChanged

        If btnVtaPersonal.Checked Then

            VentaPersonal()

        End If

    End Sub

    Private Sub btnConcesionario_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnConcesionario.CheckedChanged

        If btnConcesionario.Checked Then

            VentaConcesionario()

        End If

    End Sub


    Private Sub btnVale_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnVale.CheckedChanged

        If btnVale.Checked Then

            Vale()

        End If

    End Sub


#End Region

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Exactly one of the two amount editors is visible, and the grid amount column gets the
    ''' matching editor, so the grid and the entry field use the same kind of input.
    ''' </summary>
    Public Sub Validar_TouchPanel()

        If ConfigurationManager.AppSettings("flag_touch_panel") Then

            txtImporte_TouchPanel.Visible = True

            txtImporte.Visible = False

            colImp_FPV.ColumnEdit = cbDecimal_FPV

        Else

            txtImporte.Visible = True

            txtImporte_TouchPanel.Visible = False

            colImp_FPV.ColumnEdit = txtDecimal_FPV

        End If

    End Sub
    Public Sub Inicio()


        btnImprimir.Enabled = True

        Dim dt As New DataTable

        ' Runs first so later Enabled settings apply to whichever amount editor is now visible.
        Validar_TouchPanel()

        lb_moneda_mn.Text = ConfigurationManager.AppSettings("moneda_mn")

        lb_moneda_me.Text = ConfigurationManager.AppSettings("moneda_me")

        btnEfectivoSoles.Text = "Cash " & ConfigurationManager.AppSettings("moneda_mn") & " [F1]"


        btnEfectivoDolares.Text = "Cash " & ConfigurationManager.AppSettings("moneda_me") & " [F2]"

        If _Cambiar_FPV Then

            btnEfectivoSoles.Enabled = True

            btnEfectivoDolares.Enabled = True

            If ConfigurationManager.AppSettings("flag_tarjeta_credito_pos") = "S" Then

                btnTarjetaCredito.Enabled = True

            Else

                btnTarjetaCredito.Enabled = False

            End If

            btnNotaCredito.Enabled = True

            If ConfigurationManager.AppSettings("flag_gift_card_pos") = "S" Then

                btnGiftCard.Enabled = True

            Else

                btnGiftCard.Enabled = False

            End If


            btnChekes.Enabled = True

            ' And does not short-circuit, so codigo_auxiliar_pos is converted to Double even when
            ' the venta personal flag is off; a non-numeric value fails here. The button is
            ' enabled only for a positive Personal_Codigo that equals Codigo_Auxiliar and differs
            ' from the configured code.
            If ConfigurationManager.AppSettings("flag_venta_personal_pos") = "S" And
            Personal_Codigo <> CType(ConfigurationManager.AppSettings("codigo_auxiliar_pos"), Double) And
            Personal_Codigo = Codigo_Auxiliar And
            Personal_Codigo > 0 Then

                btnVtaPersonal.Enabled = True

            Else

                btnVtaPersonal.Enabled = False

            End If

            btnEliminar.Enabled = True

            txtImporte.Enabled = True

            txtImporte_TouchPanel.Enabled = True

            colImp_FPV.OptionsColumn.AllowEdit = True

        Else

            btnEfectivoSoles.Enabled = False

            btnEfectivoDolares.Enabled = False

            btnTarjetaCredito.Enabled = False

            btnNotaCredito.Enabled = False

            btnGiftCard.Enabled = False

            btnChekes.Enabled = False

            btnVtaPersonal.Enabled = False

            btnVale.Enabled = False

            btnEliminar.Enabled = False

            txtImporte.Enabled = False

            txtImporte_TouchPanel.Enabled = False

            colImp_FPV.OptionsColumn.AllowEdit = False

        End If

        If _Flag_Venta_Rapida = True Then

            btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        Else

            btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        End If

        ' All four editors get the same mask so entry and grid agree: "f0" allows whole amounts
        ' only, "n" allows decimals.
        If ConfigurationManager.AppSettings("redondea_igv_pos") = "S" Then

            txtImporte_TouchPanel.Mascara = "f0"

            txtImporte_TouchPanel.NroDecimal = False

            txtImporte.Properties.Mask.EditMask = "f0"

            UcDecimal_FPV.Mascara = "f0"

            UcDecimal_FPV.NroDecimal = False

            txtDecimal_FPV.Mask.EditMask = "f0"

        Else

            txtImporte_TouchPanel.Mascara = "n"

            txtImporte_TouchPanel.NroDecimal = True

            txtImporte.Properties.Mask.EditMask = "n"

            UcDecimal_FPV.Mascara = "n"

            UcDecimal_FPV.NroDecimal = True

            txtDecimal_FPV.Mask.EditMask = "n"

        End If

        If PreImpreso = True Then

            btmImpresionPreliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        Else

            btmImpresionPreliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never


        End If

        ' Appends the card number to each gift card row's description, e.g. "GIFT" with card 123
        ' becomes "GIFT | (123)".
        Dim ListaGift = Tabla_FPV.Select("flag_gift_card='S'")
        Dim i As Integer

        While i < ListaGift.Length
            Dim Row As DataRow = ListaGift(i)

            With Row
                .Item("forma_pagoventa") += " | (" & Row("gift_card") & ")"
            End With

            i += 1
        End While


        If guardar_cambio = False Then

            btnGrabar.Enabled = False

        End If

        ' Only "P" and "V" change the vale button; any other value leaves its visibility as it
        ' was.
        If flag_pagaCon = "P" Then

            btnVale.Visible = True

        ElseIf flag_pagaCon = "V" Then

            btnVale.Visible = False

        End If

        ' ELIMINAR FILA
        dt = Tabla_FPV

        Dim datos As DataRow
        ' Only the first row with code "000" is removed; Exit For also stops the loop before
        ' enumeration continues over a collection the delete may have changed.
        For Each datos In dt.Rows
            If datos("codigo_forma_pagoventa").Equals("000") Then
                datos.Delete()
                Exit For
            End If
        Next

        ' dt is the same object as Tabla_FPV, so rows added later by the Actualizar methods appear
        ' after GridView1.RefreshData.
        Me.GridControl2.DataSource = dt
        GridView1.BestFitColumns()

        s_recibir.Text = Format(S_Total, "n")

        d_recibir.Text = Format(D_Total, "n")

        Validar_Panel_Cobranza()

        txtImporte.Focus()

        total_vale = 0

        ' Estado_Caja sets btnGrabar afresh, so it replaces the earlier guardar_cambio result;
        ' only esNotaCredito below can still turn it off.
        If Estado_Caja Then

            btnGrabar.Enabled = True

        Else

            btnGrabar.Enabled = False

        End If

        ' When the sucursal_concesionario key is absent, every other payment button is disabled
        ' and only the concession button is enabled, overriding the _Cambiar_FPV block; any value
        ' present, even empty, disables the concession button.
        If IIf(IsNothing(ConfigurationManager.AppSettings("sucursal_concesionario")), True, False) = True Then

            btnChekes.Enabled = False

            btnVtaPersonal.Enabled = False


            btnEfectivoSoles.Enabled = False

            btnEfectivoDolares.Enabled = False

            btnVale.Enabled = False
            btnTarjetaCredito.Enabled = False

            btnGiftCard.Enabled = False

            btnNotaCredito.Enabled = False

            btnConcesionario.Enabled = True

        Else

            btnConcesionario.Enabled = False

        End If

        If esNotaCredito Then

            btnGrabar.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds every total from scratch on each call by scanning Tabla_FPV, so the labels always
    ''' reflect the current rows.
    ''' </summary>
    Public Sub Actualizar_Labels_Pago()

        SPago = 0

        DPago = 0

        SCambio = 0

        DCambio = 0

        P_Efectivo = 0

        P_NC = 0

        P_Gift = 0

        P_TC = 0

        P_Cheque = 0

        P_Personal = 0

        P_Vale = 0

        SRecibir = s_recibir.Text

        DRecibir = d_recibir.Text

        lblAlertaNC.Visible = False

        If Tabla_FPV.Rows.Count > 0 Then

            For Each viRow As DataRow In Tabla_FPV.Rows

                ' A dollar cash row whose importe_total still equals importe has not been
                ' converted, so it is multiplied by the row's tipo_cambio. Rows from
                ' EfectivoDolares_Actualizar are already in soles, e.g. 10 dollars at 3.5 gives
                ' importe 10 and importe_total 35, so 35 is added.
                If viRow("codigo_forma_pagoventa") = "001" And viRow("codigo_moneda") = "02" Then

                    If viRow("importe_total") = viRow("importe") Then

                        P_Efectivo += viRow("importe_total") * viRow("tipo_cambio")

                    Else

                        P_Efectivo += viRow("importe_total")

                    End If

                ElseIf viRow("codigo_forma_pagoventa") = "001" And viRow("codigo_moneda") = "01" Then

                    P_Efectivo += viRow("importe")

                ElseIf viRow("codigo_forma_pagoventa") = "004" Then

                    P_NC += viRow("importe_total")

                    lblAlertaNC.Visible = True

                ElseIf viRow("flag_gift_card") = "S" Then

                    P_Gift += viRow("importe_total")

                    lblAlertaNC.Visible = True

                ElseIf viRow("flag_credito") = "S" Then

                    P_TC += viRow("importe_total")

                ElseIf viRow("flag_cheque") = "S" Then

                    P_Cheque += viRow("importe_total")

                    lblAlertaNC.Visible = True

                ElseIf viRow("flag_venta_personal") = "S" Then

                    P_Personal += viRow("importe_total")

                ElseIf viRow("flag_vale") = "S" Then

                    P_Vale += viRow("importe_total")

                    lblAlertaNC.Visible = True

                End If

            Next

        End If

        SPago = P_Efectivo + P_NC + P_Gift + P_TC + P_Cheque + P_Personal + P_Vale

        ' Change can come only from cash. With S_Total 100, cash 50 and card 80, SPago is 130 and
        ' change 30 stays; with cash 20 and card 110, change 30 exceeds 20 and becomes 0.
        If SPago >= S_Total Then

            SRecibir = 0

            SCambio = SPago - S_Total

            If SCambio > P_Efectivo Then

                SCambio = 0

            End If

        Else

            SRecibir = S_Total - SPago

            SCambio = 0

        End If

        ' The dollar figures are the soles figures divided by the rate, e.g. a balance of 35 at
        ' 3.5 shows 10. A zero rate shows zeros instead of dividing by zero.
        If _Tipo_Cambio <> 0 Then

            DPago = SPago / _Tipo_Cambio

            DCambio = SCambio / _Tipo_Cambio

            DRecibir = SRecibir / _Tipo_Cambio

        Else

            DPago = 0

            DCambio = 0

            DRecibir = 0

        End If

        s_pago.Text = Format(SPago, "n")

        d_pago.Text = Format(DPago, "n")

        s_cambio.Text = Format(SCambio, "n")

        d_cambio.Text = Format(DCambio, "n")

        s_recibir.Text = Format(SRecibir, "n")

        d_recibir.Text = Format(DRecibir, "n")

    End Sub

#Region " EFECTIVO "


    Public Sub EfectivoSoles_Actualizar(Imp As Decimal)

        ' At most one soles cash row exists: the first match absorbs the amount and the method
        ' returns without adding a row.
        For Each viRow As DataRow In Tabla_FPV.Rows

            If viRow("codigo_forma_pagoventa") = "001" And viRow("codigo_moneda") = "01" Then

                viRow("importe") += Imp

                viRow("importe_total") += Imp

                Exit Sub

            End If

        Next

        Dim dr As DataRow

        ' The new row gets neutral values in every column, with empty text, zero amounts, "N"
        ' flags and DBNull only for the two dates, so code reading these columns finds a value.
        dr = Tabla_FPV.NewRow()

        ' movimiento is the highest one so far plus one.
        dr("movimiento") = Siguiente_Movimiento()

        dr("codigo_forma_pagoventa") = "001"

        dr("codigo_moneda") = "01"

        dr("forma_pagoventa") = "EFECTIVO " & ConfigurationManager.AppSettings("moneda_mn")

        dr("abreviado") = "EFECTIVO " & ConfigurationManager.AppSettings("moneda_mn")

        dr("importe_total") = Imp

        dr("importe") = Imp

        dr("nc_documento") = ""

        dr("nc_fecha") = DBNull.Value

        dr("nc_importe_total") = 0.0

        dr("nc_saldo") = 0.0

        dr("nc_diferencia") = 0.0

        dr("nc_origen") = ""

        dr("codigo_movimiento_caja_ref") = 0

        dr("codigo_transaccion_ref") = 0

        dr("flag_nc_otro_pos") = "N"

        dr("gift_card") = ""

        dr("gift_fecha") = DBNull.Value

        dr("gift_importe_total") = 0.0

        dr("gift_saldo") = 0.0

        dr("gift_diferencia") = 0.0

        dr("tarjeta_cuotas") = 0

        dr("flag_credito") = "N"

        dr("flag_cheque") = "N"

        dr("flag_venta_personal") = "N"

        dr("flag_gift_card") = "N"

        dr("flag_vale") = "N"

        ' The row stores the configured rate, not _Tipo_Cambio, even for soles.
        dr("tipo_cambio") = ConfigurationManager.AppSettings("tipo_cambio_pos")

        Tabla_FPV.Rows.Add(dr)

        GridView1.RefreshData()

        GridView1.BestFitColumns()

        Exit Sub

    End Sub

    Public Sub EfectivoDolares_Actualizar(Imp As Decimal)

        For Each viRow As DataRow In Tabla_FPV.Rows

            ' importe accumulates dollars while importe_total accumulates their soles value at
            ' _Tipo_Cambio; adding 20 at 3.7 adds 20 and 74.
            If viRow("codigo_forma_pagoventa") = "001" And viRow("codigo_moneda") = "02" Then

                viRow("importe") += Imp

                viRow("importe_total") += Imp * _Tipo_Cambio

                Exit Sub

            End If

        Next

        Dim dr As DataRow

        dr = Tabla_FPV.NewRow()

        dr("movimiento") = Siguiente_Movimiento()

        dr("codigo_forma_pagoventa") = "001"

        dr("codigo_moneda") = "02"

        dr("forma_pagoventa") = "EFECTIVO " & ConfigurationManager.AppSettings("moneda_me")

        dr("abreviado") = "EFECTIVO " & ConfigurationManager.AppSettings("moneda_me")

        ' Stored already converted, which makes importe_total differ from importe whenever the
        ' rate is not 1, so Actualizar_Labels_Pago adds it without converting again.
        dr("importe_total") = Imp * _Tipo_Cambio

        dr("importe") = Imp

        dr("nc_documento") = ""

        dr("nc_fecha") = DBNull.Value

        dr("nc_importe_total") = 0.0

        dr("nc_saldo") = 0.0

        dr("nc_diferencia") = 0.0

        dr("nc_origen") = ""

        dr("codigo_movimiento_caja_ref") = 0

        dr("codigo_transaccion_ref") = 0

        dr("flag_nc_otro_pos") = "N"

        dr("gift_card") = ""

        dr("gift_fecha") = DBNull.Value

        dr("gift_importe_total") = 0.0

        dr("gift_saldo") = 0.0

        dr("gift_diferencia") = 0.0

        dr("tarjeta_cuotas") = 0

        dr("flag_credito") = "N"

        dr("flag_cheque") = "N"

        dr("flag_venta_personal") = "N"

        dr("flag_gift_card") = "N"

        dr("flag_vale") = "N"

        dr("tipo_cambio") = ConfigurationManager.AppSettings("tipo_cambio_pos")

        Tabla_FPV.Rows.Add(dr)

        GridView1.RefreshData()

        GridView1.BestFitColumns()

        Exit Sub

    End Sub

#End Region

#Region "TARJETAS DE CREDITO"


    Public Sub TarjetaCredito()

        ' Refreshes SRecibir from the current rows before checking whether anything is still owed.
        Actualizar_Labels_Pago()

        ' The formatted balance is converted back to a number, so a balance that rounds to 0.00,
        ' such as 0.004, counts as fully paid.
        If Format(SRecibir, "n") = 0 Then

            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.problema)

            Validar_Panel_Cobranza()

            Exit Sub

        End If

        Dim frmTarjeta As New TarjetaCredito

        ' The dialog gets its own copy of the card table, so edits inside it do not touch
        ' TBTarjeta.
        frmTarjeta.TB = TBTarjeta.Copy

        frmTarjeta.ShowDialog()

        ' A Tag of "1" means the cashier accepted a card; any other value is treated as cancel.
        If frmTarjeta.Tag = "1" Then

            Codigo_Forma_PagoVenta = frmTarjeta.Codigo_Forma_PagoVenta

            Forma_PagoVenta = frmTarjeta.Forma_PagoVenta

            Forma_PagoVenta_Abreviado = frmTarjeta.Forma_PagoVenta_Abreviado

            Tarjeta_Cuotas = frmTarjeta.Nro_Cuotas

            Codigo_AP = frmTarjeta.Codigo_AP

            lbTarjeta.Visible = True

            lbTarjeta.Text = Forma_PagoVenta

            ' A payment row is added only when an authorization code came back; without one the
            ' card choice is stored, but no row is added here.
            If frmTarjeta.Codigo_AP <> "" Then

                solicitaAP = "S"

                TarjetaCredito_Actualizar(frmTarjeta.ImportePago)

                Validar_Panel_Cobranza()

            Else

                solicitaAP = "N"

            End If
            txtImporte.EditValue = 0.0

            txtImporte.Focus()

        Else

            ' On cancel the form falls back to soles cash. Checking btnEfectivoSoles fires its
            ' handler, which clears the amount, but only if the button was not already checked.
            Codigo_Forma_PagoVenta = "001"

            btnEfectivoSoles.Checked = True

            Validar_Panel_Cobranza()

        End If

        frmTarjeta.Dispose()

    End Sub

#End Region

End Class

#End Region
