' Saves an edited sales document. It fills the current document entity BE from the form, and fills
' BE_Back with the values held before the edit, marked as modified. It builds the payment, detail
' and gift-card lists for both, then passes everything to DocumentoVenta_BL.Actualiza in a single
' call. Grabar_Documento_Venta sets the order: header first, then the pre-edit snapshot, then the
' cash, kardex, bank, gift-card and detail builders. Later builders read BE.Fecha, BE.Numero_Serie
' and BE.Numero_Documento, so the header must be filled before they run. Fields ending in _Back
' hold the pre-edit values.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports System.Collections.Generic
Imports System.Configuration

Partial Public Class VentaRapidaRetailEditLocal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This is the entry point for saving an edit. Any exception raised by the builders or by the
    ''' save call is caught at the bottom and shown as an alert, not rethrown.
    ''' </summary>
    Public Sub Grabar_Documento_Venta()
        Try
            ' When validation fails, nothing is built or saved, and this method shows no message.
            If Validar_Documento() Then
                BE.Codigo_Movimiento_Caja = Codigo_Movimiento_Caja
                BE.Codigo_Documento = Codigo_Documento_Back
                BE.Codigo_Auxiliar = Aux_Codigo
                BE.Idpersona = Aux_Codigo
                BE.Nombre = Aux_Desc
                BE.Identidad = Aux_Identidad
                ' When no seller is selected (Vend_Codigo = 0), the document keeps the seller it
                ' had before the edit.
                BE.Codigo_Vendedor_Caja = IIf(Vend_Codigo = 0, Vend_Codigo_Back, Vend_Codigo)
                BE.Idvendedor = IIf(Vend_Codigo = 0, Vend_Codigo_Back, Vend_Codigo)
                ' Only the date part is kept, and the movement lists below reuse this value as
                ' their Fecha.
                Dim mDate As Date = CType(deFecha.EditValue, Date)
                BE.Fecha = mDate.Date

                ' The setting is read as text and converted implicitly to a Boolean, so it must
                ' hold a value that converts.
                If ConfigurationManager.AppSettings("flag_touch_panel") Then
                    ' In touch-panel mode the numeric editor values are zero-padded. For example,
                    ' serie 1 and number 245 give "001-0000245".
                    BE.Documento = txtSerie_TouchPanel.EditValue.ToString("000") & "-" & txtNroCorrelativo_TouchPanel.EditValue.ToString("0000000")

                Else
                    ' Outside touch-panel mode the serie and number are joined exactly as typed,
                    ' with no padding.
                    BE.Documento = txtSerie.Text & "-" & txtNroCorrelativo.Text

                End If
                BE.Numero_Serie = txtSerie.EditValue
                BE.Numero_Documento = txtNroCorrelativo.EditValue
                BE.Flag_DocManual = Flag_DocManual_Back
                BE.Codigo_Moneda = "01"

                ' This runs before S_Total, Impuesto, Dcto and Total are copied into BE.
                Actualizar_Labels()

                ' Format with "n" rounds to two decimals before the value goes back into the
                ' property. For example, 1234.567 becomes 1,234.57.
                BE.IGV_Adelantado = Format(IGV_Adelantado, "n")
                BE.Porcentaje_Impuesto = IGV_Back
                ' The subtotal is S_Total minus the tax. For example, S_Total 118 and Impuesto 18
                ' give 100.00.
                BE.Importe_SubTotal = Format(S_Total - Impuesto, "n")
                BE.Importe_Impuesto = Format(Impuesto, "n")

                ' When the tax is negative, or the document code matches either configured
                ' credit-note code, the discount is stored as its absolute value. Any other
                ' document keeps the sign, so a Dcto of -5 is stored as -5.00.
                If Impuesto < 0 Then
                    BE.Importe_Descuento = Format((Math.Abs(Dcto)), "n")
                Else
                    ' Or does not short-circuit, so both settings are read every time.
                    If Codigo_documento = ConfigurationManager.AppSettings("doc_notacredito_manual") Or Codigo_documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                        BE.Importe_Descuento = Format(Math.Abs(Dcto), "n")
                    Else
                        BE.Importe_Descuento = Format(Dcto, "n")
                    End If
                End If

                ' For example, Total 100 and Impuesto 18 give 118.00.
                BE.Importe_Total = Format(Total + Impuesto, "n")
                BE.Importe_ACuenta = 0
                BE.Tipo_Cambio = Tipo_Cambio_Back
                ' These configured bank values are defaults. The loop below replaces them when a
                ' cash-register row matches the selected register.
                BE.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
                BE.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")

                BE.Porcentaje_Descuento = txtDscto.EditValue
                ' This runs before T_Afecto and T_Inafecto are read.
                Carcular_Afecto_InAfecto()
                BE.Importe_Afecto = Format(T_Afecto, "n")
                BE.Importe_InAfecto = Format(T_Inafecto, "n")
                BE.Total_Afecto = Format(T_Afecto, "n")
                BE.Total_InAfecto = Format(T_Inafecto, "n")

                ' Only the first TablaCaja row whose indice equals the selected register is used.
                ' If no row matches, the configured bank code and account stay in place.
                For Each Fila As DataRow In TablaCaja.Rows
                    If Fila("indice") = cbCaja.EditValue Then
                        BE.Codigo_Banco = Fila("codigo_banco")
                        BE.Cuenta_Banco = Fila("cuenta_banco")
                        Exit For
                    End If
                Next

                ' The pre-edit snapshot is built before the current-state lists. Its movements
                ' also take their date from BE.Fecha.
                Grabar_Historial()
                Grabar_Movimiento_Historial()

                Grabar_Movimiento_Caja_Venta()
                Grabar_Movimiento_Caja_Venta_Cuotas()

                Grabar_Movimiento()
                Grabar_Kardex()
                grabarMovimientoCuentaBanco()
                ' Grabar_GiftCard may set BEGiftCard to Nothing, and that value is passed on to
                ' Actualiza unchanged.
                Grabar_GiftCard()
                Grabar_Detalle()

                ' A single business-layer call receives the current document, the snapshot and
                ' every side entity, and its Boolean result chooses the alert shown.
                If DocumentoVenta_BL.Actualiza(BE, BE_Mov_CuentaBanco, BE_Back, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BE_Kardex, BEGiftCard) Then
                    AlertControl1.Show(Me, "Registro Actualizado", "Se actualizo el Documento", "Ok", My.Resources.ok)
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message(), My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Only payment rows that use the configured gift-card payment code and whose
    ''' idtransaccion_giftcard_detalle is '0' are turned into gift-card details. Each matching row
    ''' gives one detail with Factor -1 and state "12". When no row matches, BEGiftCard becomes
    ''' Nothing. When rows do match, only BEGiftCard.Detalles is set, so BEGiftCard must already
    ''' exist.
    ''' </summary>
    Public Sub Grabar_GiftCard()
        Dim mFilas As DataRow() = Tabla_FPV.Select("codigo_forma_pagoventa='" & ConfigurationManager.AppSettings("codigo_gift_card_pos") & "' and idtransaccion_giftcard_detalle='0'")
        Dim BEGiftCardDetalle As New Gift_Card_Sede_Central_BE.DetalleBE
        Dim ListadoSus As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)
        If mFilas.Length > 0 Then
            For Each Fila As DataRow In mFilas
                BEGiftCardDetalle = New Gift_Card_Sede_Central_BE.DetalleBE
                BEGiftCardDetalle.Fecha = Now
                BEGiftCardDetalle.Codigo_Gift = Fila("gift_card")
                BEGiftCardDetalle.idsucursal = CInt(ConfigurationManager.AppSettings("idsucursal"))
                ' The reference pads the serie to 3 digits and the number to 6. For example, 1 and
                ' 245 give "001-000245".
                BEGiftCardDetalle.DocRefer = Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "000000")
                ' The beneficiary's name is looked up once for each matching payment row.
                BEGiftCardDetalle.Beneficiario = Gift_Pos_BL.Obtener(Fila("gift_card")).Nombre
                BEGiftCardDetalle.Codigo_Moneda = Fila("codigo_moneda")
                BEGiftCardDetalle.Importe = Fila("importe_total")
                BEGiftCardDetalle.Factor = -1
                BEGiftCardDetalle.Codigo_Estado = "12"
                ListadoSus.Add(BEGiftCardDetalle)
                ' The same list is reassigned on every pass, so after the loop Detalles holds
                ' every row's detail.
                BEGiftCard.Detalles = ListadoSus
            Next
        Else
            BEGiftCard = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This builds one detail per row of Tabla, with Secuencia counting up from 1 in row order, and
    ''' replaces BE.Detalles with the result.
    ''' </summary>
    Public Sub Grabar_Detalle()
        Dim Cont As Integer = 0
        Dim Detalle As DocumentoVenta_BE.DetalleBE
        Dim Listado As New List(Of DocumentoVenta_BE.DetalleBE)

        For Each fila As DataRow In Tabla.Rows
            Detalle = New DocumentoVenta_BE.DetalleBE
            Cont += 1
            Detalle.Secuencia = Cont
            Detalle.Codigo_Producto = fila("codigo_producto")
            Detalle.Cantidad = fila("cantidad")
            Detalle.Porcentaje_Descuento = fila("porc_descuento")
            Detalle.Precio_Unitario = fila("precio_unitario")
            ' Line subtotal is the gross amount after the line discount, divided by one plus the
            ' tax rate. For example, price 59, quantity 2, 10% discount and rate 18 give (118 -
            ' 11.8) / 1.18 = 90. That leaves a tax of 16.20 and a total of 106.20. Only the tax
            ' and total are rounded through Format, not the subtotal.
            Detalle.Importe_SubTotal = ((fila("precio_unitario") * fila("cantidad")) - ((fila("precio_unitario") * fila("cantidad")) * (fila("porc_descuento") / 100))) / ((BE.Porc_impuesto / 100) + 1)
            Detalle.Importe_Impuesto = Format((Detalle.Importe_SubTotal * (BE.Porc_impuesto / 100)), "n")
            Detalle.Importe_Total = Format(Detalle.Importe_SubTotal + Detalle.Importe_Impuesto, "n")
            Detalle.Cantidad_Regalo = fila("cantidad_regalo")

            ' A null real price or real discount is stored as 0.
            Detalle.Precio_Unitario_Real = IIf(IsDBNull(fila("precio_unitario_real")), 0, fila("precio_unitario_real"))
            Detalle.Porc_Descuento_Real = IIf(IsDBNull(fila("porc_descuento_real")), 0, fila("porc_descuento_real"))

            Detalle.Codigo_Vendedor = BE.Codigo_vendedor

            Detalle.flag_inafecto = fila("flag_inafecto")
            Detalle.flag_dscto_preferencial = fila("flag_dscto_preferencial")

            ' A null liquidation id is stored as 0.
            Detalle.idliquidacion = IIf(IsDBNull(fila("idliquidacion")), 0, fila("idliquidacion"))

            Detalle.Glosa_Descuento = fila("glosa_descuento")
            Listado.Add(Detalle)
        Next
        BE.Detalles = Listado
    End Sub

    ''' <summary>
    ''' This fills BE_Back from the _Back fields, which describe the document before the edit. The
    ''' discount percentage, the taxable and exempt totals, and the bank data are still read from
    ''' the current form, so they match BE.
    ''' </summary>
    Public Sub Grabar_Historial()
        BE_Back.Codigo_Movimiento_Caja = Codigo_Movimiento_Caja
        BE_Back.Codigo_Documento = Codigo_Documento_Back
        BE_Back.Documento = Documento_Back
        BE_Back.Fecha = Fecha_Back.Date
        BE_Back.Codigo_Auxiliar = Aux_Codigo_Back
        BE_Back.Descripcion_Auxiliar = Aux_Desc_Back
        BE_Back.Identidad_Auxiliar = Aux_Identidad_Back
        BE_Back.Codigo_Vendedor_Caja = Vend_Codigo_Back
        BE_Back.Flag_DocManual = Flag_DocManual_Back
        BE_Back.Codigo_Moneda = Codigo_Moneda_Back
        BE_Back.IGV_Adelantado = Format(IGV_Adelantado_Back, "n")
        BE_Back.Porcentaje_Impuesto = IGV_Back
        BE_Back.Importe_SubTotal = Format(Importe_SubTotal_Back, "n")
        BE_Back.Importe_Impuesto = Format(Importe_Impuesto_Back, "n")
        BE_Back.Importe_Descuento = Format(Importe_Descuento_Back, "n")
        BE_Back.Importe_Total = Format(Importe_Total_Back, "n")
        BE_Back.Importe_ACuenta = Importe_ACuenta_Back
        BE_Back.Tipo_Cambio = Tipo_Cambio_Back

        BE_Back.Porcentaje_Descuento = txtDscto.EditValue
        ' This recalculates T_Afecto and T_Inafecto from the current state, so the snapshot gets
        ' the same taxable split as BE.
        Carcular_Afecto_InAfecto()
        BE_Back.Importe_Afecto = Format(T_Afecto, "n")
        BE_Back.Importe_InAfecto = Format(T_Inafecto, "n")
        BE_Back.Total_Afecto = Format(T_Afecto, "n")
        BE_Back.Total_InAfecto = Format(T_Inafecto, "n")

        ' Selection works as in Grabar_Documento_Venta. Here, though, no configured default is set
        ' first, so when no row matches, BE_Back keeps whatever bank values it already holds.
        For Each Fila As DataRow In TablaCaja.Rows
            If Fila("indice") = cbCaja.EditValue Then
                BE_Back.Codigo_Banco = Fila("codigo_banco")
                BE_Back.Cuenta_Banco = Fila("cuenta_banco")
                Exit For
            End If
        Next

        BE_Back.Codigo_Estado = Codigo_Estado_Back
        BE_Back.Motivo_Anulacion = Motivo_Anulacion_Back
        BE_Back.Codigo_Movimiento_Caja_Ref = Codigo_Movimiento_Caja_Ref_Back
        BE_Back.Codigo_Transaccion_Ref = Codigo_Transaccion_Ref_Back

        BE_Back.Flag_OtroLocal = Flag_OtroLocal_Back
        BE_Back.Flag_Adelanto = Flag_Adelanto_Back
        BE_Back.Flag_Venta_Personal = Flag_Venta_Personal_Back
        BE_Back.Flag_Enviado = Flag_Enviado_Back
        BE_Back.Flag_Delivery = Flag_Delivery_Back
        BE_Back.Codigo_Transaccion = Codigo_Transaccion_Back
        BE_Back.Codigo_Gift = Codigo_Gift_Back


        ' These four flags are set to fixed values whatever the document had before: modified is
        ' "S", and reprinted, annulled and deleted are "N".
        BE_Back.Flag_Modificado = "S"
        BE_Back.Flag_ReImpreso = "N"
        BE_Back.Flag_Anulado = "N"
        BE_Back.Flag_Eliminado = "N"

    End Sub

    ''' <summary>
    ''' This builds BE.Movimientos from Tabla_FPV and skips rows whose importe_total is zero. The
    ''' sequence counts only the rows kept, so amounts of 50, 0 and 30 get sequences 1 and 2. The
    ''' skip test reads importe_total, but the stored amount comes from the importe column.
    ''' </summary>
    Public Sub Grabar_Movimiento()
        Dim Cont As Integer = 0
        Dim Movimiento As DocumentoVenta_BE.MovimientoBE
        Dim Listado As New List(Of DocumentoVenta_BE.MovimientoBE)

        For Each fila As DataRow In Tabla_FPV.Rows
            If fila("importe_total") <> 0.0 Then
                Movimiento = New DocumentoVenta_BE.MovimientoBE
                Cont += 1
                Movimiento.Secuencia_Movimiento = Cont
                Movimiento.Fecha = BE.Fecha
                Movimiento.Tipo_Cambio = Tipo_Cambio_Back
                Movimiento.Codigo_Forma_PagoVenta = fila("codigo_forma_pagoventa")
                Movimiento.Codigo_Moneda = fila("codigo_moneda")
                Movimiento.Importe_Total = fila("importe")

                Movimiento.NC_Documento = fila("nc_documento")
                ' A null note-of-credit date is stored as Nothing, which is the property's default
                ' value.
                If fila("nc_fecha") Is DBNull.Value Then
                    Movimiento.NC_Fecha = Nothing
                Else
                    Movimiento.NC_Fecha = fila("nc_fecha")
                End If
                Movimiento.NC_Saldo = fila("nc_diferencia")
                Movimiento.NC_Origen = fila("nc_origen")
                Movimiento.Codigo_Movimiento_Caja_Ref = fila("codigo_movimiento_caja_ref")
                Movimiento.Codigo_Transaccion_Ref = fila("codigo_transaccion_ref")

                Movimiento.Flag_NC_Otro_Pos = fila("flag_nc_otro_pos")

                Movimiento.Gift_Card = fila("gift_card")
                Movimiento.Gift_Saldo = fila("gift_diferencia")
                ' A null gift-card date is also stored as Nothing.
                If fila("gift_fecha") Is DBNull.Value Then
                    Movimiento.Gift_Fecha = Nothing
                Else
                    Movimiento.Gift_Fecha = fila("gift_fecha")
                End If

                Movimiento.Tarjeta_Cuotas = fila("tarjeta_cuotas")

                Listado.Add(Movimiento)
            End If
        Next
        BE.Movimientos = Listado
    End Sub

    ''' <summary>
    ''' This mirrors Grabar_Movimiento, but reads the pre-edit payment table Tabla_FPV_Back and also
    ''' copies flag_actualizado. The result goes to BE_Back.Movimientos_Historial. Each entry is
    ''' dated with the edited BE.Fecha rather than Fecha_Back, so BE.Fecha must be set before this
    ''' runs.
    ''' </summary>
    Public Sub Grabar_Movimiento_Historial()
        Dim Cont As Integer = 0
        Dim Movimiento As Documento_Caja_Historial_BE.MovimientoHistorialBE
        Dim Listado As New List(Of Documento_Caja_Historial_BE.MovimientoHistorialBE)

        For Each fila As DataRow In Tabla_FPV_Back.Rows
            ' Zero-amount rows are skipped here as well, so sequence numbers stay contiguous.
            If fila("importe_total") <> 0.0 Then
                Movimiento = New Documento_Caja_Historial_BE.MovimientoHistorialBE
                Cont += 1
                Movimiento.Secuencia_Movimiento = Cont
                Movimiento.Fecha = BE.Fecha
                Movimiento.Tipo_Cambio = Tipo_Cambio_Back
                Movimiento.Codigo_Forma_PagoVenta = fila("codigo_forma_pagoventa")
                Movimiento.Codigo_Moneda = fila("codigo_moneda")
                Movimiento.Importe_Total = fila("importe")

                Movimiento.NC_Documento = fila("nc_documento")
                If fila("nc_fecha") Is DBNull.Value Then
                    Movimiento.NC_Fecha = Nothing
                Else
                    Movimiento.NC_Fecha = fila("nc_fecha")
                End If
                Movimiento.NC_Saldo = fila("nc_diferencia")
                Movimiento.NC_Origen = fila("nc_origen")
                Movimiento.Codigo_Movimiento_Caja_Ref = fila("codigo_movimiento_caja_ref")
                Movimiento.Codigo_Transaccion_Ref = fila("codigo_transaccion_ref")

                Movimiento.Flag_NC_Otro_Pos = fila("flag_nc_otro_pos")

                Movimiento.Gift_Card = fila("gift_card")
                Movimiento.Gift_Saldo = fila("gift_diferencia")
                If fila("gift_fecha") Is DBNull.Value Then
                    Movimiento.Gift_Fecha = Nothing
                Else
                    Movimiento.Gift_Fecha = fila("gift_fecha")
                End If

                Movimiento.Flag_Actualizado = fila("flag_actualizado")
                Movimiento.Tarjeta_Cuotas = fila("tarjeta_cuotas")

                Movimiento.Flag_Actualizado = fila("flag_actualizado")

                Listado.Add(Movimiento)
            End If
        Next
        BE_Back.Movimientos_Historial = Listado
    End Sub

End Class
