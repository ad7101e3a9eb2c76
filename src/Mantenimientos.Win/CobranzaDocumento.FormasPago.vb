' Runs a payment-collection dialog for a document, building the payment lines in the shared table
' Tabla_FPV while the amounts still owed are tracked in SRecibir and DRecibir. On load, inicio
' binds the card list and Tabla_FPV to their grids and shows the totals due. The check buttons
' pick a payment method and show the matching tab page. Pressing Enter in txtImporte sends the
' amount to that method's routine, which adds it to a matching row or appends a new one, then
' refreshes the grid and calls Validar_Panel_Cobranza. Saving sets Tag to "1" before closing, the
' same signal read back from the TarjetaCredito and Cheques sub-dialogs.
Imports DevExpress.XtraEditors.Repository
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports Reportes.Win

Partial Public Class CobranzaDocumento
    Inherits DevExpress.XtraEditors.XtraForm







    Public Sub inicio()

        Try
            ' An Id of 0 loads no record into BE; any other value replaces BE with the record
            ' fetched by that Id.
            If Id = 0 Then
            Else
                Me.BE = BL.traerPorId(Id)
            End If

            Dim objbl As New FormaPagoComercial_BL
            TBTarjetas = objbl.Listar_Todos_Tarjetas_Credito()
            gcTarjetas.DataSource = TBTarjetas
            gvTarjeta.BestFitColumns()

            ' The grid is bound to Tabla_FPV itself, so rows that the *_Actualizar routines add or
            ' change appear after gvCobranza.RefreshData.
            gcCobranza.DataSource = Tabla_FPV
            gvCobranza.BestFitColumns()

            ' The "n" format shows the totals with two decimals and group separators. SRecibir and
            ' DRecibir keep the unformatted values, which the balance checks below compare
            ' against.
            s_recibir.Text = Format(S_Total, "n")
            d_recibir.Text = Format(D_Total, "n")
            SRecibir = S_Total
            DRecibir = D_Total

            TipoCambio("02", Now)

            txtImporte.Focus()

            ' The cheque currency lookup is bound only when TBMonedas exists. Without it, no
            ' currency can be picked, and the Enter handler will refuse every cheque.
            If Not IsNothing(TBMonedas) Then
                cbMonedaCheque.Properties.DataSource = TBMonedas
            End If

            Actualizar_Labels_Pago()

        Catch ex As Exception
            ' Any failure while loading is shown in an alert with the exception text. The form
            ' stays open with whatever was bound before the failure.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Public Sub producto()

    End Sub

    Public Sub eliminar()

    End Sub

    Public Sub salir()
        Me.Close()
    End Sub


    ''' <summary>
    ''' A True result stops guardar before it closes the form. As written it returns False, so every
    ''' save goes through.
    ''' </summary>
    Public Function validar() As Boolean
        Return False

    End Function

    Public Sub guardar()
        Try
            If validar() Then
                Exit Sub
            End If

            ' Tag "1" tells the code that opened this dialog that the payments were confirmed.
            ' salir closes without setting it.
            Me.Tag = "1"
            Me.Close()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub preparar()

    End Sub

    Public Sub validarUsuario()
        Try

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


    Private Sub plantilla_editar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.salir()
    End Sub

    Private Sub btnGuardar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        Me.guardar()
    End Sub

    Private Sub btnEfectivoSoles_CheckedChanged(sender As Object, e As EventArgs) Handles btnEfectivoSoles.CheckedChanged
        ' CheckedChanged also fires when a button is unchecked, so each handler acts only for the
        ' button that became checked. The cash handlers zero the amount and hide the whole tab
        ' control.
        If btnEfectivoSoles.Checked = True Then
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
            lblFormaPago.Text = "Efectivo S/."
            XtraTabControl1.Visible = False
            tabTarjetas.PageVisible = False
            tabNotaCredito.PageVisible = False
        End If
    End Sub
    Private Sub btnEfectivoDolares_CheckedChanged(sender As Object, e As EventArgs) Handles btnEfectivoDolares.CheckedChanged
        If btnEfectivoDolares.Checked = True Then
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
            lblFormaPago.Text = "Efectivo US$"
            XtraTabControl1.Visible = False
            tabTarjetas.PageVisible = False
            tabNotaCredito.PageVisible = False
        End If
    End Sub
    Private Sub btnTarjetaCredito_CheckedChanged(sender As Object, e As EventArgs) Handles btnTarjetaCredito.CheckedChanged
        ' Unlike the cash buttons, this leaves txtImporte and lblFormaPago unchanged and shows
        ' only the cards tab.
        If btnTarjetaCredito.Checked = True Then
            lbTarjeta.Visible = True
            XtraTabControl1.Visible = True
            tabTarjetas.PageVisible = True
            tabNotaCredito.PageVisible = False
            tabCheque.PageVisible = False
        End If
    End Sub
    Private Sub btnNotaCredito_CheckedChanged(sender As Object, e As EventArgs) Handles btnNotaCredito.CheckedChanged
        If btnNotaCredito.Checked = True Then
            lblFormaPago.Text = "Nota Credito"
            XtraTabControl1.Visible = True
            tabTarjetas.PageVisible = False
            tabNotaCredito.PageVisible = True
            tabCheque.PageVisible = False
        End If
    End Sub
    Private Sub btnChekes_CheckedChanged(sender As Object, e As EventArgs) Handles btnChekes.CheckedChanged
        ' lbTarjeta ends up hidden after the two assignments. Both cheque dates start at the
        ' current date and time.
        If btnChekes.Checked = True Then
            lbTarjeta.Visible = True
            lblFormaPago.Text = "Cheque"
            XtraTabControl1.Visible = True
            lbTarjeta.Visible = False
            tabCheque.PageVisible = True
            tabTarjetas.PageVisible = False
            tabNotaCredito.PageVisible = False
            deFechaCobranzaCheque.EditValue = Now
            deFechaEmisionCheque.EditValue = Now
        End If
    End Sub
    Private Sub txtImporte_KeyDown(sender As Object, e As KeyEventArgs) Handles txtImporte.KeyDown
        ' Only Enter records the amount. The branch follows whichever payment button is checked,
        ' and if none is checked, nothing is added but the grid is still refreshed.
        If e.KeyData = Keys.Enter Then
            If btnEfectivoSoles.Checked Then
                EfectivoSoles_Actualizar(txtImporte.EditValue)
            ElseIf btnEfectivoDolares.Checked Then
                EfectivoDolares_Actualizar(txtImporte.EditValue)
            ElseIf btnTarjetaCredito.Checked Then
                TarjetaCredito_Actualizar(txtImporte.EditValue)
            ElseIf btnNotaCredito.Checked Then
                ' After the credit-note update, the document search and the credit-note amount are
                ' cleared so the next note starts empty.
                NotaCreditoActualiza()
                busDocRef.Limpiar()
                txtImporteNC.EditValue = 0.0
            ElseIf btnChekes.Checked Then
                ' Bank, cheque number and currency are checked in that order. The first missing
                ' one gets an alert and the focus, and the handler exits without adding a row or
                ' refreshing.
                If txtBanco.EditValue = Nothing Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar el Banco.", "", My.Resources.problema)
                    txtBanco.Focus()
                    Exit Sub
                End If

                If txtNumeroCheque.EditValue = Nothing Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar el N° de Cheque.", "", My.Resources.problema)
                    txtNumeroCheque.Focus()
                    Exit Sub
                End If

                If cbMonedaCheque.EditValue = Nothing Then
                    AlertControl1.Show(Me, "Denegado", "Debe ingresar la Moneda del Cheque.", "", My.Resources.problema)
                    cbMonedaCheque.Focus()
                    Exit Sub
                End If

                Cheque_Actualizar(txtImporte.EditValue)

            End If

            gvCobranza.RefreshData()
            gvCobranza.BestFitColumns()
            Validar_Panel_Cobranza()


        End If
    End Sub

    ''' <summary>
    ''' Soles cash uses a single row keyed by payment code "001" and currency "01". A second amount
    ''' is summed into it, so 50 then 30 gives one row with importe and importe_total both 80.
    ''' </summary>
    Sub EfectivoSoles_Actualizar(Imp As Decimal)

        Dim Row1 As DataRow
        ' The loop exits on the first match, so the code below runs only when no such row exists.
        For Each Row1 In Tabla_FPV.Rows
            If Row1("codigo_forma_pagoventa") = "001" And Row1("codigo_moneda") = "01" Then
                Row1("importe") = Row1("importe") + Imp
                Row1("importe_total") = Row1("importe_total") + Imp
                Exit Sub
            End If
        Next

        Row1 = Tabla_FPV.NewRow
        ' The movement number is the row count plus one, taken before Add. With two rows already
        ' present, the new row gets 3.
        Row1("movimiento") = Tabla_FPV.Rows.Count + 1
        Row1("codigo_forma_pagoventa") = "001"
        Row1("codigo_moneda") = "01"
        ' The label text joins "EFECTIVO " with the moneda_mn setting from the application
        ' configuration.
        Row1("forma_pagoventa") = "EFECTIVO " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
        Row1("abreviado") = "EFECTIVO " + System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
        Row1("importe_total") = Imp
        Row1("importe") = Imp
        Row1("nc_documento") = ""
        Row1("nc_fecha") = DBNull.Value
        Row1("nc_importe_total") = 0.0
        Row1("nc_saldo") = 0.0
        Row1("nc_diferencia") = 0.0
        Row1("nc_origen") = ""
        Row1("codigo_movimiento_caja_ref") = 0
        Row1("codigo_transaccion_ref") = 0
        Row1("flag_nc_otro_pos") = "N"
        Row1("gift_card") = ""
        Row1("gift_fecha") = DBNull.Value
        Row1("gift_importe_total") = 0.0
        Row1("gift_saldo") = 0.0
        Row1("gift_diferencia") = 0.0
        Row1("tarjeta_cuotas") = 0
        Row1("flag_credito") = "N"
        Row1("flag_cheque") = "N"
        Row1("flag_venta_personal") = "N"
        Row1("flag_gift_card") = "N"
        Row1("flag_vale") = "N"
        Row1("flag_cancelacion_auto") = "N"
        Row1("flag_pos") = "N"
        Row1("fecha") = Now.Date
        Row1("idtransaccion_notacredito") = 0
        Tabla_FPV.Rows.Add(Row1)


        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Dollar cash uses the row keyed by "001" and currency "02". importe holds the entered
    ''' dollars, and importe_total holds them times txtTipoCambio. At a rate of 3.75, entering 100
    ''' stores 100 and 375, and a later 20 brings them to 120 and 450.
    ''' </summary>
    Sub EfectivoDolares_Actualizar(Imp As Decimal)
        Dim Row1 As DataRow
        For Each Row1 In Tabla_FPV.Rows
            If Row1("codigo_forma_pagoventa") = "001" And Row1("codigo_moneda") = "02" Then
                Row1("importe") = Row1("importe") + Imp
                Row1("importe_total") = Row1("importe_total") + (Imp * txtTipoCambio.EditValue)
                Exit Sub
            End If
        Next

        Row1 = Tabla_FPV.NewRow
        Row1("movimiento") = Tabla_FPV.Rows.Count + 1
        Row1("codigo_forma_pagoventa") = "001"
        Row1("codigo_moneda") = "02"
        Row1("forma_pagoventa") = "EFECTIVO " + System.Configuration.ConfigurationManager.AppSettings("moneda_me")
        Row1("abreviado") = "EFECTIVO " + System.Configuration.ConfigurationManager.AppSettings("moneda_me")
        Row1("importe_total") = Imp * txtTipoCambio.EditValue
        Row1("importe") = Imp
        Row1("nc_documento") = ""
        Row1("nc_fecha") = DBNull.Value
        Row1("nc_importe_total") = 0.0
        Row1("nc_saldo") = 0.0
        Row1("nc_diferencia") = 0.0
        Row1("nc_origen") = ""
        Row1("codigo_movimiento_caja_ref") = 0
        Row1("codigo_transaccion_ref") = 0
        Row1("flag_nc_otro_pos") = "N"
        Row1("gift_card") = ""
        Row1("gift_fecha") = DBNull.Value
        Row1("gift_importe_total") = 0.0
        Row1("gift_saldo") = 0.0
        Row1("gift_diferencia") = 0.0
        Row1("tarjeta_cuotas") = 0
        Row1("flag_credito") = "N"
        Row1("flag_cheque") = "N"
        Row1("flag_venta_personal") = "N"
        Row1("flag_gift_card") = "N"
        Row1("flag_vale") = "N"
        Row1("flag_cancelacion_auto") = "N"
        Row1("flag_pos") = "N"
        Row1("fecha") = Now.Date
        Row1("idtransaccion_notacredito") = 0
        Tabla_FPV.Rows.Add(Row1)

        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Card details picked in the TarjetaCredito dialog are kept in form fields for later use.
    ''' Tarjeta_Cuotas becomes the installment count of the next card row.
    ''' </summary>
    Public Sub TarjetaCredito()

        Actualizar_Labels_Pago()
        ' Format returns the balance rounded to two decimals as text, which is then compared with
        ' 0. A balance of 0.004 formats as "0.00" and counts as nothing owed.
        If Format(SRecibir, "n") = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If

        Dim frm As New TarjetaCredito
        frm.ShowDialog()
        ' Tag "1" means the card dialog was confirmed. On any other result, only the panel is
        ' re-validated.
        If frm.Tag = "1" Then
            Codigo_Forma_PagoVenta = frm.Codigo_Forma_PagoVenta
            Forma_PagoVenta = frm.Forma_PagoVenta
            Forma_PagoVenta_Abreviado = frm.Forma_PagoVenta_Abreviado
            Tarjeta_Cuotas = frm.Nro_Cuotas
            lbTarjeta.Visible = True
            lbTarjeta.Text = Forma_PagoVenta
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
        Else
            Validar_Panel_Cobranza()
        End If
    End Sub
    ''' <summary>
    ''' The amount is checked against the balance rounded to two decimals. With SRecibir at 50.004,
    ''' an entry of 50.00 passes and 50.01 is refused.
    ''' </summary>
    Sub TarjetaCredito_Actualizar(Imp As Decimal)
        If Convert.ToDouble(Imp) > Format(SRecibir, "n") Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If

        Dim Row1 As DataRow
        For Each Row1 In Tabla_FPV.Rows
            ' The card code comes from the focused row of gvTarjeta, so card rows merge by that
            ' code in currency "01". Changing the focus before pressing Enter starts a separate
            ' row.
            If Row1("codigo_forma_pagoventa") = Me.gvTarjeta.GetFocusedRowCellValue("codigo_forma_pagoventa") And Row1("codigo_moneda") = "01" Then
                Row1("importe") = Row1("importe") + Imp
                Row1("importe_total") = Row1("importe_total") + Imp
                Exit Sub
            End If
        Next

        Row1 = Tabla_FPV.NewRow
        Row1("movimiento") = Tabla_FPV.Rows.Count + 1
        Row1("codigo_forma_pagoventa") = Me.gvTarjeta.GetFocusedRowCellValue("codigo_forma_pagoventa")
        Row1("codigo_moneda") = "01"
        Row1("forma_pagoventa") = Me.gvTarjeta.GetFocusedRowCellValue("forma_pagoventa") & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
        Row1("abreviado") = Me.gvTarjeta.GetFocusedRowCellValue("abreviado") & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
        Row1("importe_total") = Imp
        Row1("importe") = Imp
        Row1("nc_documento") = ""
        Row1("nc_fecha") = DBNull.Value
        Row1("nc_importe_total") = 0.0
        Row1("nc_saldo") = 0.0
        Row1("nc_diferencia") = 0.0
        Row1("nc_origen") = ""
        Row1("codigo_movimiento_caja_ref") = 0
        Row1("codigo_transaccion_ref") = 0
        Row1("flag_nc_otro_pos") = "N"
        Row1("gift_card") = ""
        Row1("gift_fecha") = DBNull.Value
        Row1("gift_importe_total") = 0.0
        Row1("gift_saldo") = 0.0
        Row1("gift_diferencia") = 0.0
        Row1("tarjeta_cuotas") = Tarjeta_Cuotas
        ' Card rows are the ones marked with flag_credito "S". Their description is the card name
        ' followed by the moneda_mn setting.
        Row1("flag_credito") = "S"
        Row1("flag_cheque") = "N"
        Row1("flag_venta_personal") = "N"
        Row1("flag_gift_card") = "N"
        Row1("flag_vale") = "N"
        Tabla_FPV.Rows.Add(Row1)

        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Works like TarjetaCredito, but with the Cheques dialog. Forma_PagoVenta_Abreviado from that
    ''' dialog becomes the start of the next cheque row's abbreviation.
    ''' </summary>
    Public Sub Cheque()
        Actualizar_Labels_Pago()
        If Format(SRecibir, "n") = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If

        Dim frm As New Cheques
        frm.ShowDialog()
        If frm.Tag = "1" Then
            Codigo_Forma_PagoVenta = frm.Codigo_Forma_PagoVenta
            Forma_PagoVenta = frm.Forma_PagoVenta
            Forma_PagoVenta_Abreviado = frm.Forma_PagoVenta_Abreviado
            lbTarjeta.Visible = True
            lbTarjeta.Text = Forma_PagoVenta
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
        Else
            Validar_Panel_Cobranza()
        End If
    End Sub
    Sub Cheque_Actualizar(Imp As Decimal)
        ' Unlike the card check, this compares against the unrounded balance, so any amount above
        ' SRecibir is refused.
        If Imp > SRecibir Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If

        Dim Row1 As DataRow
        For Each Row1 In Tabla_FPV.Rows
            ' A cheque with the same bank and number is summed into its existing cheque row, and
            ' that row keeps the dates and currency first entered for it.
            If Row1("flag_cheque").ToString() = "S" AndAlso Row1("banco_cheque").ToString() = Convert.ToString(Me.txtBanco.EditValue) AndAlso Row1("numero_cheque").ToString() = Convert.ToString(Me.txtNumeroCheque.EditValue) AndAlso (Row1("codigo_forma_pagoventa") = Codigo_Forma_PagoVenta And Row1("codigo_moneda") = "01") Then
                Row1("importe") = Row1("importe") + Imp
                Row1("importe_total") = Row1("importe_total") + Imp
                Exit Sub
            End If
        Next

        Row1 = Tabla_FPV.NewRow
        Row1("movimiento") = Tabla_FPV.Rows.Count + 1
        ' New cheque rows always get payment code "012" and currency "01". The cheque's own
        ' currency goes to codigo_moneda_cheque, and its abbreviation from cbMonedaCheque is
        ' appended to both descriptions.
        Row1("codigo_forma_pagoventa") = "012"
        Row1("codigo_moneda") = "01"
        Row1("forma_pagoventa") = "Cheque " & cbMonedaCheque.GetColumnValue("abreviado")
        Row1("abreviado") = Forma_PagoVenta_Abreviado + " " & cbMonedaCheque.GetColumnValue("abreviado")
        Row1("importe_total") = Imp
        Row1("importe") = Imp
        Row1("nc_documento") = ""
        Row1("nc_fecha") = DBNull.Value
        Row1("nc_importe_total") = 0.0
        Row1("nc_saldo") = 0.0
        Row1("nc_diferencia") = 0.0
        Row1("nc_origen") = ""
        Row1("codigo_movimiento_caja_ref") = 0
        Row1("codigo_transaccion_ref") = 0
        Row1("flag_nc_otro_pos") = "N"
        Row1("gift_card") = ""
        Row1("gift_fecha") = DBNull.Value
        Row1("gift_importe_total") = 0.0
        Row1("gift_saldo") = 0.0
        Row1("gift_diferencia") = 0.0
        Row1("tarjeta_cuotas") = 0
        Row1("flag_credito") = "N"
        Row1("flag_cheque") = "S"
        Row1("flag_venta_personal") = "N"
        Row1("flag_gift_card") = "N"
        Row1("flag_vale") = "N"
        ' The emission and collection dates, bank and number are copied from the cheque tab as
        ' they stand when Enter is pressed.
        Row1("fecha_emision_cheque") = Me.deFechaEmisionCheque.EditValue
        Row1("fecha_cobranza_cheque") = Me.deFechaCobranzaCheque.EditValue
        Row1("banco_cheque") = Me.txtBanco.EditValue
        Row1("numero_cheque") = Me.txtNumeroCheque.EditValue
        Row1("codigo_moneda_cheque") = cbMonedaCheque.EditValue
        Row1("flag_cancelacion_auto") = "N"
        Row1("flag_pos") = "N"
        Row1("fecha") = Now.Date
        Row1("idtransaccion_notacredito") = 0
        Tabla_FPV.Rows.Add(Row1)

        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Checks that a balance remains, then hides the card label and resets the amount for entry. It
    ''' adds no row to Tabla_FPV.
    ''' </summary>
    Public Sub Vale()
        Actualizar_Labels_Pago()

        If Format(SRecibir, "n") = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If
        lbTarjeta.Visible = False
        txtImporte.EditValue = 0.0
        txtImporte.Focus()

    End Sub


End Class
