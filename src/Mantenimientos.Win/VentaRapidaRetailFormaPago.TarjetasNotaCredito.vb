' Adds payment lines to the sale's payment table Tabla_FPV for card, cheque, credit-note and
' gift-card payments on the quick-sale payment form. The entry points without parameters stop when
' nothing remains due (SRecibir). Otherwise they open selection dialogs that signal acceptance
' with Tag "1" and pass the chosen values through form fields such as Gift_Card, Documento_NC,
' Numero_Serie and Flag_Origen_NC to an _Actualizar method. Those methods check the amount, or a
' looked-up note or card, then fill every column of a new row and refresh GridView1. On every exit
' path the entry points call Validar_Panel_Cobranza.
Imports TelviZo
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class VentaRapidaRetailFormaPago
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Records Imp as a card payment in currency code "01", using the Codigo_Forma_PagoVenta,
    ''' Tarjeta_Cuotas and Codigo_AP already held by the form. An amount above what is still due is
    ''' rejected. Otherwise Imp is either added to an existing matching line or written to a new
    ''' row.
    ''' </summary>
    Public Sub TarjetaCredito_Actualizar(ByVal Imp As Decimal)
        ' SRecibir is formatted with the "n" pattern and parsed back, so the check uses the due
        ' amount rounded to the culture's default decimal digits. With two digits, 100.004 due
        ' becomes 100.00, so an Imp of 100.00 passes and 100.01 is refused.
        If CDbl(Imp) > CDbl(Format(SRecibir, "n")) Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
        Else
            Dim Tabla_FPV_Row As DataRow
            ' When solicitaAP is "N", a line that already has this payment code in currency "01"
            ' just has Imp added to importe and importe_total, so repeated entries collapse into
            ' one line. With any other solicitaAP, every call gets its own row. Exit Sub after a
            ' merge returns before the grid refresh and the button reset at the end.
            For Each Tabla_FPV_Row In Tabla_FPV.Rows
                If Tabla_FPV_Row("codigo_forma_pagoventa") = Codigo_Forma_PagoVenta And Tabla_FPV_Row("codigo_moneda") = "01" And solicitaAP = "N" Then
                    Tabla_FPV_Row("importe") = Tabla_FPV_Row("importe") + Imp
                    Tabla_FPV_Row("importe_total") = Tabla_FPV_Row("importe_total") + Imp
                    Exit Sub
                End If
            Next

            Tabla_FPV_Row = Tabla_FPV.NewRow
            ' Movement numbers are 1-based: the highest one so far plus one.
            Tabla_FPV_Row("movimiento") = Siguiente_Movimiento()
            Tabla_FPV_Row("codigo_forma_pagoventa") = Codigo_Forma_PagoVenta
            Tabla_FPV_Row("codigo_moneda") = "01"
            Tabla_FPV_Row("forma_pagoventa") = Forma_PagoVenta & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
            Tabla_FPV_Row("abreviado") = Forma_PagoVenta_Abreviado & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
            Tabla_FPV_Row("importe_total") = Imp
            Tabla_FPV_Row("Codigo_AP") = Codigo_AP
            Tabla_FPV_Row("importe") = Imp

            ' The nc_ and gift_ columns are filled with empty, zero or DBNull values; only the
            ' credit-note and gift-card methods below put real data in them.
            Tabla_FPV_Row("nc_documento") = ""
            Tabla_FPV_Row("nc_fecha") = DBNull.Value
            Tabla_FPV_Row("nc_importe_total") = 0.0
            Tabla_FPV_Row("nc_saldo") = 0.0
            Tabla_FPV_Row("nc_diferencia") = 0.0
            Tabla_FPV_Row("nc_origen") = ""
            Tabla_FPV_Row("codigo_movimiento_caja_ref") = 0
            Tabla_FPV_Row("codigo_transaccion_ref") = 0
            Tabla_FPV_Row("flag_nc_otro_pos") = "N"

            Tabla_FPV_Row("gift_card") = ""
            Tabla_FPV_Row("gift_fecha") = DBNull.Value
            Tabla_FPV_Row("gift_importe_total") = 0.0
            Tabla_FPV_Row("gift_saldo") = 0.0
            Tabla_FPV_Row("gift_diferencia") = 0.0

            ' Only this method sets flag_credito to "S"; the cheque, credit-note and gift-card
            ' lines all set it to "N".
            Tabla_FPV_Row("tarjeta_cuotas") = Tarjeta_Cuotas
            Tabla_FPV_Row("flag_credito") = "S"
            Tabla_FPV_Row("flag_cheque") = "N"
            Tabla_FPV_Row("flag_venta_personal") = "N"
            Tabla_FPV_Row("flag_gift_card") = "N"
            Tabla_FPV_Row("flag_vale") = "N"
            ' Like the note and gift-card lines, the exchange rate comes from the tipo_cambio_pos
            ' setting; the display texts above append the moneda_mn setting.
            Tabla_FPV_Row("tipo_cambio") = System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")
            Tabla_FPV.Rows.Add(Tabla_FPV_Row)
            GridView1.RefreshData()
            GridView1.BestFitColumns()
            ' A new card line sends the selected payment button back to btnEfectivoSoles.
            btnEfectivoSoles.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Opens VentaRapidaGiftCardRemoto with flag_corporativo "S" and the form's idPersona. On
    ''' acceptance, the chosen card goes through Gift_Card to GiftCard_Corporativo_Actualizar.
    ''' Nothing is opened when the due amount, rounded as in TarjetaCredito_Actualizar, is zero.
    ''' </summary>
    Public Sub Cheque()
        Actualizar_Labels_Pago()
        If CDbl(Format(SRecibir, "n")) = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        Else
            Dim vale As New VentaRapidaGiftCardRemoto
            vale.flag_corporativo = "S"
            vale.idpersona = idPersona
            vale.ShowDialog()
            If vale.Tag = "1" Then
                Gift_Card = vale.GiftCard
                GiftCard_Corporativo_Actualizar()
                Validar_Panel_Cobranza()
            Else
                Validar_Panel_Cobranza()
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same shape as TarjetaCredito_Actualizar, but it writes a line with flag_cheque "S" and zero
    ''' cuotas. A line with the same payment code in currency "01" is always merged, whatever
    ''' solicitaAP holds. The new row sets neither Codigo_AP nor tipo_cambio, and the selected
    ''' payment button is left unchanged.
    ''' </summary>
    Public Sub Cheque_Actualizar(ByVal Imp As Decimal)
        If CDbl(Imp) > CDbl(Format(SRecibir, "n")) Then
            AlertControl1.Show(Me, "Error", "Esta cobrando mas de lo debido", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
        Else
            Dim Tabla_FPV_Row_Con As DataRow
            For Each Tabla_FPV_Row_Con In Tabla_FPV.Rows
                If Tabla_FPV_Row_Con("codigo_forma_pagoventa") = Codigo_Forma_PagoVenta And Tabla_FPV_Row_Con("codigo_moneda") = "01" Then
                    Tabla_FPV_Row_Con("importe") = Tabla_FPV_Row_Con("importe") + Imp
                    Tabla_FPV_Row_Con("importe_total") = Tabla_FPV_Row_Con("importe_total") + Imp
                    Exit Sub
                End If
            Next


            Dim Tabla_FPV_Row As DataRow
            Tabla_FPV_Row = Tabla_FPV.NewRow
            Tabla_FPV_Row("movimiento") = Siguiente_Movimiento()
            Tabla_FPV_Row("codigo_forma_pagoventa") = Codigo_Forma_PagoVenta
            Tabla_FPV_Row("codigo_moneda") = "01"
            Tabla_FPV_Row("forma_pagoventa") = Forma_PagoVenta & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
            Tabla_FPV_Row("abreviado") = Forma_PagoVenta_Abreviado & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
            Tabla_FPV_Row("importe_total") = Imp
            Tabla_FPV_Row("importe") = Imp
            Tabla_FPV_Row("nc_documento") = ""
            Tabla_FPV_Row("nc_fecha") = DBNull.Value
            Tabla_FPV_Row("nc_importe_total") = 0.0
            Tabla_FPV_Row("nc_saldo") = 0.0
            Tabla_FPV_Row("nc_diferencia") = 0.0
            Tabla_FPV_Row("nc_origen") = ""
            Tabla_FPV_Row("codigo_movimiento_caja_ref") = 0
            Tabla_FPV_Row("codigo_transaccion_ref") = 0
            Tabla_FPV_Row("flag_nc_otro_pos") = "N"


            Tabla_FPV_Row("gift_card") = ""
            Tabla_FPV_Row("gift_fecha") = DBNull.Value
            Tabla_FPV_Row("gift_importe_total") = 0.0
            Tabla_FPV_Row("gift_saldo") = 0.0
            Tabla_FPV_Row("gift_diferencia") = 0.0

            Tabla_FPV_Row("tarjeta_cuotas") = 0
            Tabla_FPV_Row("flag_credito") = "N"
            Tabla_FPV_Row("flag_cheque") = "S"
            Tabla_FPV_Row("flag_venta_personal") = "N"
            Tabla_FPV_Row("flag_gift_card") = "N"
            Tabla_FPV_Row("flag_vale") = "N"
            Tabla_FPV.Rows.Add(Tabla_FPV_Row)

            GridView1.RefreshData()
            GridView1.BestFitColumns()
        End If
    End Sub
    ''' <summary>
    ''' Gathers a credit note through a chain of dialogs. TicketDocManual fixes whether the document
    ''' is manual, and LocalOrigen whether the note is from this store (FlagOrigen "S") or another.
    ''' The matching search dialog then returns the note for NotaCredito_Actualizar. Any dialog
    ''' closed without Tag "1" ends the chain.
    ''' </summary>
    Public Sub NotaCredito()
        Actualizar_Labels_Pago()
        If CDbl(Format(SRecibir, "n")) = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        Else
            Dim TipoDocManual As New TicketDocManual
            TipoDocManual.ShowDialog()
            If TipoDocManual.Tag = "1" Then
                Dim Confirmar_Origen As New LocalOrigen
                Confirmar_Origen.ShowDialog()
                If Confirmar_Origen.Tag = "1" Then
                    ' Flag_Origen_NC and Origen_NC stay in form fields because
                    ' NotaCredito_Actualizar reads them later for flag_nc_otro_pos and nc_origen.
                    Flag_Origen_NC = Confirmar_Origen.FlagOrigen
                    If Flag_Origen_NC = "S" Then
                        Origen_NC = "LOCAL"
                        Dim FBNCL = New FacturaBoletaNotaCreditoLocal
                        FBNCL.FlagDocManual = TipoDocManual.FlagDocManual
                        ' For a local non-manual note, the document code is "069" when the
                        ' IsFacElectronica setting is "1", and the doc_ticket_notacredito setting
                        ' otherwise. Manual notes get the fixed code set in the Else branch.
                        If TipoDocManual.FlagDocManual = "N" Then
                            Dim isFacElectronica As Boolean = System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")
                            If isFacElectronica Then
                                FBNCL.Codigo_Documento = "069"
                            Else
                                FBNCL.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_notacredito")
                            End If
                        Else
                            FBNCL.Codigo_Documento = "'003'"
                        End If
                        FBNCL.ShowDialog()
                        If FBNCL.Tag = "1" Then
                            ' The local dialog returns the note number in Documento_NC. Its
                            ' document code is kept in Flag_DocManual_NC and passed on as the
                            ' lookup code.
                            Documento_NC = FBNCL.Documento
                            Flag_DocManual_NC = FBNCL.Codigo_Documento
                            Numero_Serie = FBNCL.serie_documento
                            NotaCredito_Actualizar(True, Flag_DocManual_NC)
                            Validar_Panel_Cobranza()
                        Else
                            Validar_Panel_Cobranza()
                            Exit Sub
                        End If
                    Else
                        Origen_NC = "OTRO LOCAL"
                        Dim FBNCR As New FacturaBoletaNotaCreditoRemoto
                        FBNCR.cobranza = "S"
                        FBNCR.FlagDocManual = TipoDocManual.FlagDocManual
                        ' For a note from another store, an empty doc_ticket_notacredito setting
                        ' forces "003" whatever the manual flag. Otherwise manual notes use "003",
                        ' and non-manual ones follow the same IsFacElectronica rule as the local
                        ' branch.
                        If System.Configuration.ConfigurationManager.AppSettings("doc_ticket_notacredito") <> "" Then
                            If TipoDocManual.FlagDocManual = "S" Then
                                FBNCR.Codigo_Documento = "003"
                            Else
                                Dim isFacElectronica As Boolean = System.Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1")
                                If isFacElectronica Then
                                    FBNCR.Codigo_Documento = "069"
                                Else
                                    FBNCR.Codigo_Documento = System.Configuration.ConfigurationManager.AppSettings("doc_ticket_notacredito")
                                End If
                            End If
                        Else
                            FBNCR.Codigo_Documento = "003"
                        End If
                        FBNCR.ShowDialog()
                        If FBNCR.Tag = "1" Then
                            ' The remote dialog returns serie and number separately. Here
                            ' Flag_DocManual_NC takes the manual flag, not a document code as in
                            ' the local branch.
                            Numero_Serie = FBNCR.Numero_Serie
                            Numero_Documento = FBNCR.Numero_Documento
                            Flag_DocManual_NC = FBNCR.FlagDocManual
                            NotaCredito_Actualizar(False, FBNCR.Codigo_Documento)
                            Validar_Panel_Cobranza()
                        Else
                            Validar_Panel_Cobranza()
                            Exit Sub
                        End If
                    End If
                Else
                    Validar_Panel_Cobranza()
                    Exit Sub
                End If
            Else
                Validar_Panel_Cobranza()
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads the note header, excluding state "05", using the code and the serie and number that
    ''' NotaCredito left in form fields. Missing, exhausted and already-used notes are rejected.
    ''' Otherwise it adds a line with payment code "004" whose amount is the smaller of the due
    ''' amount and the note balance. Flag_Local picks the local lookup (number from Documento_NC) or
    ''' the remote one (Numero_Documento).
    ''' </summary>
    Public Sub NotaCredito_Actualizar(ByVal Flag_Local As Boolean, ByVal codigo_documento As String)
        Actualizar_Labels_Pago()
        If Flag_Local Then
            ' CInt(Documento_NC) needs a numeric document value. Fecha_NC, Saldo_NC and the
            ' reference codes are stored before the checks, so a rejected note still leaves them
            ' set in the form.
            BE = DocumentoVenta_BL.ObtenerCabecera_Documento(codigo_documento, CInt(Documento_NC), Numero_Serie, "CODIGO_ESTADO<>'05'")
            Fecha_NC = BE.Fecha
            ' For codes "003" and "069" the balance is made positive first, so the <= 0 test works
            ' on its size: a stored -50 becomes 50 and passes. Saldo_NC keeps the negated value,
            ' and Math.Abs makes it positive again when the row is built.
            If (codigo_documento = "003" Or codigo_documento = "069") Then
                BE.Saldo = Math.Abs(BE.Saldo)
            End If
            Saldo_NC = BE.Saldo * -1
            Codigo_Movimiento_Caja_Ref = BE.Idtransaccion
            Codigo_Transaccion_Ref = 0
            ' A Numero_Documento of 0 in the returned header is the sign that the lookup found
            ' nothing.
            If BE.Numero_Documento = 0 Then
                AlertControl1.Show(Me, "Error", "No existe el Nro. Nota de Credito", "error", My.Resources.problema)
                Validar_Panel_Cobranza()
                Exit Sub
            End If
            If BE.Saldo <= 0 Then
                AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                Validar_Panel_Cobranza()
                Exit Sub
            Else
                ' A note counts as already used when an existing "004" line has nc_documento equal
                ' to BE.Documento and codigo_movimiento_caja_ref equal to
                ' BE.Codigo_Movimiento_Caja.
                For Each Tabla_FPV_Row As DataRow In Tabla_FPV.Rows
                    If Tabla_FPV_Row("codigo_forma_pagoventa") = "004" Then
                        If Tabla_FPV_Row("nc_documento") = BE.Documento And Tabla_FPV_Row("codigo_movimiento_caja_ref") = BE.Codigo_Movimiento_Caja Then
                            AlertControl1.Show(Me, "Error", "No puede pagar con la misma Nota de Credito dos veces", "error", My.Resources.problema)
                            Validar_Panel_Cobranza()
                            Exit Sub
                        End If
                    End If
                Next
            End If
        Else
            BE_Central = DocumentoVenta_BL.ObtenerCabecera_Documento(codigo_documento, Numero_Documento, Numero_Serie, "codigo_estado<>'05'")
            ' The remote display number is rebuilt from the header and overwrites Documento_NC:
            ' serie 3 and number 1234 give "003-0001234".
            Documento_NC = BE_Central.Numero_Serie.ToString("000") & "-" & BE_Central.Numero_Documento.ToString("0000000")
            Fecha_NC = BE_Central.Fecha
            ' Remote balances are used as stored, without the sign step of the local branch.
            Saldo_NC = BE_Central.Saldo
            Codigo_Movimiento_Caja_Ref = BE_Central.Idtransaccion
            Codigo_Transaccion_Ref = 0
            ' The annulled state "05" is also tested here, on top of the query filter.
            If BE_Central.Codigo_Estado = "05" Then
                AlertControl1.Show(Me, "Error", "No se puede usar una Nota de Credito anulada ", "error", My.Resources.problema)
                Validar_Panel_Cobranza()
                Exit Sub
            End If
            If BE_Central.Numero_Documento = 0 Then
                AlertControl1.Show(Me, "Error", "No existe el Nro. Nota de Credito", "error", My.Resources.problema)
                Validar_Panel_Cobranza()
                Exit Sub
            End If
            If BE_Central.Saldo <= 0 Then
                AlertControl1.Show(Me, "Error", "El Documento no tiene saldo por cobrar", "error", My.Resources.problema)
                Validar_Panel_Cobranza()
                Exit Sub
            Else
                ' Remote notes are matched on the formatted number and the note's idtransaccion.
                For Each Tabla_FPV_Row As DataRow In Tabla_FPV.Rows
                    If Tabla_FPV_Row("codigo_forma_pagoventa") = "004" Then
                        If Tabla_FPV_Row("nc_documento") = Documento_NC And Tabla_FPV_Row("codigo_movimiento_caja_ref") = Codigo_Movimiento_Caja_Ref Then
                            AlertControl1.Show(Me, "Error", "No puede pagar con la misma Nota de Credito dos veces", "error", My.Resources.problema)
                            Validar_Panel_Cobranza()
                            Exit Sub
                        End If
                    End If
                Next
            End If
        End If
        ' Both branches reach this point only when the note has passed every check.
        Dim Importe_NC As Decimal = 0

        Dim Tabla_FPV_Row_NC As DataRow
        Tabla_FPV_Row_NC = Tabla_FPV.NewRow


        Tabla_FPV_Row_NC("gift_card") = ""
        Tabla_FPV_Row_NC("gift_fecha") = DBNull.Value
        Tabla_FPV_Row_NC("gift_importe_total") = 0.0
        Tabla_FPV_Row_NC("gift_saldo") = 0.0
        Tabla_FPV_Row_NC("gift_diferencia") = 0.0


        ' A local note number is built from Numero_Serie and the numeric value of Documento_NC:
        ' serie 2 and "45" give "002-0000045". Remote numbers already have that form. IIf
        ' evaluates both arguments, so Format and Val run in either case.
        Tabla_FPV_Row_NC("nc_documento") = IIf(Flag_Local, Format(Numero_Serie, "000") & "-" & Format(Val(Documento_NC), "0000000"), Documento_NC)
        Tabla_FPV_Row_NC("nc_fecha") = Fecha_NC.Date
        ' nc_importe_total holds the amount still due and nc_saldo the note balance. With 150 due
        ' and a balance of 100, importe is 100 and nc_diferencia is 0. With 80 due and a balance
        ' of 100, importe is 80 and the unused 20 goes to nc_diferencia.
        Tabla_FPV_Row_NC("nc_importe_total") = SRecibir
        Tabla_FPV_Row_NC("nc_saldo") = Math.Abs(Saldo_NC)
        If Tabla_FPV_Row_NC("nc_importe_total") >= Tabla_FPV_Row_NC("nc_saldo") Then
            Tabla_FPV_Row_NC("nc_diferencia") = 0.0
            Importe_NC = Tabla_FPV_Row_NC("nc_saldo")
        Else
            Tabla_FPV_Row_NC("nc_diferencia") = Tabla_FPV_Row_NC("nc_saldo") - Tabla_FPV_Row_NC("nc_importe_total")
            Importe_NC = Tabla_FPV_Row_NC("nc_importe_total")
        End If
        Tabla_FPV_Row_NC("nc_origen") = Origen_NC
        Tabla_FPV_Row_NC("codigo_movimiento_caja_ref") = Codigo_Movimiento_Caja_Ref
        Tabla_FPV_Row_NC("codigo_transaccion_ref") = Codigo_Transaccion_Ref
        ' flag_nc_otro_pos follows the LocalOrigen choice made in NotaCredito: "N" for a note from
        ' this store, "S" for one from another.
        If Flag_Origen_NC = "S" Then
            Tabla_FPV_Row_NC("flag_nc_otro_pos") = "N"
        Else
            Tabla_FPV_Row_NC("flag_nc_otro_pos") = "S"
        End If

        Tabla_FPV_Row_NC("movimiento") = Siguiente_Movimiento()
        Tabla_FPV_Row_NC("codigo_forma_pagoventa") = "004"
        Tabla_FPV_Row_NC("codigo_moneda") = "01"
        ' The display text uses Documento_NC as it stands: the raw number for a local note, the
        ' formatted serie-number for a remote one.
        Tabla_FPV_Row_NC("forma_pagoventa") = "PAGO CON NC/" & Documento_NC & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
        Tabla_FPV_Row_NC("abreviado") = "PAGO CON NC/" & Documento_NC & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
        Tabla_FPV_Row_NC("importe_total") = Importe_NC
        Tabla_FPV_Row_NC("importe") = Importe_NC

        Tabla_FPV_Row_NC("tarjeta_cuotas") = 0
        Tabla_FPV_Row_NC("flag_credito") = "N"
        Tabla_FPV_Row_NC("flag_cheque") = "N"
        Tabla_FPV_Row_NC("flag_venta_personal") = "N"
        Tabla_FPV_Row_NC("flag_gift_card") = "N"
        Tabla_FPV_Row_NC("flag_vale") = "N"
        Tabla_FPV_Row_NC("tipo_cambio") = System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")
        Tabla_FPV.Rows.Add(Tabla_FPV_Row_NC)
        GridView1.RefreshData()
        GridView1.BestFitColumns()


    End Sub
    ''' <summary>
    ''' Same flow as Cheque, but the VentaRapidaGiftCardRemoto dialog opens without the corporate
    ''' flag or customer, and the chosen card goes to GiftCard_Actualizar.
    ''' </summary>
    Public Sub GiftCard()
        Actualizar_Labels_Pago()
        If CDbl(Format(SRecibir, "n")) = 0 Then
            AlertControl1.Show(Me, "Error", "No existe saldo por cobrar", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        Else
            Dim Vale As New VentaRapidaGiftCardRemoto
            Vale.ShowDialog()
            If Vale.Tag = "1" Then
                Gift_Card = Vale.GiftCard
                GiftCard_Actualizar()
                Validar_Panel_Cobranza()
            Else
                Validar_Panel_Cobranza()
                Exit Sub
            End If
        End If
    End Sub
    Public Sub GiftCard_Actualizar()
        Actualizar_Labels_Pago()
        ' The card is read through the conexion_central connection setting. An empty Gift_Card in
        ' the result means the card was not found.
        BEGiftCard = Gift_Card_Sede_Central_BL.Obtener_Cabecera(Gift_Card, System.Configuration.ConfigurationManager.AppSettings("conexion_central"))
        If BEGiftCard.Gift_Card = "" Then
            AlertControl1.Show(Me, "Error", "No existe el Nro. Gift Card", "error", My.Resources.problema)
            Validar_Panel_Cobranza()
            Exit Sub
        Else
            ' The usable balance is Ingresos minus Egresos; a card at zero or below is refused.
            If (BEGiftCard.Ingresos - BEGiftCard.Egresos) <= 0 Then
                AlertControl1.Show(Me, "Error", "El Nro. Gift Card no tiene saldo por cobrar", "error", My.Resources.problema)
                Validar_Panel_Cobranza()
                Exit Sub
            Else
                Dim Importe_GiftCard As Decimal = 0
                Dim Tabla_FPV_Row_GiftCard As DataRow
                ' A card already on a line whose payment code matches the codigo_gift_card_pos
                ' setting cannot be added again.
                For Each Tabla_FPV_Row_GiftCard In Tabla_FPV.Rows
                    If Tabla_FPV_Row_GiftCard("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos") Then
                        If Tabla_FPV_Row_GiftCard("gift_card") = BEGiftCard.Gift_Card Then
                            AlertControl1.Show(Me, "Error", "No puede pagar con el mismo Gift Card dos veces", "error", My.Resources.problema)
                            Validar_Panel_Cobranza()
                            Exit Sub
                        End If
                    End If
                Next
                ' Under one credencial setting the card must be spent in full, so a due amount
                ' below its balance is refused. With a balance of 50, 30 due is rejected and 50 or
                ' more passes.
                If System.Configuration.ConfigurationManager.AppSettings("credencial") = "FENMEDEX" Then
                    If SRecibir < (BEGiftCard.Ingresos - BEGiftCard.Egresos) Then
                        AlertControl1.Show(Me, "Error", "No monto a pagar no puede ser menor al Gift Card", "error", My.Resources.problema)
                        Validar_Panel_Cobranza()
                        Exit Sub
                    End If
                End If

                Tabla_FPV_Row_GiftCard = Tabla_FPV.NewRow

                Tabla_FPV_Row_GiftCard("nc_documento") = ""
                Tabla_FPV_Row_GiftCard("nc_fecha") = DBNull.Value
                Tabla_FPV_Row_GiftCard("nc_importe_total") = 0.0
                Tabla_FPV_Row_GiftCard("nc_saldo") = 0.0
                Tabla_FPV_Row_GiftCard("nc_diferencia") = 0.0
                Tabla_FPV_Row_GiftCard("nc_origen") = ""
                Tabla_FPV_Row_GiftCard("codigo_movimiento_caja_ref") = 0
                Tabla_FPV_Row_GiftCard("codigo_transaccion_ref") = 0
                Tabla_FPV_Row_GiftCard("flag_nc_otro_pos") = "N"

                Tabla_FPV_Row_GiftCard("gift_card") = BEGiftCard.Gift_Card
                ' A creation date equal to the date parsed from the midnight literal is treated as
                ' unset and stored as DBNull.
                Tabla_FPV_Row_GiftCard("gift_fecha") = IIf(BEGiftCard.Fecha_Creacion.Date = CDate("#12:00:00 AM#"), DBNull.Value, BEGiftCard.Fecha_Creacion.Date)
                ' The amount is capped as for credit notes. With 30 due and a balance of 50, 30 is
                ' applied and 20 goes to gift_diferencia. With 70 due, the whole 50 is applied and
                ' gift_diferencia is 0.
                Tabla_FPV_Row_GiftCard("gift_importe_total") = SRecibir
                Tabla_FPV_Row_GiftCard("gift_saldo") = BEGiftCard.Ingresos - BEGiftCard.Egresos
                If Tabla_FPV_Row_GiftCard("gift_importe_total") >= Tabla_FPV_Row_GiftCard("gift_saldo") Then
                    Tabla_FPV_Row_GiftCard("gift_diferencia") = 0.0
                    Importe_GiftCard = Tabla_FPV_Row_GiftCard("gift_saldo")
                Else
                    Tabla_FPV_Row_GiftCard("gift_diferencia") = Tabla_FPV_Row_GiftCard("gift_saldo") - Tabla_FPV_Row_GiftCard("gift_importe_total")
                    Importe_GiftCard = Tabla_FPV_Row_GiftCard("gift_importe_total")
                End If

                Tabla_FPV_Row_GiftCard("movimiento") = Siguiente_Movimiento()
                ' Both the payment code and flag_gift_card "S" mark this as a gift-card line. The
                ' payment code is the value the duplicate check above searches for.
                Tabla_FPV_Row_GiftCard("codigo_forma_pagoventa") = System.Configuration.ConfigurationManager.AppSettings("codigo_gift_card_pos")
                Tabla_FPV_Row_GiftCard("codigo_moneda") = "01"
                Tabla_FPV_Row_GiftCard("forma_pagoventa") = "GIFT Nro " & BEGiftCard.Gift_Card & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
                Tabla_FPV_Row_GiftCard("abreviado") = "GIFT Nro " & BEGiftCard.Gift_Card & " " & System.Configuration.ConfigurationManager.AppSettings("moneda_mn")
                Tabla_FPV_Row_GiftCard("importe_total") = Importe_GiftCard
                Tabla_FPV_Row_GiftCard("importe") = Importe_GiftCard
                Tabla_FPV_Row_GiftCard("tarjeta_cuotas") = 0
                Tabla_FPV_Row_GiftCard("flag_credito") = "N"
                Tabla_FPV_Row_GiftCard("flag_cheque") = "N"
                Tabla_FPV_Row_GiftCard("flag_venta_personal") = "N"
                Tabla_FPV_Row_GiftCard("flag_gift_card") = "S"
                Tabla_FPV_Row_GiftCard("flag_vale") = "N"
                Tabla_FPV_Row_GiftCard("tipo_cambio") = System.Configuration.ConfigurationManager.AppSettings("tipo_cambio_pos")
                Tabla_FPV.Rows.Add(Tabla_FPV_Row_GiftCard)
                GridView1.RefreshData()
                GridView1.BestFitColumns()
            End If
        End If
    End Sub
End Class
