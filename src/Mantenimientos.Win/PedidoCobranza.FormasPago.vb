' A payment-collection form. On load it binds the caller's Tabla_FPV payment table and a list of
' credit cards to two grids, and seeds the amounts still owed in soles and dollars. The operator
' checks a payment-type button, which shows the matching tab page. Pressing Enter in txtImporte
' then sends the amount to the matching *_Actualizar method. That method adds the amount to the
' existing row with the same payment code and currency, or appends a fully defaulted new row.
' Guardar marks the form with Tag "1" and closes it, so the caller can read the filled Tabla_FPV.
Imports System.Data.SqlClient
Imports System.Linq
Imports DevExpress.XtraEditors.Repository
Imports System.Configuration
Partial Public Class PedidoCobranza
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Table of payment lines that the caller owns and must assign before Load. Inicio binds it to
    ''' gvCobranza, and every *_Actualizar method loops over its Rows, so a Nothing table makes
    ''' those loops throw.
    ''' </summary>
    Public Property Tabla_FPV As DataTable
    Public Property Cambiar_FPV As Boolean
    Public Property Flag_Venta_Rapida As Boolean
    Public Property Tipo_Cambio As Decimal
    Public Property Flag_Separacion As Boolean

    ''' <summary>
    ''' When Id is zero, inicio leaves BE untouched; any other value reloads BE through
    ''' BL.traerPorId before the grids are filled.
    ''' </summary>
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    ''' <summary>
    ''' Runs once from the Load handler. The steps are ordered so that SRecibir and DRecibir hold
    ''' the full totals before Actualizar_Labels_Pago runs last. An exception at any step shows the
    ''' support alert and skips all remaining steps.
    ''' </summary>
    Public Sub inicio()
        Try

            If Id = 0 Then

            Else

                BE = BL.traerPorId(Id)

            End If

            Dim fpcBL As New TelviZo.BusinessLogic.FormaPagoComercial_BL

            TBTarjetas = fpcBL.Listar_Todos_Tarjetas_Credito()

            gcTarjetas.DataSource = TBTarjetas
            gvTarjeta.BestFitColumns()

            gcCobranza.DataSource = Tabla_FPV
            gvCobranza.BestFitColumns()

            ' Format "n" renders the totals with group separators and two decimals under the
            ' current culture, e.g. 1234.5 becomes "1,234.50" with en-US settings.
            s_recibir.Text = Format(S_Total, "n")
            d_recibir.Text = Format(D_Total, "n")

            ' The remaining balances start as the full totals. TarjetaCredito, Cheque, Vale and
            ' the card and cheque amount checks all compare against SRecibir.
            SRecibir = S_Total
            DRecibir = D_Total

            TipoCambio("02", Now)

            txtImporte.Focus()

            ' When TBMonedas is Nothing, the cheque currency combo keeps whatever data source it
            ' already had.
            If Not IsNothing(TBMonedas) Then
                cbMonedaCheque.Properties.DataSource = TBMonedas
            End If

            Actualizar_Labels_Pago()

        Catch ex As Exception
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
    ''' Returns False as written. Guardar treats True as "stop", so it continues on to mark the form
    ''' and close it.
    ''' </summary>
    Public Function validar() As Boolean
        Dim flag As Boolean = False

        Return flag
    End Function

    ''' <summary>
    ''' Tag "1" is the confirmation signal for whoever opened this form. This form reads the same
    ''' convention from its own TarjetaCredito and Cheques dialogs.
    ''' </summary>
    Public Sub guardar()
        Try
            If validar() = True Then
                Exit Sub
            End If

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

    ''' <summary>
    ''' Inicio runs from Load, so Id, Tabla_FPV and the totals must be set before the form is shown.
    ''' </summary>
    Private Sub plantilla_editar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inicio()

    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        salir()
    End Sub
    Private Sub btnGuardar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuardar.ItemClick
        guardar()
    End Sub

#Region "Formas de Pago"
    ''' <summary>
    ''' Both cash buttons reset the amount to zero and hide the whole tab control, which also hides
    ''' the cheque page without touching its own visibility.
    ''' </summary>
    Private Sub btnEfectivoSoles_CheckedChanged(sender As Object, e As EventArgs) Handles btnEfectivoSoles.CheckedChanged
        If btnEfectivoSoles.Checked = True Then
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
            lblFormaPago.Text = "Efectivo " + "S/."
            XtraTabControl1.Visible = False
            tabTarjetas.PageVisible = False
            tabNotaCredito.PageVisible = False
        End If
    End Sub

    Private Sub btnEfectivoDolares_CheckedChanged(sender As Object, e As EventArgs) Handles btnEfectivoDolares.CheckedChanged
        If btnEfectivoDolares.Checked = True Then
            txtImporte.EditValue = 0.0
            txtImporte.Focus()
            lblFormaPago.Text = "Efectivo " + "US$"
            XtraTabControl1.Visible = False
            tabTarjetas.PageVisible = False
            tabNotaCredito.PageVisible = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike the cash and note-of-credit buttons, checking the card button leaves lblFormaPago and
    ''' the typed amount as they are.
    ''' </summary>
    Private Sub btnTarjetaCredito_CheckedChanged(sender As Object, e As EventArgs) Handles btnTarjetaCredito.CheckedChanged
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

    ''' <summary>
    ''' Both cheque dates default to the current moment each time the button becomes checked,
    ''' overwriting any dates entered earlier.
    ''' </summary>
    Private Sub btnChekes_CheckedChanged(sender As Object, e As EventArgs) Handles btnChekes.CheckedChanged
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

    ''' <summary>
    ''' KeyData 13 is Enter with no modifier keys, so Shift+Enter or Ctrl+Enter does nothing. Only
    ''' the first checked button in this chain is handled. CDec turns an empty (Nothing) EditValue
    ''' into 0.
    ''' </summary>
    Private Sub txtImporte_KeyDown(sender As Object, e As KeyEventArgs) Handles txtImporte.KeyDown
        If e.KeyData = 13 Then 'presiono enter

            If btnEfectivoSoles.Checked = True Then
                EfectivoSoles_Actualizar(CDec(txtImporte.EditValue))

            ElseIf btnEfectivoDolares.Checked = True Then
                EfectivoDolares_Actualizar(CDec(txtImporte.EditValue))

            ElseIf btnTarjetaCredito.Checked = True Then
                TarjetaCredito_Actualizar(CDec(txtImporte.EditValue))

            ElseIf btnNotaCredito.Checked = True Then
                NotaCreditoActualiza()
                busDocRef.Limpiar()
                txtImporteNC.EditValue = 0.0

            ElseIf btnChekes.Checked = True Then
                ' The cheque fields are checked in the order bank, number, currency. The first one
                ' missing raises an alert, takes focus and exits before any row is added or the
                ' grid is refreshed.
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
                Cheque_Actualizar(CDec(txtImporte.EditValue))

            End If

            ' This runs after every branch except an early cheque exit, so the grid and the
            ' collection panel reflect whatever row was changed.
            gvCobranza.RefreshData()
            gvCobranza.BestFitColumns()
            Validar_Panel_Cobranza()
        End If

    End Sub
    ''' <summary>
    ''' Merges into the single soles-cash row (code 001, currency 01) when one exists. For example,
    ''' 50 already recorded plus 20 entered gives 70 in both importe and importe_total. This method
    ''' makes no comparison against SRecibir.
    ''' </summary>
    Public Sub EfectivoSoles_Actualizar(ByVal Imp As Decimal)
        For Each dt As DataRow In Tabla_FPV.Rows
            ' And, not AndAlso, so both column comparisons are evaluated for every row before the
            ' match is decided.
            If dt("codigo_forma_pagoventa") = "001" And dt("codigo_moneda") = "01" Then
                dt("importe") += Imp
                dt("importe_total") += Imp
                Exit Sub
            End If
        Next

        Dim dr As DataRow
        dr = Tabla_FPV.NewRow
        ' Movimiento is numbered before the Add, so the first row gets 1 and each new row gets the
        ' count plus one.
        dr("movimiento") = Tabla_FPV.Rows.Count + 1
        dr("codigo_forma_pagoventa") = "001"
        dr("codigo_moneda") = "01"
        ' The label suffix comes from the moneda_mn app setting. If that key is absent, the value
        ' is Nothing and the text is just "EFECTIVO ".
        dr("forma_pagoventa") = "EFECTIVO " + ConfigurationManager.AppSettings("moneda_mn")
        dr("abreviado") = "EFECTIVO " + ConfigurationManager.AppSettings("moneda_mn")
        dr("importe_total") = Imp
        dr("importe") = Imp
        dr("nc_documento") = ""
        ' Cash has no credit note or gift card behind it, so those dates stay DBNull and their
        ' amounts stay 0.
        dr("nc_fecha") = DBNull.Value
        dr("nc_importe_total") = 0.0
        dr("nc_saldo") = 0.0
        dr("nc_diferencia") = 0.0
        dr("nc_origen") = ""
        dr("codigo_movimiento_caja_ref") = 0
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
        dr("flag_cancelacion_auto") = "N"
        dr("flag_pos") = "N"
        dr("fecha") = Now.Date
        dr("idtransaccion_notacredito") = 0
        Tabla_FPV.Rows.Add(dr)

        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Importe keeps the dollar amount, while importe_total keeps its value in soles at the rate
    ''' shown in txtTipoCambio. For example, 100 US$ at 3.75 stores 100 and 375. The rate is read at
    ''' each Enter, so a merged row can sum parts taken at different rates.
    ''' </summary>
    Public Sub EfectivoDolares_Actualizar(ByVal Imp As Decimal)
        For Each dt As DataRow In Tabla_FPV.Rows
            If dt("codigo_forma_pagoventa") = "001" And dt("codigo_moneda") = "02" Then
                dt("importe") += Imp
                dt("importe_total") += (Imp * txtTipoCambio.EditValue)
                Exit Sub
            End If
        Next

        Dim dr As DataRow
        dr = Tabla_FPV.NewRow
        dr("movimiento") = Tabla_FPV.Rows.Count + 1
        dr("codigo_forma_pagoventa") = "001"
        dr("codigo_moneda") = "02"
        dr("forma_pagoventa") = "EFECTIVO " + ConfigurationManager.AppSettings("moneda_me")
        dr("abreviado") = "EFECTIVO " + ConfigurationManager.AppSettings("moneda_me")
        dr("importe_total") = (Imp * txtTipoCambio.EditValue)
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
        dr("flag_cancelacion_auto") = "N"
        dr("flag_pos") = "N"
        dr("fecha") = Now.Date
        dr("idtransaccion_notacredito") = 0
        Tabla_FPV.Rows.Add(dr)

        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Refreshes the labels, then stops when the remaining soles balance formats to zero. Because
    ''' the comparison uses the two-decimal string, a residue of 0.004 shows as "0.00" and also
    ''' counts as nothing owed.
    ''' </summary>
    Public Sub TarjetaCredito()
        Actualizar_Labels_Pago()
        If Format(SRecibir, "n") = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If
        Dim frm As New TarjetaCredito
        frm.ShowDialog()
        ' On confirmation, the dialog's code, names and installment count are copied into form
        ' fields. Tarjeta_Cuotas is what TarjetaCredito_Actualizar later writes into
        ' tarjeta_cuotas.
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
    ''' The limit is the balance rounded to two decimals through Format. For example, SRecibir
    ''' 99.996 formats as "100.00", so 100 is accepted. The row is keyed by the card focused in
    ''' gvTarjeta, always in soles.
    ''' </summary>
    Public Sub TarjetaCredito_Actualizar(ByVal Imp As Decimal)
        If Imp > Format(SRecibir, "n") Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If

        ' Repeated payments with the same card accumulate in one row instead of adding a new line.
        For Each dt As DataRow In Tabla_FPV.Rows
            If dt("codigo_forma_pagoventa") = gvTarjeta.GetFocusedRowCellValue("codigo_forma_pagoventa") And dt("codigo_moneda") = "01" Then
                dt("importe") += Imp
                dt("importe_total") += Imp
                Exit Sub
            End If
        Next

        Dim dr As DataRow
        dr = Tabla_FPV.NewRow
        dr("movimiento") = Tabla_FPV.Rows.Count + 1
        dr("codigo_forma_pagoventa") = gvTarjeta.GetFocusedRowCellValue("codigo_forma_pagoventa")
        dr("codigo_moneda") = "01"
        dr("forma_pagoventa") = gvTarjeta.GetFocusedRowCellValue("forma_pagoventa") & " " & ConfigurationManager.AppSettings("moneda_mn")
        dr("abreviado") = gvTarjeta.GetFocusedRowCellValue("abreviado") & " " & ConfigurationManager.AppSettings("moneda_mn")
        dr("importe_total") = Imp
        dr("importe") = Imp
        dr("nc_documento") = ""
        dr("nc_fecha") = DBNull.Value
        dr("nc_importe_total") = 0.0
        dr("nc_saldo") = 0.0
        dr("nc_diferencia") = 0.0
        dr("nc_origen") = ""
        dr("codigo_movimiento_caja_ref") = 0
        dr("flag_nc_otro_pos") = "N"
        dr("gift_card") = ""
        dr("gift_fecha") = DBNull.Value
        dr("gift_importe_total") = 0.0
        dr("gift_saldo") = 0.0
        dr("gift_diferencia") = 0.0
        dr("tarjeta_cuotas") = Tarjeta_Cuotas
        ' Flag_credito "S" marks card lines; the cash, cheque and other builders in this form
        ' write "N".
        dr("flag_credito") = "S"
        dr("flag_cheque") = "N"
        dr("flag_venta_personal") = "N"
        dr("flag_gift_card") = "N"
        dr("flag_vale") = "N"

        Tabla_FPV.Rows.Add(dr)

        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Follows the same balance check and dialog pattern as TarjetaCredito, but takes no
    ''' installment count from its dialog.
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

        ' Forma_PagoVenta_Abreviado copied here becomes the prefix of the abreviado column when
        ' Cheque_Actualizar creates a row.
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
    ''' <summary>
    ''' Unlike TarjetaCredito_Actualizar, the amount is compared with the unrounded SRecibir.
    ''' </summary>
    Public Sub Cheque_Actualizar(ByVal Imp As Decimal)
        If Imp > SRecibir Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        End If

        ' Matches on the Codigo_Forma_PagoVenta taken from the Cheques dialog. A merge changes
        ' only the amounts, so bank, number, dates and currency stay those of the row's first
        ' cheque.
        For Each dt As DataRow In Tabla_FPV.Rows
            If dt("codigo_forma_pagoventa") = Codigo_Forma_PagoVenta And dt("codigo_moneda") = "01" Then
                dt("importe") += Imp
                dt("importe_total") += Imp
                Exit Sub
            End If
        Next
        Dim dr As DataRow
        dr = Tabla_FPV.NewRow
        dr("movimiento") = Tabla_FPV.Rows.Count + 1
        dr("codigo_forma_pagoventa") = "012"
        dr("codigo_moneda") = "01"
        ' The currency abbreviation comes from the row currently selected in cbMonedaCheque, whose
        ' list is TBMonedas when inicio found one.
        dr("forma_pagoventa") = "Cheque " & cbMonedaCheque.GetColumnValue("abreviado")
        dr("abreviado") = Forma_PagoVenta_Abreviado + " " & cbMonedaCheque.GetColumnValue("abreviado")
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
        dr("flag_cheque") = "S"
        dr("flag_venta_personal") = "N"
        dr("flag_gift_card") = "N"
        dr("flag_vale") = "N"
        ' The cheque details are copied straight from the editors that the Enter handler validated
        ' for bank, number and currency; the two dates are not checked there.
        dr("fecha_emision_cheque") = deFechaEmisionCheque.EditValue
        dr("fecha_cobranza_cheque") = deFechaCobranzaCheque.EditValue
        dr("banco_cheque") = txtBanco.EditValue
        dr("numero_cheque") = txtNumeroCheque.EditValue
        dr("codigo_moneda_cheque") = cbMonedaCheque.EditValue
        dr("flag_cancelacion_auto") = "N"
        dr("flag_pos") = "N"
        dr("fecha") = Now.Date
        dr("idtransaccion_notacredito") = 0
        Tabla_FPV.Rows.Add(dr)

        gvCobranza.RefreshData()
        gvCobranza.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Vale only checks that a balance remains, hides the card label and resets the amount; it adds
    ''' no row to Tabla_FPV.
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
#End Region

End Class
