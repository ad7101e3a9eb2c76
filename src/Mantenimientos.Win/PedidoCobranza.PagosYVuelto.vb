' Keeps a checkout form's table of payment lines (Tabla_FPV) and its paid, change and amount-due
' figures in step with each other. Voucher and change rows are merged into one existing row where
' possible; credit-note rows are always appended. Actualizar_Labels_Pago sums importe_total by
' payment category, compares the result with S_Total and converts it with the rate in
' txtTipoCambio. Vuelto relies on the SCambio that this leaves, so it recalculates first. Deleting
' a line removes every row that shares the focused row's movimiento value, and certain payment
' kinds cannot be deleted.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration

Partial Public Class PedidoCobranza
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds Imp to the local-currency ("01") voucher line, merging into an existing row if there is
    ''' one. It refuses any amount above the amount still due.
    ''' </summary>
    Public Sub Vale_Actualizar(ByVal Imp As Decimal)

        ' SRecibir is compared after "n" formatting, so it is rounded to display precision. For
        ' example, an amount due of 50.004 shows as 50.00, and an Imp of 50.00 passes.
        If Imp > Format(SRecibir, "n") Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
            Me.Validar_Panel_Cobranza()
            Exit Sub
        End If

        Dim Fila As DataRow
        ' A match needs both the configured voucher code and currency "01". After merging into
        ' that row the method returns at once.
        For Each Fila In Tabla_FPV.Rows
            If Fila.Item("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_vale_pos") And Fila.Item("codigo_moneda") = "01" Then
                Fila.Item("importe") = Fila.Item("importe") + Imp
                Fila.Item("importe_total") = Fila.Item("importe_total") + Imp
                Exit Sub
            End If
        Next
        Fila = Tabla_FPV.NewRow
        ' The sequence is one more than the current row count, so a table with two rows gives the
        ' new row 3.
        Fila("secuencia_movimiento") = Tabla_FPV.Rows.Count + 1
        Fila.Item("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_vale_pos")
        Fila.Item("codigo_moneda") = "01"
        Fila.Item("forma_pagoventa") = "VALE DE DESCUENTO " + ConfigurationManager.AppSettings("moneda_mn")
        Fila.Item("abreviado") = "VALE DSCTO." + ConfigurationManager.AppSettings("moneda_mn")
        Fila.Item("importe_total") = Imp
        Fila.Item("importe") = Imp
        ' Every other column gets a neutral value so the row carries no nulls for the credit-note
        ' and gift-card fields. The flag_vale value of "S" is what places it under P_Vale when
        ' totals are summed.
        Fila.Item("nc_documento") = ""
        Fila.Item("nc_fecha") = DBNull.Value
        Fila.Item("nc_importe_total") = 0.0R
        Fila.Item("nc_saldo") = 0.0R
        Fila.Item("nc_diferencia") = 0.0R
        Fila.Item("nc_origen") = ""
        Fila.Item("codigo_movimiento_caja_ref") = 0
        Fila.Item("codigo_transaccion_ref") = 0
        Fila.Item("flag_nc_otro_pos") = "N"
        Fila.Item("gift_card") = ""
        Fila.Item("gift_fecha") = DBNull.Value
        Fila.Item("gift_importe_total") = 0.0R
        Fila.Item("gift_saldo") = 0.0R
        Fila.Item("gift_diferencia") = 0.0R
        Fila.Item("tarjeta_cuotas") = 0
        Fila.Item("flag_credito") = "N"
        Fila.Item("flag_cheque") = "N"
        Fila.Item("flag_venta_personal") = "N"
        Fila.Item("flag_gift_card") = "N"
        Fila.Item("flag_vale") = "S"
        Tabla_FPV.Rows.Add(Fila)
        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub
    ''' <summary>
    ''' Writes the change owed as a negative amount on the single "000" row, creating that row if
    ''' needed. For example, a total of 80 paid with 100 cash gives SCambio 20, so importe becomes
    ''' -20.
    ''' </summary>
    Public Sub Vuelto()
        Dim Fila As DataRow
        ' Must run first because SCambio is only current after the totals are recalculated.
        Call Actualizar_Labels_Pago()
        For Each Fila In Tabla_FPV.Rows

            If Fila("codigo_forma_pagoventa") = "000" Then
                Fila("importe") = -Format(SCambio, "n")
                Fila("importe_total") = -Format(SCambio, "n")

                Exit Sub
            End If
        Next
        ' The "000" row matches no category in Actualizar_Labels_Pago, because its code is neither
        ' 001 nor 004 and all its flags are "N". Its negative amount therefore never lowers SPago.
        Fila = Tabla_FPV.NewRow
        Fila.Item("codigo_forma_pagoventa") = "000"
        Fila.Item("codigo_moneda") = "01"
        Fila.Item("forma_pagoventa") = "VUELTO EFECTIVO " + ConfigurationManager.AppSettings("moneda_mn")
        Fila.Item("abreviado") = "VUELTO " + ConfigurationManager.AppSettings("moneda_mn")
        Fila.Item("importe_total") = -Format(SCambio, "n")
        Fila.Item("importe") = -Format(SCambio, "n")
        Fila.Item("nc_documento") = ""
        Fila.Item("nc_fecha") = DBNull.Value
        Fila.Item("nc_importe_total") = 0.0R
        Fila.Item("nc_saldo") = 0.0R
        Fila.Item("nc_diferencia") = 0.0R
        Fila.Item("nc_origen") = ""
        Fila.Item("codigo_movimiento_caja_ref") = 0
        Fila.Item("codigo_transaccion_ref") = 0
        Fila.Item("flag_nc_otro_pos") = "N"
        Fila.Item("gift_card") = ""
        Fila.Item("gift_fecha") = DBNull.Value
        Fila.Item("gift_importe_total") = 0.0R
        Fila.Item("gift_saldo") = 0.0R
        Fila.Item("gift_diferencia") = 0.0R
        Fila.Item("tarjeta_cuotas") = 0
        Fila.Item("flag_credito") = "N"
        Fila.Item("flag_cheque") = "N"
        Fila.Item("flag_venta_personal") = "N"
        Fila.Item("flag_gift_card") = "N"
        Fila.Item("flag_vale") = "N"
        Tabla_FPV.Rows.Add(Fila)
        ' Hides the change row from the payments grid with a custom filter. The filter is only
        ' applied when the row is first created.
        gvCobranza.Columns("codigo_forma_pagoventa").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(DevExpress.XtraGrid.Columns.ColumnFilterType.Custom, DBNull.Value, "[codigo_forma_pagoventa]<>'000'")
    End Sub
    Public Sub Validar_Panel_Cobranza()
        Call Actualizar_Labels_Pago()
        ' The setting string is converted implicitly to Boolean. When it is true, the entry fields
        ' keep their values.
        If ConfigurationManager.AppSettings("flag_touch_panel") Then Exit Sub

        txtImporte.EditValue = 0.0R
        lblFormaPago.Text = ""
        txtImporte.Focus()
    End Sub
    ''' <summary>
    ''' Deletes the focused payment line, together with every row that shares its movimiento, after
    ''' the user confirms.
    ''' </summary>
    Public Sub EliminarFPV()
        ' When no row is focused the cell value is Nothing, which VB treats as equal to "". That
        ' case goes to the "nothing selected" alert.
        If gvCobranza.GetFocusedRowCellValue("codigo_forma_pagoventa") <> "" Then

            ' Document exchanges ("006"), gift cards and credit notes that reference another
            ' transaction (codigo_transaccion_ref > 0) cannot be removed here.
            If gvCobranza.GetFocusedRowCellValue("codigo_forma_pagoventa") = "006" Then
                AlertControl1.Show(Me, "Error", "No se puede eliminar un Canje de Documentos", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                Exit Sub
            End If

            If gvCobranza.GetFocusedRowCellValue("codigo_forma_pagoventa") = ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                AlertControl1.Show(Me, "Error", "No se puede eliminar un Gift Card", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                Exit Sub
            End If
            If gvCobranza.GetFocusedRowCellValue("codigo_transaccion_ref") > 0 Then
                AlertControl1.Show(Me, "Error", "No se puede eliminar una Nota de Credito de otro local", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                Exit Sub
            End If
            Dim Pide_Confirmacion As New Mensaje_Confirmacion
            Pide_Confirmacion.Titulo = "Eliminar"
            Pide_Confirmacion.Mensaje = "Eliminar la Forma de Pago : " & gvCobranza.GetFocusedRowCellValue("forma_pagoventa")
            Pide_Confirmacion.ShowDialog()
            ' The rows are deleted only when the dialog sets Tag to "1" and Respuesta to true.
            If Pide_Confirmacion.Tag = "1" Then
                If Pide_Confirmacion.Respuesta Then
                    Dim Valor_Eliminado As String = IIf(IsDBNull(gvCobranza.GetFocusedRowCellValue("forma_pagoventa")), "", gvCobranza.GetFocusedRowCellValue("forma_pagoventa"))
                    Dim Movimiento As Integer = IIf(IsDBNull(gvCobranza.GetFocusedRowCellValue("movimiento")), 0, gvCobranza.GetFocusedRowCellValue("movimiento"))
                    Dim Filas_T As DataRow
                    ' Null movimiento values become 0 so the Select filter below can match them.
                    ' As a result, every row that never received a movimiento shares 0. Voucher
                    ' and change rows are such rows, so deleting one of them removes the others
                    ' too.
                    For Each Filas_T In Tabla_FPV.Rows
                        If IsDBNull(Filas_T.Item("movimiento")) Then
                            Filas_T.Item("movimiento") = 0
                        End If
                    Next
                    Tabla_FPV.AcceptChanges()

                    Dim V() As DataRow = Tabla_FPV.Select("movimiento='" & Movimiento & "'")
                    Dim Fila_T As DataRow
                    For Each Fila_T In V
                        ' Delete only marks the rows. The AcceptChanges call after the If block
                        ' removes them from the table.
                        Fila_T.Delete()
                    Next
                    AlertControl1.Show(Me, "Eliminacion", "Se elimino la Forma de Pago : " + Valor_Eliminado, "ok", Global.Mantenimientos.Win.My.Resources.Resources.ok)
                End If
            End If
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro para eliminar", "error", Global.Mantenimientos.Win.My.Resources.Resources.problema)
        End If
        Tabla_FPV.AcceptChanges()
        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
        Validar_Panel_Cobranza()
    End Sub
    ''' <summary>
    ''' Recomputes the paid total, change and amount due in local currency and in the converted
    ''' currency. It then writes all six figures to the labels.
    ''' </summary>
    Public Sub Actualizar_Labels_Pago()
        SPago = 0.0R
        DPago = 0.0R
        SCambio = 0.0R
        DCambio = 0.0R
        P_Efectivo = 0.0R
        P_NC = 0.0R
        P_Gift = 0.0R
        P_TC = 0.0R
        P_Cheque = 0.0R
        P_Personal = 0.0R
        P_Vale = 0.0R

        SRecibir = s_recibir.Text
        DRecibir = d_recibir.Text

        If Tabla_FPV.Rows.Count > 0 Then
            Dim Fila As DataRow
            For Each Fila In Tabla_FPV.Rows
                ' The categories are exclusive and the first match wins: code 001 is cash, 004 is
                ' a credit note, and then the flags are checked in order. A row that matches none
                ' of them adds nothing.
                If Fila("codigo_forma_pagoventa") = "001" Then
                    P_Efectivo = P_Efectivo + Fila("importe_total")
                ElseIf Fila("codigo_forma_pagoventa") = "004" Then
                    P_NC = P_NC + Fila("importe_total")
                ElseIf Fila("flag_gift_card") = "S" Then
                    P_Gift = P_Gift + Fila("importe_total")
                ElseIf Fila("flag_credito") = "S" Then
                    P_TC = P_TC + Fila("importe_total")
                ElseIf Fila("flag_cheque") = "S" Then
                    P_Cheque = P_Cheque + Fila("importe_total")
                ElseIf Fila("flag_venta_personal") = "S" Then
                    P_Personal = P_Personal + Fila("importe_total")
                ElseIf Fila("flag_vale") = "S" Then
                    P_Vale = P_Vale + Fila("importe_total")

                End If
            Next
        End If

        SPago = P_Efectivo + P_NC + P_Gift + P_TC + P_Cheque + P_Personal + P_Vale

        ' Change is never more than the cash given. With a total of 80, card 70 and cash 30, SPago
        ' is 100 and the change is 20. With 100 paid by card alone the change would be 20, which
        ' exceeds cash of 0, so it resets to 0.
        If SPago >= S_Total Then
            SRecibir = 0.0R
            SCambio = SPago - S_Total
            If SCambio > P_Efectivo Then
                SCambio = 0.0R
            End If
        Else
            SRecibir = S_Total - SPago
            SCambio = 0.0R
        End If


        ' Divides by the exchange rate. For example, a rate of 3.5 turns an SPago of 100 into a
        ' DPago of about 28.57. A zero rate sets all converted figures to 0 instead of dividing.
        If txtTipoCambio.EditValue <> 0 Then
            DPago = SPago / txtTipoCambio.EditValue
            DCambio = SCambio / txtTipoCambio.EditValue
            DRecibir = SRecibir / txtTipoCambio.EditValue
        Else
            DPago = 0
            DCambio = 0
            DRecibir = 0
        End If

        ' The labels hold "n"-formatted text, and SRecibir and DRecibir are read back from that
        ' text on the next call.
        s_pago.Text = Format(SPago, "n")
        d_pago.Text = Format(DPago, "n")
        s_cambio.Text = Format(SCambio, "n")
        d_cambio.Text = Format(DCambio, "n")
        s_recibir.Text = Format(SRecibir, "n")
        d_recibir.Text = Format(DRecibir, "n")

    End Sub
    Private Sub btnEliminaPago_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminaPago.ItemClick
        Me.EliminarFPV()
    End Sub

    ''' <summary>
    ''' Clicking the card grid copies the focused payment name into lblFormaPago, ready for an
    ''' amount to be typed.
    ''' </summary>
    Private Sub gcPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcTarjetas.Click
        If gvTarjeta.GetFocusedRowCellValue("forma_pagoventa") <> Nothing Then
            lblFormaPago.Text = gvTarjeta.GetFocusedRowCellValue("forma_pagoventa")
            txtImporte.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Loads the commercial rate for the currency and date. If the lookup throws, an alert shows
    ''' the exception message and the current rate stays unchanged.
    ''' </summary>
    Public Sub TipoCambio(ByVal Codigo_Moneda As String, ByVal Fecha As Date)
        Try
            txtTipoCambio.EditValue = Tipo_Cambio_BL.Obtener_TC_Comercial(Codigo_Moneda, Fecha)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, Global.Mantenimientos.Win.My.Resources.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' When a reference document is chosen, only the first row of its lookup table is used. A
    ''' balance of zero or less is rejected, and so is a credit note already present on a "004" row.
    ''' Otherwise both amount fields are set to the balance.
    ''' </summary>
    Private Sub busDocRef_Actualizado(ByVal Valor As String) Handles busDocRef.Actualizado
        If busDocRef.Codigo <> Nothing Then
            If busDocRef.Tabla.Rows(0).Item("saldo") <= 0 Then
                AlertControl1.Show(Me, "Denegado", "El Documento no tiene saldo por cobrar", "", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                Exit Sub
            Else
                Dim Fila As DataRow
                For Each Fila In Tabla_FPV.Rows
                    If Fila.Item("codigo_forma_pagoventa") = "004" Then
                        If Fila.Item("idtransaccion_notacredito") = busDocRef.Codigo Then
                            AlertControl1.Show(Me, "Denegado", "No puede pagar con la misma Nota de Credito dos veces", "", Global.Mantenimientos.Win.My.Resources.Resources.problema)
                            Me.Validar_Panel_Cobranza()
                            Exit Sub
                        End If
                    End If
                Next
            End If
            txtImporteNC.EditValue = busDocRef.Tabla.Rows(0).Item("saldo")
            txtImporte.EditValue = txtImporteNC.EditValue
        End If
    End Sub
    ''' <summary>
    ''' Appends a credit-note payment for the smaller of the amount due and the note's balance. For
    ''' example, 50 due against a balance of 80 gives an importe of 50 and an nc_diferencia of 30.
    ''' With 100 due, the importe is 80 and the difference is 0.
    ''' </summary>
    Public Sub NotaCreditoActualiza()

        Dim WImporte As Decimal = 0.0R
        Dim fila_T As DataRow = Tabla_FPV.NewRow
        fila_T.Item("gift_card") = ""
        fila_T.Item("gift_fecha") = DBNull.Value
        fila_T.Item("gift_importe_total") = 0.0R
        fila_T.Item("gift_saldo") = 0.0R
        fila_T.Item("gift_diferencia") = 0.0R

        fila_T.Item("nc_documento") = busDocRef.Tabla.Rows(0).Item("doc")
        fila_T.Item("nc_fecha") = busDocRef.Tabla.Rows(0).Item("fecha_documento")
        ' nc_importe_total holds the amount currently due, not the note's own total.
        fila_T.Item("nc_importe_total") = SRecibir
        fila_T.Item("nc_saldo") = busDocRef.Tabla.Rows(0).Item("saldo")
        If fila_T.Item("nc_importe_total") >= fila_T.Item("nc_saldo") Then
            fila_T.Item("nc_diferencia") = 0.0R
            WImporte = fila_T.Item("nc_saldo")
        Else
            fila_T.Item("nc_diferencia") = fila_T.Item("nc_saldo") - fila_T.Item("nc_importe_total")
            WImporte = fila_T.Item("nc_importe_total")
        End If
        ' Sets movimiento to the highest existing value plus one, skipping nulls. EliminarFPV
        ' deletes rows grouped by this key.
        Dim Ultimo_Movimiento As Integer = 0
        For Each Fila_M As DataRow In Tabla_FPV.Rows
            If Not IsDBNull(Fila_M.Item("movimiento")) AndAlso CInt(Fila_M.Item("movimiento")) > Ultimo_Movimiento Then
                Ultimo_Movimiento = CInt(Fila_M.Item("movimiento"))
            End If
        Next
        fila_T.Item("movimiento") = Ultimo_Movimiento + 1
        fila_T.Item("codigo_forma_pagoventa") = "004"
        fila_T.Item("codigo_moneda") = busDocRef.Tabla.Rows(0).Item("codigo_moneda")
        fila_T.Item("forma_pagoventa") = "PAGO CON NC/" & busDocRef.Tabla.Rows(0).Item("doc") & " " & busDocRef.Tabla.Rows(0).Item("moneda_abreviado")
        fila_T.Item("abreviado") = "PAGO CON NC/" & busDocRef.Tabla.Rows(0).Item("doc") & " " & busDocRef.Tabla.Rows(0).Item("moneda_abreviado")
        fila_T.Item("importe_total") = WImporte
        fila_T.Item("importe") = WImporte
        fila_T.Item("tarjeta_cuotas") = 0
        fila_T.Item("flag_credito") = "N"
        fila_T.Item("flag_cheque") = "N"
        fila_T.Item("flag_venta_personal") = "N"
        fila_T.Item("flag_gift_card") = "N"
        fila_T.Item("flag_vale") = "N"
        fila_T.Item("fecha") = Now.Date
        fila_T.Item("idtransaccion_notacredito") = busDocRef.Codigo
        Tabla_FPV.Rows.Add(fila_T)
        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()

    End Sub
End Class
