' Adds, updates and removes payment lines in the shared Tabla_FPV table for a sale being
' collected. The payment types handled here are corporate gift cards, payroll discount,
' consumption vouchers (vales) and cash change. Each line gets a movimiento number from
' Siguiente_Movimiento and is shown through GridView1. Validar_Panel_Cobranza is the common reset
' after each step or rejection. The methods share the amounts SRecibir, SCambio and S_Total, the
' entities BEGiftCard and BEVale, and the running voucher total total_vale. Vale must set BEVale
' before calling Vale_Actualizar, which reads BEVale and then clears it, and EliminarFPV drops
' every voucher line and resets total_vale.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Configuration

Partial Public Class VentaRapidaRetailFormaPago
    Inherits DevExpress.XtraEditors.XtraForm

#Region "FUNCIONES GIFT_CARD"
#Region "PROCESO GIFT_CARD_CORPORATIVO"

    ''' <summary>
    ''' Records a payment line against a corporate gift card whose header is read through the
    ''' conexion_central connection string. It rejects an unknown card, a card with no positive
    ''' balance, a card already on the sale and, under the FENMEDEX credential, a balance larger
    ''' than what remains to collect. Each rejection shows an alert and resets the amount editor
    ''' through Validar_Panel_Cobranza.
    ''' </summary>
    Public Sub GiftCard_Corporativo_Actualizar()
        Actualizar_Labels_Pago()
        'CONVERSION PARA GIFT CENTRAL
        BEGiftCard = Gift_Card_Sede_Central_BL.Obtener_Cabecera(Gift_Card, ConfigurationManager.AppSettings("conexion_central"))
        'PROCESO NORMAL
        If BEGiftCard.Gift_Card = "" Then
            ' An empty Gift_Card in the returned header is treated as a card that does not exist.
            AlertControl1.Show(Me, "Error", "No existe el Nro. Gift Card", "error", My.Resources.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If
        ' The balance is Ingresos minus Egresos, so 200 in and 200 out leaves 0 and the card is
        ' refused.
        If (BEGiftCard.Ingresos - BEGiftCard.Egresos) <= 0 Then
            AlertControl1.Show(Me, "Error", "El Nro. Gift Card no tiene saldo por cobrar", "error", My.Resources.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If
        Dim DRow As DataRow
        Dim Imp As Decimal = 0
        ' Only lines with payment code 016 are compared against this card number.
        For Each DRow In Tabla_FPV.Rows
            If DRow("codigo_forma_pagoventa") = "016" Then
                If DRow("gift_card") = BEGiftCard.Gift_Card Then
                    AlertControl1.Show(Me, "Error", "No puede pagar con el mismo Gift Card dos veces", "error", My.Resources.Resources.problema)
                    Validar_Panel_Cobranza()
                    Exit Sub
                End If
            End If
        Next
        If ConfigurationManager.AppSettings("credencial") = "FENMEDEX" Then
            ' Under this credential the amount left to collect must cover the whole card balance.
            ' For example, a balance of 80 with SRecibir of 60 is refused.
            If SRecibir < (BEGiftCard.Ingresos - BEGiftCard.Egresos) Then
                AlertControl1.Show(Me, "Error", "No monto a pagar no puede ser menor al Gift Card", "error", My.Resources.Resources.problema)
                Validar_Panel_Cobranza()
                Exit Sub
            End If
        End If
        DRow = Tabla_FPV.NewRow()
        DRow("nc_documento") = ""
        DRow("nc_fecha") = DBNull.Value
        DRow("nc_importe_total") = 0.0
        DRow("nc_saldo") = 0.0
        DRow("nc_diferencia") = 0.0
        DRow("nc_origen") = ""
        DRow("codigo_movimiento_caja_ref") = 0
        DRow("codigo_transaccion_ref") = 0
        DRow("flag_nc_otro_pos") = "N"
        DRow("gift_card") = BEGiftCard.Gift_Card
        ' A creation date equal to the value CDate gives for a bare midnight time is stored as
        ' DBNull instead of a date.
        DRow("gift_fecha") = IIf(BEGiftCard.Fecha_Creacion.Date = CDate("#12:00:00 AM#"), DBNull.Value, BEGiftCard.Fecha_Creacion.Date)
        ' gift_importe_total holds the amount still to collect, not the card balance.
        DRow("gift_importe_total") = SRecibir
        DRow("gift_saldo") = (BEGiftCard.Ingresos - BEGiftCard.Egresos)
        ' The line pays the smaller of the card balance and the amount to collect, and
        ' gift_diferencia keeps what stays on the card. With balance 150 and SRecibir 100, Imp is
        ' 100 and the difference is 50. With balance 80 and SRecibir 100, Imp is 80 and the
        ' difference is 0.
        If DRow("gift_importe_total") >= DRow("gift_saldo") Then
            DRow("gift_diferencia") = 0.0
            Imp = DRow("gift_saldo")
        Else
            DRow("gift_diferencia") = DRow("gift_saldo") - DRow("gift_importe_total")
            Imp = DRow("gift_importe_total")
        End If

        ' movimiento is the key EliminarFPV deletes by, so each new line takes the next free
        ' number.
        DRow("movimiento") = Siguiente_Movimiento()
        DRow("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos")
        DRow("codigo_moneda") = "01"
        DRow("forma_pagoventa") = "GIFT Nro " + BEGiftCard.Gift_Card + " " + ConfigurationManager.AppSettings("moneda_mn")
        DRow("abreviado") = "GIFT Nro " + BEGiftCard.Gift_Card + " " + ConfigurationManager.AppSettings("moneda_mn")
        DRow("importe_total") = Imp
        DRow("importe") = Imp
        DRow("tarjeta_cuotas") = 0
        DRow("flag_credito") = "N"
        DRow("flag_cheque") = "N"
        DRow("flag_venta_personal") = "N"
        DRow("flag_gift_card") = "S"
        DRow("flag_vale") = "N"
        ' The exchange rate comes from tipo_cambio_pos, while the other lines built in this file
        ' leave tipo_cambio unset.
        DRow("tipo_cambio") = ConfigurationManager.AppSettings("tipo_cambio_pos")
        Tabla_FPV.Rows.Add(DRow)
        GridView1.RefreshData()
        GridView1.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Returns one more than the highest movimiento among rows not marked deleted, ignoring nulls.
    ''' An empty table gives 1, and rows numbered 1 and 3 give 4. Deleted rows are skipped before
    ''' reading, since reading current values of a deleted DataRow throws.
    ''' </summary>
    Private Function Siguiente_Movimiento() As Integer
        Dim Maximo As Integer = 0
        For Each RX As DataRow In Tabla_FPV.Rows
            If RX.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(RX("movimiento")) AndAlso CInt(RX("movimiento")) > Maximo Then
                Maximo = CInt(RX("movimiento"))
            End If
        Next
        Return Maximo + 1
    End Function

#End Region
#End Region

#Region "FUNCIONES DE FORMAS DE PAGO"

#Region "FUNCIONES VENTA PERSONAL"

    ''' <summary>
    ''' Prepares entry of a payroll-discount amount. When something remains to collect, it hides the
    ''' card label and zeroes and focuses the amount editor. The line itself is added by
    ''' VentaPersonal_Actualizar.
    ''' </summary>
    Public Sub VentaPersonal()
        Actualizar_Labels_Pago()
        ' SRecibir is compared after formatting with the standard "n" format, so a residual that
        ' rounds to zero under that format counts as nothing left to collect.
        If Format(SRecibir, "n") = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.Resources.problema)
            Validar_Panel_Cobranza()
        Else
            lbTarjeta.Visible = False
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the TicketRecaudacionDatosTortevex dialog when something remains to collect. Whatever
    ''' Tag the dialog returns, the amount editor is reset and no payment line is added here.
    ''' </summary>
    Public Sub VentaConcesionario()
        Actualizar_Labels_Pago()
        If Format(SRecibir, "n") = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.Resources.problema)
            Validar_Panel_Cobranza()
        Else
            Dim frm As New TicketRecaudacionDatosTortevex()
            frm.ShowDialog()

            If (frm.Tag = "1") Then
                Validar_Panel_Cobranza()
            Else
                Validar_Panel_Cobranza()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds Imp to the payroll-discount line in currency 01, or creates that line when none exists,
    ''' so this method keeps one such line rather than stacking new ones. Any amount above the
    ''' formatted amount left to collect is refused before the table is touched.
    ''' </summary>
    Public Sub VentaPersonal_Actualizar(ByVal Imp As Decimal)

        If Imp > Format(SRecibir, "n") Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If
        Dim DRow As DataRow
        For Each DRow In Tabla_FPV.Rows
            ' Accumulating into the existing line keeps its movimiento, so deleting it later
            ' removes the combined amount.
            If DRow("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_venta_personal_pos") And DRow("codigo_moneda") = "01" Then
                DRow("importe") += Imp
                DRow("importe_total") += Imp
                Exit Sub
            End If
        Next
        ' The credit-note and gift-card columns get empty strings or zeros, and only the date
        ' columns are left as DBNull.
        DRow = Tabla_FPV.NewRow()
        DRow("movimiento") = Siguiente_Movimiento()
        DRow("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_venta_personal_pos")
        DRow("codigo_moneda") = "01"
        DRow("forma_pagoventa") = "DESCUENTO POR PLANILLA " + ConfigurationManager.AppSettings("moneda_mn")
        DRow("abreviado") = "DSCTO. PLANILLA " + ConfigurationManager.AppSettings("moneda_mn")
        DRow("importe_total") = Imp
        DRow("importe") = Imp
        DRow("nc_documento") = ""
        DRow("nc_fecha") = DBNull.Value
        DRow("nc_importe_total") = 0.0
        DRow("nc_saldo") = 0.0
        DRow("nc_diferencia") = 0.0
        DRow("nc_origen") = ""
        DRow("codigo_movimiento_caja_ref") = 0
        DRow("codigo_transaccion_ref") = 0
        DRow("flag_nc_otro_pos") = "N"
        DRow("gift_card") = ""
        DRow("gift_fecha") = DBNull.Value
        DRow("gift_importe_total") = 0.0
        DRow("gift_saldo") = 0.0
        DRow("gift_diferencia") = 0.0
        DRow("tarjeta_cuotas") = 0
        DRow("flag_credito") = "N"
        DRow("flag_cheque") = "N"
        DRow("flag_venta_personal") = "S"
        DRow("flag_gift_card") = "N"
        DRow("flag_vale") = "N"

        Tabla_FPV.Rows.Add(DRow)
        GridView1.RefreshData()
        GridView1.BestFitColumns()
    End Sub

#End Region

#Region "FUNCIONES DEL VALE"

    ''' <summary>
    ''' Applies a consumption voucher chosen in the ValesConsumoPos dialog for the current
    ''' idPersona. Vouchers with flag_automatico "S" are capped so that total_vale, their running
    ''' sum, stays within half of S_Total.
    ''' </summary>
    Public Sub Vale()
        Actualizar_Labels_Pago()

        Dim vale As New ValesConsumoPos
        vale.idPersona = Me.idPersona
        vale.ShowDialog()

        ' Tag "1" marks an accepted dialog; any other Tag goes straight to the final checks below.
        If vale.Tag = "1" Then

            If IsNothing(vale.BEVale) Then
                btnVale.Checked = False
                btnEfectivoSoles.Checked = True
                Exit Sub
            End If

            ' BEVale is shared with Vale_Actualizar, which reads idvale and numero_vale from it
            ' and sets it to Nothing once it has added a row.
            BEVale = vale.BEVale

            ' A voucher already present on a payment line is refused and BEVale is cleared.
            For Each RowFPV As DataRow In Tabla_FPV.Rows
                If RowFPV("idvale") = BEVale.idvale Then
                    AlertControl1.Show(Me, "Denegado", "El vale ya está siendo utilizado", "", My.Resources.Resources.warning)
                    GridView1.RefreshData()
                    GridView1.BestFitColumns()
                    BEVale = Nothing
                    Exit Sub
                End If
            Next

            Dim Imp_des = vale.BEVale.importe
            ' The previous total is kept so it can be restored if Vale_Actualizar does not add a
            ' row.
            Dim total_previo = total_vale


            If BEVale.flag_automatico = "S" Then
                Dim Val_actual As Decimal

                ' Exactly half already used means no room is left, for example S_Total 100 with
                ' total_vale 50.
                If total_vale = Val(S_Total / 2) Then
                    AlertControl1.Show(Me, "Denegado", "El importe de los Vales superan el 50% del valor de la compra.", "", My.Resources.Resources.problema)
                    Exit Sub

                Else

                    total_vale += Imp_des

                    If total_vale > Val(S_Total / 2) Then

                        Val_actual = Imp_des
                        ' The voucher is trimmed to the room left under the cap. With S_Total 100,
                        ' a prior total_vale of 30 and a voucher of 40, the total becomes 70,
                        ' Imp_des becomes 40 - (70 - 50) = 20, and total_vale then settles at 50.
                        Imp_des = Math.Round(Val_actual - (total_vale - Val(S_Total) / 2), 2)

                        ' Zero or negative room undoes the addition and refuses the voucher.
                        If Imp_des <= 0 Then
                            AlertControl1.Show(Me, "Denegado", "El importe de los Vales superan el 50% del valor de la compra.", "", My.Resources.Resources.problema)
                            total_vale -= Val_actual
                            Exit Sub
                        Else
                            AlertControl1.Show(Me, "Aceptado", "El importe de este vale será de S/ " & Imp_des & ".", "", My.Resources.Resources.accept)
                            total_vale = (total_vale - Val_actual) + Imp_des
                        End If

                    End If

                End If

            Else
                txtImporte.EditValue = Imp_des
            End If


            ' Non-automatic vouchers apply their full importe and leave total_vale as it was.
            txtImporte.EditValue = Imp_des
            Vale_Actualizar(Imp_des)
            ' BEVale still being set means Vale_Actualizar returned without adding a new row. That
            ' happens on over-collection, on accumulation into an existing line, or when no
            ' voucher payment type is configured, and in those cases total_vale returns to its
            ' value before this voucher.
            If Not IsNothing(BEVale) Then
                total_vale = total_previo
            End If
            Validar_Panel_Cobranza()

        End If

        If Format(SRecibir, "n") = 0 Then

            Validar_Panel_Cobranza()

        End If

        ' Selection returns to cash in soles here, while the denial exits above leave the buttons
        ' as they were.
        btnVale.Checked = False
        btnEfectivoSoles.Checked = True
    End Sub

    ''' <summary>
    ''' Adds a voucher payment line for Imp from BEVale, which the caller must have set. BEVale is
    ''' cleared only after a new row is added, and Vale relies on that to tell whether a row was
    ''' added.
    ''' </summary>
    Public Sub Vale_Actualizar(ByVal Imp As Decimal)

        If Imp > Format(SRecibir, "n") Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If
        Dim DRow As DataRow
        ' Only a vale line in currency 01 already holding this idvale is added to; any other vale
        ' gets its own row with its idvale.
        For Each DRow In Tabla_FPV.Rows
            If DRow("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_vale_pos") And DRow("codigo_moneda") = "01" AndAlso Not IsDBNull(DRow("idvale")) AndAlso DRow("idvale") = BEVale.idvale Then
                DRow("importe") += Imp
                DRow("importe_total") += Imp
                Exit Sub
            End If
        Next
        Dim FPV As String = ""
        ' The payment code is taken from TBFormaPagoVenta rows flagged flag_vale 'S', and with
        ' several such rows the last one wins.
        For Each ROW As DataRow In TBFormaPagoVenta.Select("flag_vale='S'")
            FPV = ROW("codigo_forma_pagoventa")
        Next
        ' With no voucher payment type configured nothing is added and BEVale stays set.
        If FPV = "" Then
            AlertControl1.Show(Me, "Denegado", "No se encontro la forma de pago configurada, favor de comunicar al area Comercial", "", My.Resources.Resources.warning)
            Exit Sub
        End If
        DRow = Tabla_FPV.NewRow()
        DRow("movimiento") = Siguiente_Movimiento()
        DRow("codigo_forma_pagoventa") = FPV
        DRow("codigo_moneda") = "01"
        DRow("forma_pagoventa") = "VALE DE DESCUENTO " + ConfigurationManager.AppSettings("moneda_mn") + " | N°:" + BEVale.numero_vale
        DRow("abreviado") = "VALE DSCTO." + ConfigurationManager.AppSettings("moneda_mn")
        DRow("importe_total") = Imp
        DRow("importe") = Imp
        DRow("nc_documento") = ""
        DRow("nc_fecha") = DBNull.Value
        DRow("nc_importe_total") = 0.0
        DRow("nc_saldo") = 0.0
        DRow("nc_diferencia") = 0.0
        DRow("nc_origen") = ""
        DRow("codigo_movimiento_caja_ref") = 0
        DRow("codigo_transaccion_ref") = 0
        DRow("flag_nc_otro_pos") = "N"
        DRow("gift_card") = ""
        DRow("gift_fecha") = DBNull.Value
        DRow("gift_importe_total") = 0.0
        DRow("gift_saldo") = 0.0
        DRow("gift_diferencia") = 0.0
        DRow("tarjeta_cuotas") = 0
        DRow("flag_credito") = "N"
        DRow("flag_cheque") = "N"
        DRow("flag_venta_personal") = "N"
        DRow("flag_gift_card") = "N"
        DRow("flag_vale") = "S"
        ' idvale ties the line to its voucher and is what the duplicate check in Vale and the
        ' accumulation check above compare against.
        DRow("idvale") = BEVale.idvale
        Tabla_FPV.Rows.Add(DRow)
        GridView1.RefreshData()
        GridView1.BestFitColumns()
        BEVale = Nothing
    End Sub

#End Region

#Region "FUNCIONES DEL VUELTO"

    ''' <summary>
    ''' Keeps a single change line with code 000 whose amount is the absolute value of SCambio made
    ''' negative. For example, SCambio of 12.5 or -12.5 both store -12.50 after "n" formatting.
    ''' </summary>
    Public Sub Vuelto()
        Actualizar_Labels_Pago()
        Dim DRow As DataRow
        ' An existing change line is overwritten in place, and the method returns before the grid
        ' filter below is applied.
        For Each DRow In Tabla_FPV.Rows
            If DRow("codigo_forma_pagoventa") = "000" Then
                DRow("importe") = Format(Math.Abs(SCambio) * (-1), "n")
                DRow("importe_total") = Format(Math.Abs(SCambio) * (-1), "n")
                Exit Sub
            End If
        Next
        DRow = Tabla_FPV.NewRow()
        DRow("codigo_forma_pagoventa") = "000"
        DRow("codigo_moneda") = "01"
        DRow("forma_pagoventa") = "VUELTO EFECTIVO " + ConfigurationManager.AppSettings("moneda_mn")
        DRow("abreviado") = "VUELTO " + ConfigurationManager.AppSettings("moneda_mn")
        DRow("importe_total") = Format(Math.Abs(SCambio) * (-1), "n")
        DRow("importe") = Format(Math.Abs(SCambio) * (-1), "n")
        DRow("nc_documento") = ""
        DRow("nc_fecha") = DBNull.Value
        DRow("nc_importe_total") = 0.0
        DRow("nc_saldo") = 0.0
        DRow("nc_diferencia") = 0.0
        DRow("nc_origen") = ""
        DRow("codigo_movimiento_caja_ref") = 0
        DRow("codigo_transaccion_ref") = 0
        DRow("flag_nc_otro_pos") = "N"
        DRow("gift_card") = ""
        DRow("gift_fecha") = DBNull.Value
        DRow("gift_importe_total") = 0.0
        DRow("gift_saldo") = 0.0
        DRow("gift_diferencia") = 0.0
        DRow("tarjeta_cuotas") = 0
        DRow("flag_credito") = "N"
        DRow("flag_cheque") = "N"
        DRow("flag_venta_personal") = "N"
        DRow("flag_gift_card") = "N"
        DRow("flag_vale") = "N"

        Tabla_FPV.Rows.Add(DRow)
        ' The filter hides code 000 rows in the grid, so the change line stays in Tabla_FPV
        ' without being shown.
        GridView1.Columns("codigo_forma_pagoventa").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Value, DBNull.Value, "[codigo_forma_pagoventa]<>'000'")
    End Sub


#End Region

#Region "VALIDACIONES DE FPV"
    ''' <summary>
    ''' Common reset after each payment step or rejection: it hides the card label, recalculates the
    ''' labels and zeroes whichever amount editor is in use.
    ''' </summary>
    Public Sub Validar_Panel_Cobranza()
        lbTarjeta.Visible = False
        Actualizar_Labels_Pago()
        ' The flag_touch_panel setting is converted to Boolean, so it must read True or False.
        ' Touch mode zeroes the touch-panel editor instead of the regular one.
        If ConfigurationManager.AppSettings("flag_touch_panel") Then
            txtImporte_TouchPanel.EditValue = 0
        Else
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused payment line together with every other line sharing its movimiento. It
    ''' then drops every voucher line and resets total_vale, so vouchers must be entered again after
    ''' any deletion.
    ''' </summary>
    Public Sub EliminarFPV()

        If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then
            ' Outside quick-sale mode, document exchanges (006), gift-card lines and lines with
            ' codigo_transaccion_ref above 0 cannot be deleted.
            If Not _Flag_Venta_Rapida Then
                If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = "006" Then
                    AlertControl1.Show(Me, "Error", "No se puede eliminar un Canje de Documentos", "error", My.Resources.Resources.problema)
                    Exit Sub
                End If
                If GridView1.GetFocusedRowCellValue("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                    AlertControl1.Show(Me, "Error", "No se puede eliminar un Gift Card", "error", My.Resources.Resources.problema)
                    Exit Sub
                End If
                If GridView1.GetFocusedRowCellValue("codigo_transaccion_ref") > 0 Then
                    AlertControl1.Show(Me, "Error", "No se puede eliminar una Nota de Credito de otro local", "error", My.Resources.Resources.problema)
                    Exit Sub
                End If
            End If
            Dim fmsg As New Mensaje_Confirmacion
            fmsg.Titulo = "Eliminar"
            fmsg.Mensaje = "Eliminar la Forma de Pago : " & GridView1.GetFocusedRowCellValue("forma_pagoventa")
            fmsg.ShowDialog()
            ' Deletion needs both Tag "1" and a true Respuesta from the confirmation dialog.
            If fmsg.Tag = "1" Then
                If fmsg.Respuesta Then
                    Dim move As Integer
                    Dim Abreviado As String = IIf(IsDBNull(GridView1.GetFocusedRowCellValue("forma_pagoventa")), "", GridView1.GetFocusedRowCellValue("forma_pagoventa"))
                    move = IIf(IsDBNull(GridView1.GetFocusedRowCellValue("movimiento")), 0, GridView1.GetFocusedRowCellValue("movimiento"))
                    Dim RX As DataRow
                    For Each RX In Tabla_FPV.Rows
                        ' Lines without movimiento get 0, so deleting a line with no movimiento
                        ' removes every line that has none. Vuelto never sets movimiento.
                        If IsDBNull(RX("movimiento")) Then
                            RX("movimiento") = 0
                        End If
                    Next
                    Tabla_FPV.AcceptChanges()
                    Dim ROW_FPV As DataRow
                    ' This deletes every line sharing the focused movimiento. New lines take the
                    ' highest movimiento plus one.
                    For Each ROW_FPV In Tabla_FPV.Select("movimiento='" & move & "'")
                        ROW_FPV.Delete()
                    Next
                    ' Accepting changes first leaves every row Unchanged, so Delete in the loop
                    ' below only marks rows instead of removing Added rows from the collection
                    ' being enumerated.
                    Tabla_FPV.AcceptChanges()

                    ' total_vale goes back to 0 because all voucher lines, automatic or not, are
                    ' removed next.
                    total_vale = 0
                    For Each ROW_FPV In Tabla_FPV.Rows
                        If ROW_FPV.Item("flag_vale").Equals("S") Then
                            ROW_FPV.Delete()
                            total_vale = 0
                        End If
                    Next

                    AlertControl1.Show(Me, "Eliminacion", "Se elimino la Forma de Pago : " & Abreviado, "ok", My.Resources.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.Resources.problema)
        End If
        ' This removes the voucher rows that were only marked deleted above.
        Tabla_FPV.AcceptChanges()
        GridView1.RefreshData()
        GridView1.BestFitColumns()
        Validar_Panel_Cobranza()
    End Sub

#End Region

#End Region

End Class
