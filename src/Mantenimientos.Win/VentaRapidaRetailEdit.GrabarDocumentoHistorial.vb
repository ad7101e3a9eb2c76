' Saves an edited retail quick-sale document and keeps a history record of the version it
' replaces. Grabar_Documento_Venta validates the form, fills the header entity BE from controls
' and stored values, and then calls the Grabar_* helpers in a fixed order. Those helpers fill the
' form-level entities BE_Back, BEGiftCard and the lists inside BE from the grids Tabla, Tabla_FPV
' and Tabla_FPV_Back. Everything is then sent to DocumentoVenta_BL.Actualiza in a single call.
' Order matters: several helpers read BE.Fecha, BE.Numero_Serie or BE.Numero_Documento, so they
' must run after the header is filled.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.Configuration

Partial Public Class VentaRapidaRetailEdit
    Inherits DevExpress.XtraEditors.XtraForm

    '*** VARIABLES ADICIONALES ***'

    '*** VARIABLES ADICIONALES ***'
    '*** DECLARACION DE VARIABLES PARA LA ENTIDAD Y CONTROL DE LA TABLA DEL GRID ***'
    '*** DECLARACION DE VARIABLES PARA LA ENTIDAD Y CONTROL DE LA TABLA DEL GRID ***'

    '*** DECLARACION DE BACKUPS DE DATOS PARA LA TABLA ***'

    '*** DECLARACION DE BACKUPS DE DATOS PARA LA TABLA ***'


    Sub Grabar_Documento_Venta()
        ' Any exception in the whole sequence, including implicit casts of grid or control values,
        ' is caught here and shown as an alert; nothing is rethrown.
        Try
            ' If validation fails, nothing is filled or saved and no alert is shown from this
            ' method.
            If Validar_Documento() Then
                '*** CARGAMOS LOS DATOS ***'
                BE.Codigo_Movimiento_Caja = Codigo_Movimiento_Caja
                ' The document type comes from the stored Codigo_Documento_Back rather than from a
                ' control.
                BE.Codigo_Documento = Codigo_Documento_Back
                BE.Codigo_Auxiliar = Aux_Codigo
                ' Codigo_Auxiliar and Idpersona both receive the same Aux_Codigo.
                BE.Idpersona = Aux_Codigo
                BE.Nombre = Aux_Desc
                BE.Identidad = Aux_Identidad

                ' When no salesperson is selected (Vend_Codigo = 0), the previous one is kept:
                ' Vend_Codigo 0 with Vend_Codigo_Back 15 gives 15. IIf evaluates both arguments.
                BE.Codigo_Vendedor_Caja = IIf(Vend_Codigo = 0, Vend_Codigo_Back, Vend_Codigo)

                BE.Idvendedor = IIf(Vend_Codigo = 0, Vend_Codigo_Back, Vend_Codigo)


                Dim Fecha_Emision As Date
                ' EditValue is converted implicitly to Date, and .Date drops the time part.
                Fecha_Emision = deFecha.EditValue
                BE.Fecha = Fecha_Emision.Date




                ' The setting text is converted implicitly to Boolean to choose which serie and
                ' number editors build the document label.
                If ConfigurationManager.AppSettings("flag_touch_panel") Then
                    ' In touch-panel mode the serie is padded to 3 digits and the number to 7, so
                    ' 5 and 123 give "005-0000123". The late-bound ToString with a format needs
                    ' numeric EditValues.
                    BE.Documento = txtSerie_TouchPanel.EditValue.ToString("000") & "-" & txtNroCorrelativo_TouchPanel.EditValue.ToString("0000000")
                Else
                    ' Otherwise the serie and number text is joined exactly as typed, with no
                    ' padding.
                    BE.Documento = txtSerie.Text & "-" & txtNroCorrelativo.Text
                End If

                ' Numero_Serie and Numero_Documento come from txtSerie and txtNroCorrelativo even
                ' in touch-panel mode.
                BE.Numero_Serie = txtSerie.EditValue
                BE.Numero_Documento = txtNroCorrelativo.EditValue
                BE.Flag_DocManual = Flag_DocManual_Back
                BE.Codigo_Moneda = "01"

                ' Runs before S_Total, Impuesto, Dcto and Total are copied below.
                Actualizar_Labels()

                '*** CARGAMOS LOS DATOS ***'

                BE.IGV_Adelantado = Format(IGV_Adelantado, "n")
                ' Format "n" yields text with thousands separators and two decimals, converted
                ' back implicitly under the current culture. For example, 1234.5 becomes
                ' "1,234.50".
                BE.Porcentaje_Impuesto = IGV_Back

                ' The subtotal is S_Total minus tax: S_Total 118 with Impuesto 18 gives 100.
                BE.Importe_SubTotal = Format(S_Total - Impuesto, "n")
                BE.Importe_Impuesto = Format(Impuesto, "n")

                ' A negative tax stores the discount as its absolute value. Otherwise the sign is
                ' dropped only for the two credit-note document codes read from settings.
                If Impuesto < 0 Then
                    BE.Importe_Descuento = Format(Math.Abs(Dcto), "n")
                Else

                    ' Codigo_documento is the current document code, compared with two settings.
                    ' VB names are case-insensitive, and Or evaluates both comparisons.
                    If Codigo_documento = ConfigurationManager.AppSettings("doc_notacredito_manual") Or Codigo_documento = ConfigurationManager.AppSettings("doc_ticket_notacredito") Then
                        BE.Importe_Descuento = Format(Math.Abs(Dcto), "n")
                    Else
                        BE.Importe_Descuento = Format(Dcto, "n")
                    End If

                End If

                BE.idcanal = Aux_IdCanal

                ' The total adds the tax: Total 100 with Impuesto 18 gives 118.
                BE.Importe_Total = Format(Total + Impuesto, "n")
                BE.Importe_ACuenta = 0

                BE.Tipo_Cambio = Tipo_Cambio_Back

                ' Bank code and account default to app settings and are replaced below when a
                ' cash-register row matches.
                BE.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
                BE.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
                ' CDec throws on an empty or non-numeric discount, which lands in the Catch.
                BE.Porcentaje_Descuento = CDec(txtDscto.EditValue)

                ' T_Afecto and T_Inafecto are read right after this call. It is called again
                ' inside Grabar_Historial.
                Carcular_Afecto_InAfecto()

                BE.Importe_Afecto = Format(T_Afecto, "n")
                BE.Importe_InAfecto = Format(T_Inafecto, "n")

                ' The same taxed and untaxed figures go into both the Importe_* and Total_*
                ' fields.
                BE.Total_Afecto = Format(T_Afecto, "n")
                BE.Total_InAfecto = Format(T_Inafecto, "n")

                ' The first TablaCaja row whose "indice" equals the selected cash register
                ' supplies the bank. If no row matches, the settings values stay.
                For Each Fila_Caja As DataRow In TablaCaja.Rows
                    If Fila_Caja("indice") = cbCaja.EditValue Then
                        BE.Codigo_Banco = Fila_Caja("codigo_banco")
                        BE.Cuenta_Banco = Fila_Caja("cuenta_banco")
                        Exit For
                    End If
                Next

                ' The history header and history payments are built before the current ones. The
                ' helpers that read BE.Fecha or BE.Numero_* rely on the header being filled above.
                Grabar_Historial()
                Grabar_Movimiento_Historial()
                Grabar_Movimiento_Caja_Venta()
                Grabar_Movimiento_Caja_Venta_Cuotas()
                Grabar_Movimiento()
                Grabar_Kardex()

                grabarMovimientoCuentaBanco()
                Grabar_GiftCard()
                Grabar_Detalle()

                ' All entities go to Actualiza together. BEGiftCard is Nothing when no pending
                ' gift-card payment exists.
                If DocumentoVenta_BL.Actualiza(BE, BE_Mov_CuentaBanco, BE_Back, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BE_Kardex, BEGiftCard) = True Then
                    AlertControl1.Show(Me, "Registro Actualizado", "Se actualizo el Documento", "Ok", My.Resources.ok)
                Else
                    AlertControl1.Show(Me, "Error", "No se grabo el registro", "error", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            ' The exception message is passed as the alert's fourth argument.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Turns each gift-card payment row into a redemption line in BEGiftCard.Detalles, or sets
    ''' BEGiftCard to Nothing when there are no such rows.
    ''' </summary>
    Public Sub Grabar_GiftCard()

        ' Only rows with the configured gift-card payment code and idtransaccion_giftcard_detalle
        ' '0' are selected. Both values are compared as text inside the filter string.
        Dim drows As Data.DataRow() = Tabla_FPV.Select("codigo_forma_pagoventa='" & ConfigurationManager.AppSettings("codigo_gift_card_pos") & "' and idtransaccion_giftcard_detalle='0'")

        Dim _beDet As New Gift_Card_Sede_Central_BE.DetalleBE
        Dim _list As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)

        If drows.Length > 0 Then
            For Each item As Data.DataRow In drows

                _beDet = New Gift_Card_Sede_Central_BE.DetalleBE
                _beDet.Fecha = Now
                _beDet.Codigo_Gift = item("gift_card")
                _beDet.idsucursal = ConfigurationManager.AppSettings("idsucursal")
                ' For numeric values the serie is padded to 3 digits and the number to 6. Serie 5
                ' with number 123 gives "005-000123".
                _beDet.DocRefer = Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "000000")
                ' One Gift_Pos_BL lookup is made per row to get the beneficiary name.
                _beDet.Beneficiario = Gift_Pos_BL.Obtener(item("gift_card")).Nombre
                _beDet.Codigo_Moneda = item("codigo_moneda")
                _beDet.Importe = item("importe_total")
                ' Every line gets Factor -1 and state "12".
                _beDet.Factor = -1
                _beDet.Codigo_Estado = "12"

                _list.Add(_beDet)

                BEGiftCard.Detalles = _list
            Next
        Else
            BEGiftCard = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds BE.Detalles from the product grid, numbering lines from 1 in row order.
    ''' </summary>
    Sub Grabar_Detalle()
        Dim Secuencia_Detalle As Integer = 0
        Dim _beDetalle As DocumentoVenta_BE.DetalleBE
        Dim _listDetalle As New List(Of DocumentoVenta_BE.DetalleBE)
        For Each Fila_Det As DataRow In Tabla.Rows
            _beDetalle = New DocumentoVenta_BE.DetalleBE
            Secuencia_Detalle = Secuencia_Detalle + 1
            _beDetalle.Secuencia = Secuencia_Detalle

            _beDetalle.Codigo_Producto = Fila_Det("codigo_producto")
            _beDetalle.Cantidad = Fila_Det("cantidad")
            _beDetalle.Porcentaje_Descuento = Fila_Det("porc_descuento")
            _beDetalle.Precio_Unitario = Fila_Det("precio_unitario")
            ' The line discount is removed first, then the tax included in the price is divided
            ' out. Price 118, quantity 2, discount 10 and Porc_impuesto 18 give (236 - 23.6) /
            ' 1.18 = 180. That yields tax 32.40 and total 212.40, and the subtotal itself is left
            ' unrounded.
            _beDetalle.Importe_SubTotal = ((Fila_Det("precio_unitario") * Fila_Det("cantidad")) - ((Fila_Det("precio_unitario") * Fila_Det("cantidad")) * (Fila_Det("porc_descuento") / 100))) / ((BE.Porc_impuesto / 100) + 1)
            _beDetalle.Importe_Impuesto = Format(_beDetalle.Importe_SubTotal * (BE.Porc_impuesto / 100), "n")
            _beDetalle.Importe_Total = Format(_beDetalle.Importe_SubTotal + _beDetalle.Importe_Impuesto, "n")
            _beDetalle.Producto = Fila_Det("producto")
            _beDetalle.Cantidad_Regalo = Fila_Det("cantidad_regalo")
            ' DBNull becomes 0 in these three optional columns. The other columns are converted
            ' directly, so a DBNull there throws.
            _beDetalle.Precio_Unitario_Real = IIf(IsDBNull(Fila_Det("precio_unitario_real")), 0, Fila_Det("precio_unitario_real"))
            _beDetalle.Porc_Descuento_Real = IIf(IsDBNull(Fila_Det("porc_descuento_real")), 0, Fila_Det("porc_descuento_real"))
            ' Every line takes the header's Codigo_vendedor.
            _beDetalle.Codigo_Vendedor = BE.Codigo_vendedor

            _beDetalle.flag_inafecto = Fila_Det("flag_inafecto")
            _beDetalle.flag_dscto_preferencial = Fila_Det("flag_dscto_preferencial")

            _beDetalle.idliquidacion = IIf(IsDBNull(Fila_Det("idliquidacion")), 0, Fila_Det("idliquidacion"))
            _beDetalle.Glosa_Descuento = Fila_Det("glosa_descuento")

            _listDetalle.Add(_beDetalle)
        Next
        BE.Detalles = _listDetalle
    End Sub

    ''' <summary>
    ''' Fills BE_Back, the history record, mostly from the *_Back fields captured before editing,
    ''' and marks it as modified.
    ''' </summary>
    Sub Grabar_Historial()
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

        ' The discount percentage, taxed and untaxed totals and bank come from the current
        ' controls, not from *_Back fields.
        BE_Back.Porcentaje_Descuento = CDec(txtDscto.EditValue)

        Carcular_Afecto_InAfecto()


        BE_Back.Importe_Afecto = Format(T_Afecto, "n")
        BE_Back.Importe_InAfecto = Format(T_Inafecto, "n")

        BE_Back.Total_Afecto = Format(T_Afecto, "n")
        BE_Back.Total_InAfecto = Format(T_Inafecto, "n")


        For Each Fila_Caja As DataRow In TablaCaja.Rows
            If Fila_Caja("indice") = cbCaja.EditValue Then
                BE_Back.Codigo_Banco = Fila_Caja("codigo_banco")
                BE_Back.Cuenta_Banco = Fila_Caja("cuenta_banco")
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

        ' The history row is flagged as modified but not reprinted, annulled or deleted.
        BE_Back.Flag_Modificado = "S"
        BE_Back.Flag_ReImpreso = "N"
        BE_Back.Flag_Anulado = "N"
        BE_Back.Flag_Eliminado = "N"
    End Sub

    ''' <summary>
    ''' Builds BE.Movimientos from the current payment grid, skipping rows whose importe_total is
    ''' zero. The sequence counts only kept rows: amounts 50, 0 and 30 give sequences 1 and 2.
    ''' </summary>
    Sub Grabar_Movimiento()
        Dim Secuencia_Movimiento As Integer = 0
        Dim _beMovimiento As DocumentoVenta_BE.MovimientoBE
        Dim _listMovimiento As New List(Of DocumentoVenta_BE.MovimientoBE)
        For Each Fila_Mov As DataRow In Tabla_FPV.Rows
            ' The filter tests importe_total, but the amount stored is the "importe" column.
            If Fila_Mov("importe_total") <> 0.0 Then
                _beMovimiento = New DocumentoVenta_BE.MovimientoBE
                Secuencia_Movimiento = Secuencia_Movimiento + 1
                _beMovimiento.Secuencia_Movimiento = Secuencia_Movimiento
                ' Takes the date from BE.Fecha, so it must run after the header date is set.
                _beMovimiento.Fecha = BE.Fecha
                _beMovimiento.Tipo_Cambio = Tipo_Cambio_Back
                _beMovimiento.Codigo_Forma_PagoVenta = Fila_Mov("codigo_forma_pagoventa")
                _beMovimiento.Codigo_Moneda = Fila_Mov("codigo_moneda")
                _beMovimiento.Importe_Total = Fila_Mov("importe")
                _beMovimiento.Codigo_AP = Fila_Mov("Codigo_AP").ToString
                _beMovimiento.NC_Documento = Fila_Mov("nc_documento")
                ' A DBNull date becomes Nothing, the Date default.
                If Fila_Mov("nc_fecha") Is DBNull.Value Then
                    _beMovimiento.NC_Fecha = Nothing
                Else
                    _beMovimiento.NC_Fecha = Fila_Mov("nc_fecha")
                End If
                _beMovimiento.NC_Saldo = Fila_Mov("nc_diferencia")
                _beMovimiento.NC_Origen = Fila_Mov("nc_origen")

                _beMovimiento.Codigo_Movimiento_Caja_Ref = Fila_Mov("codigo_movimiento_caja_ref")
                _beMovimiento.Codigo_Transaccion_Ref = Fila_Mov("codigo_transaccion_ref")

                _beMovimiento.Flag_NC_Otro_Pos = Fila_Mov("flag_nc_otro_pos")

                _beMovimiento.Gift_Card = Fila_Mov("gift_card")
                _beMovimiento.Gift_Saldo = Fila_Mov("gift_diferencia")
                If Fila_Mov("gift_fecha") Is DBNull.Value Then
                    _beMovimiento.Gift_Fecha = Nothing
                Else
                    _beMovimiento.Gift_Fecha = Fila_Mov("gift_fecha")
                End If
                _beMovimiento.Tarjeta_Cuotas = Fila_Mov("tarjeta_cuotas")


                _listMovimiento.Add(_beMovimiento)
            End If
        Next
        BE.Movimientos = _listMovimiento
    End Sub

    ''' <summary>
    ''' Mirrors Grabar_Movimiento over Tabla_FPV_Back, the payments before editing, into
    ''' BE_Back.Movimientos_Historial. It also carries flag_actualizado but leaves out Codigo_AP.
    ''' </summary>
    Sub Grabar_Movimiento_Historial()
        Dim Secuencia_Movimiento As Integer = 0
        Dim _beMovimientoHistorial As Documento_Caja_Historial_BE.MovimientoHistorialBE
        Dim _listMovimientoHistorial As New List(Of Documento_Caja_Historial_BE.MovimientoHistorialBE)
        For Each Fila_Mov As DataRow In Tabla_FPV_Back.Rows
            If Fila_Mov("importe_total") <> 0.0 Then
                _beMovimientoHistorial = New Documento_Caja_Historial_BE.MovimientoHistorialBE
                Secuencia_Movimiento = Secuencia_Movimiento + 1
                _beMovimientoHistorial.Secuencia_Movimiento = Secuencia_Movimiento
                ' Uses the new header date BE.Fecha, not Fecha_Back.
                _beMovimientoHistorial.Fecha = BE.Fecha
                _beMovimientoHistorial.Tipo_Cambio = Tipo_Cambio_Back
                _beMovimientoHistorial.Codigo_Forma_PagoVenta = Fila_Mov("codigo_forma_pagoventa")
                _beMovimientoHistorial.Codigo_Moneda = Fila_Mov("codigo_moneda")
                _beMovimientoHistorial.Importe_Total = Fila_Mov("importe")

                _beMovimientoHistorial.NC_Documento = Fila_Mov("nc_documento")
                If Fila_Mov("nc_fecha") Is DBNull.Value Then
                    _beMovimientoHistorial.NC_Fecha = Nothing
                Else
                    _beMovimientoHistorial.NC_Fecha = Fila_Mov("nc_fecha")
                End If
                _beMovimientoHistorial.NC_Saldo = Fila_Mov("nc_diferencia")
                _beMovimientoHistorial.NC_Origen = Fila_Mov("nc_origen")

                _beMovimientoHistorial.Codigo_Movimiento_Caja_Ref = Fila_Mov("codigo_movimiento_caja_ref")
                _beMovimientoHistorial.Codigo_Transaccion_Ref = Fila_Mov("codigo_transaccion_ref")

                _beMovimientoHistorial.Flag_NC_Otro_Pos = Fila_Mov("flag_nc_otro_pos")

                _beMovimientoHistorial.Gift_Card = Fila_Mov("gift_card")
                _beMovimientoHistorial.Gift_Saldo = Fila_Mov("gift_diferencia")
                If Fila_Mov("gift_fecha") Is DBNull.Value Then
                    _beMovimientoHistorial.Gift_Fecha = Nothing
                Else
                    _beMovimientoHistorial.Gift_Fecha = Fila_Mov("gift_fecha")
                End If

                _beMovimientoHistorial.Flag_Actualizado = Fila_Mov("flag_actualizado")
                _beMovimientoHistorial.Tarjeta_Cuotas = Fila_Mov("tarjeta_cuotas")

                _beMovimientoHistorial.Flag_Actualizado = Fila_Mov("flag_actualizado")


                _listMovimientoHistorial.Add(_beMovimientoHistorial)
            End If
        Next
        BE_Back.Movimientos_Historial = _listMovimientoHistorial
    End Sub
End Class
