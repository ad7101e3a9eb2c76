' Keeps the collection form's payment-method table (Tabla_FPV) in step with the amounts shown on
' screen. Voucher, change and credit-note rows are added or merged here, and selected rows are
' deleted. Actualizar_Labels_Pago is the central recalculation: it sums importe_total per payment
' category, derives the amount still owed and the change, converts them by the exchange rate, and
' writes the labels. Other methods read SRecibir or SCambio only after that recalculation has run.
' busDocRef_Actualizado checks the chosen credit note before NotaCreditoActualiza reads row 0 of
' busDocRef.Tabla.
Imports System.Configuration
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls

Partial Public Class CobranzaDocumento
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds Imp to the single local-currency voucher row, creating that row if none exists.
    ''' SRecibir holds the value from the last recalculation. Example: SRecibir 50.00 and an
    ''' existing voucher of 20 with Imp 30 makes the voucher 50; Imp 60 is rejected with an alert.
    ''' </summary>
    Public Sub Vale_Actualizar(ByVal Imp As Decimal)
        If Imp > Format(SRecibir, "n") Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
            ' Recalculates the totals and clears the amount input, so a rejected amount leaves no
            ' trace.
            Validar_Panel_Cobranza()
            Exit Sub
        End If
        For Each drFPV As DataRow In Tabla_FPV.Rows
            ' Only a row with the configured voucher code in currency "01" is merged, so a voucher
            ' in another currency never absorbs this amount.
            If drFPV("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_vale_pos") And drFPV("codigo_moneda") = "01" Then
                'actualizar
                drFPV("importe") += Imp
                drFPV("importe_total") += Imp
                ' Stops at the first match, so the amount is added once.
                Exit Sub
            End If
        Next
        'agregar nueva FPV
        Dim drowFPV As DataRow = Tabla_FPV.NewRow
        ' The sequence is based on the current row count.
        drowFPV("secuencia_movimiento") = Tabla_FPV.Rows.Count + 1
        drowFPV("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_vale_pos")
        drowFPV("codigo_moneda") = "01"
        drowFPV("forma_pagoventa") = "VALE DE DESCUENTO " & ConfigurationManager.AppSettings("moneda_mn")
        drowFPV("abreviado") = "VALE DSCTO." & ConfigurationManager.AppSettings("moneda_mn")
        drowFPV("importe_total") = Imp
        drowFPV("importe") = Imp
        'nota de credito
        drowFPV("nc_documento") = ""
        drowFPV("nc_fecha") = DBNull.Value
        drowFPV("nc_importe_total") = 0.0
        drowFPV("nc_saldo") = 0.0
        drowFPV("nc_diferencia") = 0.0
        drowFPV("nc_origen") = ""
        drowFPV("codigo_movimiento_caja_ref") = 0
        drowFPV("codigo_transaccion_ref") = 0
        drowFPV("flag_nc_otro_pos") = "N"
        'gift_card
        drowFPV("gift_card") = ""
        drowFPV("gift_fecha") = DBNull.Value
        drowFPV("gift_importe_total") = 0.0
        drowFPV("gift_saldo") = 0.0
        drowFPV("gift_diferencia") = 0.0
        ' tarjetas
        drowFPV("tarjeta_cuotas") = 0
        'otras formas de pago
        drowFPV("flag_credito") = "N"
        drowFPV("flag_cheque") = "N"
        drowFPV("flag_venta_personal") = "N"
        drowFPV("flag_gift_card") = "N"
        ' The "S" flag, together with the other flags set to "N", places this row in P_Vale during
        ' Actualizar_Labels_Pago.
        drowFPV("flag_vale") = "S"

        Tabla_FPV.Rows.Add(drowFPV)
        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Recalculates first so SCambio is current, then stores the change as a negative amount in the
    ''' single "000" row. Example: SCambio 12.50 gives importe -12.50. The "000" code matches no
    ''' category in Actualizar_Labels_Pago, so this row never adds to SPago.
    ''' </summary>
    Public Sub Vuelto()
        Actualizar_Labels_Pago()
        For Each drFPV As DataRow In Tabla_FPV.Rows
            If drFPV("codigo_forma_pagoventa") = "000" Then
                ' An existing change row is overwritten, not added to, because SCambio is always
                ' the full current change.
                drFPV("importe") = -Format(SCambio, "n")
                drFPV("importe_total") = -Format(SCambio, "n")
                Exit Sub
            End If
        Next
        'Adicionar el Vuelto
        Dim drowFPV As DataRow = Tabla_FPV.NewRow()
        drowFPV("codigo_forma_pagoventa") = "000"
        drowFPV("codigo_moneda") = "01"
        drowFPV("forma_pagoventa") = "VUELTO EFECTIVO " & ConfigurationManager.AppSettings("moneda_mn")
        drowFPV("abreviado") = "VUELTO " & ConfigurationManager.AppSettings("moneda_mn")
        drowFPV("importe_total") = -Format(SCambio, "n")
        drowFPV("importe") = -Format(SCambio, "n")
        'nota de credito
        drowFPV("nc_documento") = ""
        drowFPV("nc_fecha") = DBNull.Value
        drowFPV("nc_importe_total") = 0.0
        drowFPV("nc_saldo") = 0.0
        drowFPV("nc_diferencia") = 0.0
        drowFPV("nc_origen") = ""
        drowFPV("codigo_movimiento_caja_ref") = 0
        drowFPV("codigo_transaccion_ref") = 0
        drowFPV("flag_nc_otro_pos") = "N"
        'gift_card
        drowFPV("gift_card") = ""
        drowFPV("gift_fecha") = DBNull.Value
        drowFPV("gift_importe_total") = 0.0
        drowFPV("gift_saldo") = 0.0
        drowFPV("gift_diferencia") = 0.0
        ' tarjetas
        drowFPV("tarjeta_cuotas") = 0
        'otras formas de pago
        drowFPV("flag_credito") = "N"
        drowFPV("flag_cheque") = "N"
        drowFPV("flag_venta_personal") = "N"
        drowFPV("flag_gift_card") = "N"
        drowFPV("flag_vale") = "N"
        Tabla_FPV.Rows.Add(drowFPV)
        ' The grid filter hides the change row from the user, but the row stays in Tabla_FPV.
        gvCobranza.Columns("codigo_forma_pagoventa").FilterInfo = _
        New ColumnFilterInfo(ColumnFilterType.Custom, _
                             System.DBNull.Value, "[codigo_forma_pagoventa]<>'000'")
    End Sub

    ''' <summary>
    ''' When the touch-panel setting is true, this only recalculates. Otherwise it also resets the
    ''' amount and payment label and returns focus for the next entry.
    ''' </summary>
    Public Sub Validar_Panel_Cobranza()
        Actualizar_Labels_Pago()
        If CBool(ConfigurationManager.AppSettings("flag_touch_panel")) Then Exit Sub
        txtImporte.EditValue = 0.0
        lblFormaPago.Text = ""
        txtImporte.Focus()
    End Sub

    Public Sub EliminarFPV()
        Dim Respuesta As Mensaje_Confirmacion
        Dim drShowFPV As DataRow
        Dim drCol() As DataRow
        Dim Num As Integer
        Dim Codigo As String
        If gvCobranza.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then
            ' Document exchange ("006") rows, gift-card rows and rows that reference another
            ' transaction cannot be removed here.
            If gvCobranza.GetFocusedRowCellValue("codigo_forma_pagoventa") = "006" Then
                AlertControl1.Show(Me, "Error", "No se puede eliminar un Canje de Documentos", "error", My.Resources.problema)
                Exit Sub
            End If
            If gvCobranza.GetFocusedRowCellValue("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                AlertControl1.Show(Me, "Error", "No se puede eliminar un Gift Card", "error", My.Resources.problema)
                Exit Sub
            End If
            If gvCobranza.GetFocusedRowCellValue("codigo_transaccion_ref") > 0 Then
                AlertControl1.Show(Me, "Error", "No se puede eliminar una Nota de Credito de otro local", "error", My.Resources.problema)
                Exit Sub
            End If
            Respuesta = New Mensaje_Confirmacion
            Respuesta.Titulo = "Eliminar"
            Respuesta.Mensaje = "Eliminar la Forma de Pago : " & gvCobranza.GetFocusedRowCellValue("forma_pagoventa")
            Respuesta.ShowDialog()
            ' Deletion needs both the dialog's Tag "1" and a positive answer. Any other outcome
            ' deletes nothing, but the refresh below still runs.
            If Respuesta.Tag = "1" Then
                If Respuesta.Respuesta Then
                    Codigo = IIf(IsDBNull(gvCobranza.GetFocusedRowCellValue("forma_pagoventa")), "", gvCobranza.GetFocusedRowCellValue("forma_pagoventa"))
                    ' The focused row's movimiento chooses what is deleted, and a null movimiento
                    ' counts as 0.
                    Num = IIf(IsDBNull(gvCobranza.GetFocusedRowCellValue("movimiento")), 0, gvCobranza.GetFocusedRowCellValue("movimiento"))
                    'Protegiendo movimiento de Ver Reporte
                    For Each drFPV As DataRow In Tabla_FPV.Rows
                        ' Null movimiento values become 0 so the Select filter can match them. A
                        ' focused row without a movimiento therefore also removes every other row
                        ' without one, such as voucher and change rows, which never set it.
                        If IsDBNull(drFPV("movimiento")) Then drFPV("movimiento") = 0
                    Next
                    ' Accepting first leaves every row Unchanged, so Delete marks the rows, and
                    ' the AcceptChanges below removes them for good.
                    Tabla_FPV.AcceptChanges()
                    ' All rows that share the movimiento are removed together, so a payment stored
                    ' over several rows goes as one.
                    drCol = Tabla_FPV.Select("movimiento='" & Num & "'")
                    For Each drShowFPV In drCol
                        drShowFPV.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminacion", "Se elimino la Forma de Pago : " & Codigo, "ok", My.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", My.Resources.problema)
        End If
        ' Runs on every path, including a cancelled dialog or a missing selection, so totals and
        ' grid always reflect the table.
        Tabla_FPV.AcceptChanges()
        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
        Validar_Panel_Cobranza()
    End Sub

    ''' <summary>
    ''' Rebuilds every accumulator from Tabla_FPV. Each row falls into the first matching category:
    ''' code "001", code "004", then the gift-card, credit, cheque, staff-sale and voucher flags in
    ''' that order. Rows that match none, like the "000" change row, are ignored.
    ''' </summary>
    Public Sub Actualizar_Labels_Pago()
        SPago() = 0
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
        ' These label reads are replaced on both branches below.
        SRecibir = s_recibir.Text
        DRecibir = d_recibir.Text
        If Tabla_FPV.Rows.Count > 0 Then
            For Each drFPV As DataRow In Tabla_FPV.Rows
                If drFPV("codigo_forma_pagoventa") = "001" Then
                    P_Efectivo += drFPV("importe_total")
                ElseIf drFPV("codigo_forma_pagoventa") = "004" Then
                    P_NC += drFPV("importe_total")
                ElseIf drFPV("flag_gift_card") = "S" Then
                    P_Gift += drFPV("importe_total")
                ElseIf drFPV("flag_credito") = "S" Then
                    P_TC += drFPV("importe_total")
                ElseIf drFPV("flag_cheque") = "S" Then
                    P_Cheque += drFPV("importe_total")
                ElseIf drFPV("flag_venta_personal") = "S" Then
                    P_Personal += drFPV("importe_total")
                ElseIf drFPV("flag_vale") = "S" Then
                    P_Vale += drFPV("importe_total")
                End If
            Next
        End If
        SPago = P_Efectivo + P_NC + P_Gift + P_TC + P_Cheque + P_Personal + P_Vale
        ' Change is allowed only up to the cash paid. Example: S_Total 100 with cash 80 and card
        ' 40 gives SPago 120 and SCambio 20. Card 120 alone gives SCambio 0, since 20 exceeds cash
        ' 0.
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

        ' Foreign-currency equivalents divide by the exchange rate, for example 370 at 3.70 is
        ' 100. A zero rate yields zeros instead of a division by zero.
        If txtTipoCambio.EditValue <> 0 Then
            DPago = SPago / txtTipoCambio.EditValue
            DCambio = SCambio / txtTipoCambio.EditValue
            DRecibir = SRecibir / txtTipoCambio.EditValue
        Else
            DPago = 0
            DCambio = 0
            DRecibir = 0
        End If


        ' s_recibir is read back at the start of the next call, so its "n" formatting must stay
        ' convertible to a number.
        s_pago.Text = Format(SPago, "n")
        d_pago.Text = Format(DPago, "n")
        s_cambio.Text = Format(SCambio, "n")
        d_cambio.Text = Format(DCambio, "n")
        s_recibir.Text = Format(SRecibir, "n")
        d_recibir.Text = Format(DRecibir, "n")
    End Sub

    Private Sub btnEliminaPago_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
    Handles btnEliminaPago.ItemClick
        EliminarFPV()
    End Sub

    Private Sub gcPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcTarjetas.Click
        ' Clicking the card grid copies the focused card's name to the payment label and sends
        ' focus to the amount input.
        If gvTarjeta.GetFocusedRowCellValue("forma_pagoventa") <> Nothing Then
            lblFormaPago.Text = gvTarjeta.GetFocusedRowCellValue("forma_pagoventa")
            txtImporte.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Loads the commercial rate for the currency and date. On failure the previous rate stays, and
    ''' the alert shows the exception text.
    ''' </summary>
    Public Sub TipoCambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Comercial(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the credit note chosen in busDocRef: it must have a positive saldo and must not
    ''' already be used by a "004" row. The amount inputs are then prefilled with its saldo.
    ''' </summary>
    Private Sub busDocRef_Actualizado(ByVal Valor As String) Handles busDocRef.Actualizado
        If busDocRef.Codigo <> Nothing Then
            If busDocRef.Tabla.Rows(0)("saldo") <= 0 Then
                AlertControl1.Show(Me, "Denegado", "El Documento no tiene saldo por cobrar", "", My.Resources.problema)
                Exit Sub
            End If
            For Each drFPV As DataRow In Tabla_FPV.Rows
                If drFPV("codigo_forma_pagoventa") = "004" Then
                    ' This compares against the idtransaccion_notacredito value that
                    ' NotaCreditoActualiza stores.
                    If drFPV("idtransaccion_notacredito") = busDocRef.Codigo Then
                        AlertControl1.Show(Me, "Denegado", "No puede pagar con la misma Nota de Credito dos veces", "", My.Resources.problema)
                        Validar_Panel_Cobranza()
                        Exit Sub
                    End If
                End If
            Next
            txtImporteNC.EditValue = busDocRef.Tabla.Rows(0)("saldo")
            txtImporte.EditValue = txtImporteNC.EditValue
        End If
    End Sub

    ''' <summary>
    ''' Applies the selected credit note for the smaller of the amount owed and its saldo. Example:
    ''' owed 80 and saldo 50 gives importe 50 and difference 0. Owed 30 and saldo 50 gives importe
    ''' 30 and difference 20 left on the note.
    ''' </summary>
    Public Sub NotaCreditoActualiza()
        Dim vSaldoAplicacion As Decimal = 0.0
        'nota de credito
        Dim drowFPV As DataRow = Tabla_FPV.NewRow()
        drowFPV("gift_card") = ""
        drowFPV("gift_fecha") = DBNull.Value
        drowFPV("gift_importe_total") = 0.0
        drowFPV("gift_saldo") = 0.0
        drowFPV("gift_diferencia") = 0.0
        drowFPV("nc_documento") = busDocRef.Tabla.Rows(0)("doc")
        drowFPV("nc_fecha") = busDocRef.Tabla.Rows(0)("fecha_documento")
        ' SRecibir is the amount still owed, so it is only right if the labels were recalculated
        ' after the last change.
        drowFPV("nc_importe_total") = SRecibir
        drowFPV("nc_saldo") = busDocRef.Tabla.Rows(0)("saldo")
        If drowFPV("nc_importe_total") >= drowFPV("nc_saldo") Then
            drowFPV("nc_diferencia") = 0.0
            vSaldoAplicacion = drowFPV("nc_saldo")
        Else
            drowFPV("nc_diferencia") = drowFPV("nc_saldo") - drowFPV("nc_importe_total")
            vSaldoAplicacion = drowFPV("nc_importe_total")
        End If

        ' Takes the larger of the row count and the highest existing movimiento, plus one, so
        ' EliminarFPV never deletes this row together with another. Example: 3 rows with maximum
        ' movimiento 5 gives 6.
        Dim vMovimiento As Integer = Tabla_FPV.Rows.Count
        For Each drFPV As DataRow In Tabla_FPV.Rows
            If Not IsDBNull(drFPV("movimiento")) AndAlso CInt(drFPV("movimiento")) > vMovimiento Then vMovimiento = CInt(drFPV("movimiento"))
        Next
        drowFPV("movimiento") = vMovimiento + 1
        drowFPV("codigo_forma_pagoventa") = "004"
        ' The currency comes from the credit note, not "01", so a foreign-currency note keeps its
        ' own code.
        drowFPV("codigo_moneda") = busDocRef.Tabla.Rows(0)("codigo_moneda")
        drowFPV("forma_pagoventa") = "PAGO CON NC/" & busDocRef.Tabla.Rows(0)("doc") & " " & busDocRef.Tabla.Rows(0)("moneda_abreviado")
        drowFPV("abreviado") = "PAGO CON NC/" & busDocRef.Tabla.Rows(0)("doc") & " " & busDocRef.Tabla.Rows(0)("moneda_abreviado")
        drowFPV("importe_total") = vSaldoAplicacion
        drowFPV("importe") = vSaldoAplicacion

        drowFPV("tarjeta_cuotas") = 0
        drowFPV("flag_credito") = "N"
        drowFPV("flag_cheque") = "N"
        drowFPV("flag_venta_personal") = "N"
        drowFPV("flag_gift_card") = "N"
        drowFPV("flag_vale") = "N"
        drowFPV("fecha") = Now.Date
        drowFPV("idtransaccion_notacredito") = busDocRef.Codigo
        Tabla_FPV.Rows.Add(drowFPV)

        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()

    End Sub

End Class
