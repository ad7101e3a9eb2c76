' Turns the sale on screen into the entity objects that a later save step uses: document detail
' lines from Tabla, payment movements and gift card debits from Tabla_FPV, consumption vouchers, a
' stock exit (kardex), and cash and bank income records. Each method fills a form-level object
' (BE, BEVale, BEValePC, BEGiftCard, BE_Kardex, BE_Mov_CajaVenta, BE_Mov_CuentaBanco) and returns
' nothing. Several methods read header values from BE (Fecha, Importe_Total, Codigo_Moneda, serie
' and number), so BE's header must be filled before they run. Bank, exchange rate, warehouse and
' document codes come from appSettings.
Imports System.Data
Imports TelviZo
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios.ReglasNegocios
Imports Utilitarios
Imports DevExpress.XtraEditors
Imports SPM
Imports Reportes
Imports System.Configuration

Partial Public Class VentaRapidaRetail
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
#End Region


#Region "MOVIMIENTO - TABLA VALES"
    ''' <summary>
    ''' A voucher entity is built only when nroVales is above zero; otherwise BEVale is left exactly
    ''' as it was, so a caller must not assume it belongs to the current sale.
    ''' </summary>
    Public Sub Grabar_Vale()
        If nroVales > 0 Then
            BEVale = New ValesConsumo_BE
            BEVale.cantidad_vales = nroVales
            BEVale.codigo_estado = "01"
            BEVale.acreedor = Aux_Desc
            BEVale.idpersona = Aux_Codigo

            BEVale.idmotivo = idmotivo_vale
            BEVale.codigo_moneda = "01"
            BEVale.importe = importe_vale
            BEVale.fecha_emision = fecha_emision
            BEVale.fecha_caducidad = fecha_caducidad
            BEVale.flag_automatico = "S"
        End If
    End Sub

    ''' <summary>
    ''' Unlike Grabar_Vale, this always builds a new single voucher tied to transaction ID and
    ''' promotion id_pc, so ID must already hold the transaction before the call; the amount and
    ''' percentage come from the form fields importe_vale_pc and porc_vale_pc.
    ''' </summary>
    Public Sub Grabar_Vale_PC(idmotivo_vale_pc As Integer, fecha_emision_pc As Date, fecha_caducidad_pc As Date, id_pc As Integer)
        BEValePC = New ValesConsumo_BE
        BEValePC.cantidad_vales = 1
        BEValePC.codigo_estado = "01"
        BEValePC.acreedor = Aux_Desc
        BEValePC.idpersona = Aux_Codigo

        BEValePC.idmotivo = idmotivo_vale_pc
        BEValePC.codigo_moneda = "01"
        BEValePC.importe = importe_vale_pc
        BEValePC.fecha_emision = fecha_emision_pc
        BEValePC.fecha_caducidad = fecha_caducidad_pc
        BEValePC.idtransaccion = ID
        BEValePC.flag_automatico = "S"
        BEValePC.idpromocion_cruzada = id_pc
        BEValePC.porc_vale = porc_vale_pc
    End Sub
#End Region


    ''' <summary>
    ''' One debit line is built per payment row whose method matches the configured gift card code;
    ''' when no row matches, BEGiftCard is set to Nothing, which is how a caller can tell there is
    ''' nothing to post.
    ''' </summary>
    Public Sub Grabar_GiftCard()
        BEGiftCard = New Gift_Card_Sede_Central_BE
        ' The configured code is placed inside single quotes in a DataTable filter expression, so
        ' it is compared as text against codigo_forma_pagoventa.
        Dim dt As DataRow() = Tabla_FPV.Select("codigo_forma_pagoventa='" & ConfigurationManager.AppSettings("codigo_gift_card_pos") & "'")

        Dim detalle As New Gift_Card_Sede_Central_BE.DetalleBE
        Dim detalles As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)

        If dt.Length > 0 Then
            For Each reg As DataRow In dt
                detalle = New Gift_Card_Sede_Central_BE.DetalleBE
                detalle.Fecha = Now
                detalle.Codigo_Gift = reg("gift_card")
                detalle.idsucursal = ConfigurationManager.AppSettings("idsucursal")
                ' The reference is the document's serie and number padded with zeros, e.g. serie 1
                ' and number 245 give "001-000245".
                detalle.DocRefer = Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "000000")
                ' The beneficiary name is looked up once per matching row through Gift_Pos_BL.
                detalle.Beneficiario = Gift_Pos_BL.Obtener(reg("gift_card")).Nombre
                detalle.Codigo_Moneda = reg("codigo_moneda")
                detalle.Importe = reg("importe_total")
                detalle.Factor = -1
                detalle.Codigo_Estado = "12"

                detalles.Add(detalle)
                ' The same list is reassigned on every pass, so after the loop Detalles holds
                ' every matching row.
                BEGiftCard.Detalles = detalles
            Next
        Else
            BEGiftCard = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Builds BE.Detalles in one of two modes: a single advance line for a separation deposit, or
    ''' one line per grid row; Secuencia starts at 1 in both.
    ''' </summary>
    Public Sub Grabar_Detalle()
        Dim i As Integer = 0
        Dim detalle As DocumentoVenta_BE.DetalleBE
        Dim detalles As New List(Of DocumentoVenta_BE.DetalleBE)


        ' The advance mode needs both the deposit flag and a pickup date that is not the default
        ' Date value.
        If Flag_Dinero_Sep = True And Not Fecha_Recojo_Sep = Nothing Then

            detalle = New DocumentoVenta_BE.DetalleBE
            i = i + 1
            detalle.Secuencia = i
            detalle.Codigo_Producto = ConfigurationManager.AppSettings("codigo_adelanto_separacion_pos")
            detalle.Cantidad = 1
            detalle.Porcentaje_Descuento = 0
            detalle.Precio_Unitario = BE.Importe_Total
            detalle.Importe_Impuesto = BE.Importe_Impuesto
            ' The whole document becomes one line of quantity 1, e.g. total 118.00 with tax 18.00
            ' gives subtotal 100.00.
            detalle.Importe_SubTotal = Math.Round(BE.Importe_Total - BE.Importe_Impuesto, 2, MidpointRounding.AwayFromZero)
            detalle.Importe_Total = Math.Round(BE.Importe_Total, 2, MidpointRounding.AwayFromZero)
            detalle.Cantidad_Regalo = 0
            detalle.Precio_Unitario_Real = 0
            detalle.Porc_Descuento_Real = 0
            detalle.Glosa_Descuento = ""
            detalle.Codigo_Vendedor = BE.Codigo_Vendedor_Caja

            detalles.Add(detalle)

        Else
            ' Every row must carry all the columns read below; only idmotor, idmotor2,
            ' flag_dscto_preferencial, idliquidacion, glosa_descuento and flag_consignacion are
            ' guarded against DBNull.
            For Each reg As DataRow In Tabla.Rows
                detalle = New DocumentoVenta_BE.DetalleBE

                i = i + 1
                detalle.Secuencia = i
                detalle.Codigo_Producto = reg("codigo_producto")
                detalle.Cantidad = reg("cantidad")
                detalle.Porcentaje_Descuento = reg("porc_descuento")

                detalle.Porcentaje_Descuento1 = reg("porc_descuento1")
                detalle.Porcentaje_Descuento2 = reg("porc_descuento2")

                ' When descuento2 is positive this adds only its excess over descuento1, so the
                ' result equals descuento2 (5 and 8 give 5 + 3 = 8); when descuento2 is 0 the
                ' result is descuento1 (5 and 0 give 5). It always equals ImporteDscto1 +
                ' ImporteDscto2 set below.
                detalle.ImporteDscto = reg("descuento1") + IIf(reg("descuento2") > 0, reg("descuento2") - reg("descuento1"), reg("descuento2"))

                detalle.IdMotor = IIf(IsDBNull(reg("idmotor")), 0, reg("idmotor"))
                detalle.IdMotor2 = IIf(IsDBNull(reg("idmotor2")), 0, reg("idmotor2"))

                detalle.Precio_Unitario = reg("precio_unitario")
                ' The grid's importe_subtotal is treated as tax-inclusive, e.g. 59.00 minus tax
                ' 9.00 gives 50.00, rounded half away from zero.
                detalle.Importe_SubTotal = Math.Round(reg("importe_subtotal") - reg("importe_impuesto"), 2, MidpointRounding.AwayFromZero)
                detalle.Importe_Impuesto = Math.Round(reg("importe_impuesto"), 2, MidpointRounding.AwayFromZero)
                detalle.Importe_Total = Math.Round(reg("importe_total"), 2, MidpointRounding.AwayFromZero)

                detalle.Producto = reg("producto")
                detalle.Cantidad_Regalo = reg("cantidad_regalo")
                detalle.Precio_Unitario_Real = reg("precio_unitario_real")
                detalle.Porc_Descuento_Real = reg("porc_descuento_real")

                'DOCUMENTO INTERNO NO DEBE TENER CODIGO DE VENDEDOR
                detalle.Codigo_Vendedor = BE.Codigo_vendedor

                detalle.flag_inafecto = reg("flag_inafecto")

                detalle.flag_icbper = reg("flag_icbper")
                detalle.flag_dscto_preferencial = IIf(IsDBNull(reg("flag_dscto_preferencial")), "", reg("flag_dscto_preferencial"))
                detalle.idliquidacion = IIf(IsDBNull(reg("idliquidacion")), 0, reg("idliquidacion"))

                detalle.Glosa_Descuento = IIf(IsDBNull(reg("glosa_descuento")), "", reg("glosa_descuento"))
                detalle.codigo_unimed_sunat = reg("codigo_unimed_sunat")
                detalle.flag_consignacion = IIf(IsDBNull(reg("flag_consignacion")), "", reg("flag_consignacion"))
                detalle.ImporteDscto1 = reg("descuento1")
                detalle.ImporteDscto2 = IIf(reg("descuento2") > 0, reg("descuento2") - reg("descuento1"), reg("descuento2"))
                ' For bag-tax lines (flag "S") the whole line total is reported as the tax amount;
                ' other lines get 0.
                detalle.IMPORTE_ICBPER = IIf(reg("flag_icbper") = "S", detalle.Importe_Total, 0)
                detalle.codigoGS1 = reg("codigoGS1")
                detalles.Add(detalle)
            Next
        End If

        ' Any previous detail list on BE is replaced, so calling this again rebuilds it from the
        ' current grid.
        BE.Detalles = detalles
    End Sub


    ''' <summary>
    ''' One movement per payment row with a nonzero importe_total; Secuencia_Movimiento counts only
    ''' the rows kept, so skipped rows leave no gaps.
    ''' </summary>
    Public Sub Grabar_Movimiento()
        Dim i As Integer = 0
        Dim movimiento As DocumentoVenta_BE.MovimientoBE
        Dim movimientos As New List(Of DocumentoVenta_BE.MovimientoBE)

        For Each dr As DataRow In Tabla_FPV.Rows
            If dr("importe_total") <> 0.0 Then
                movimiento = New DocumentoVenta_BE.MovimientoBE

                i = i + 1
                movimiento.Secuencia_Movimiento = i
                movimiento.Fecha = BE.Fecha
                movimiento.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
                movimiento.Codigo_Forma_PagoVenta = dr("codigo_forma_pagoventa")
                movimiento.Codigo_Moneda = dr("codigo_moneda")
                movimiento.Codigo_AP = dr("Codigo_AP").ToString()

                ' The row amount is converted with the configured rate, e.g. importe 100 in
                ' currency "01" at rate 3.50 gives importe_mn 100 and importe_me about 28.57; in
                ' the other currency 100 gives importe_mn 350 and importe_me 100.
                If movimiento.Codigo_Moneda = "01" Then
                    movimiento.importe_mn = dr("importe")
                    movimiento.importe_me = dr("importe") / ConfigurationManager.AppSettings("tipo_cambio")
                Else
                    movimiento.importe_mn = dr("importe") * ConfigurationManager.AppSettings("tipo_cambio")
                    movimiento.importe_me = dr("importe")
                End If

                ' The total is taken in the document's currency, not the payment's, so a foreign
                ' payment on a "01" document is stored at its converted value.
                If BE.Codigo_Moneda = "01" Then
                    movimiento.Importe_Total = movimiento.importe_mn
                Else
                    movimiento.Importe_Total = movimiento.importe_me
                End If

                movimiento.NC_Documento = dr("nc_documento")
                movimiento.Cuenta_banco = ConfigurationManager.AppSettings("cuenta_banco")
                movimiento.Codigo_banco = ConfigurationManager.AppSettings("codigo_banco")

                ' A missing credit note date becomes Nothing instead of failing the Date
                ' assignment; gift_fecha below is handled the same way.
                If dr("nc_fecha") Is DBNull.Value Then
                    movimiento.NC_Fecha = Nothing
                Else
                    movimiento.NC_Fecha = dr("nc_fecha")
                End If

                movimiento.NC_Saldo = dr("nc_diferencia")
                movimiento.NC_Origen = dr("nc_origen")
                movimiento.Codigo_Movimiento_Caja_Ref = dr("codigo_movimiento_caja_ref")
                movimiento.Codigo_Transaccion_Ref = dr("codigo_transaccion_ref")
                movimiento.Flag_NC_Otro_Pos = dr("flag_nc_otro_pos")

                movimiento.Gift_Card = dr("gift_card")
                movimiento.Gift_Saldo = dr("gift_diferencia")
                If dr("gift_fecha") Is DBNull.Value Then
                    movimiento.Gift_Fecha = Nothing
                Else
                    movimiento.Gift_Fecha = dr("gift_fecha")
                End If

                movimiento.Tarjeta_Cuotas = dr("tarjeta_cuotas")
                ' A payment row with no voucher gets idvale 0.
                movimiento.idvale = IIf(IsDBNull(dr("idvale")), 0, dr("idvale"))

                movimientos.Add(movimiento)

            End If
        Next
        BE.Movimientos = movimientos
    End Sub


    ''' <summary>
    ''' Fills the stock-exit header and one detail per grid row that moves stock; the document type
    ''' depends on the remission guide checkbox.
    ''' </summary>
    Public Sub Grabar_Kardex()
        BE_Kardex.IdAlmacen = ConfigurationManager.AppSettings("idalmacen")
        If chkGuiaRemision.EditValue = True Then
            BE_Kardex.Codigo_Documento = ConfigurationManager.AppSettings("doc_guia_remision")

            ' With the guide checked, the serie is the first default serie for document "005" at
            ' the configured branch.
            TBSeries = Documento_Serie_BL.Lista_CB("005", "a.flag_predeterminado='S' and a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            If TBSeries.Rows.Count > 0 Then
                BE_Kardex.Numero_Serie = TBSeries.Rows(0).Item("numero_serie")
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No se encontro una serie de GS predeterminada, no puede continuar.", "", My.Resources.problema)
                ' With no default serie the method stops here, so the remaining header fields and
                ' Detalles of BE_Kardex keep their previous values; nothing is returned to signal
                ' this.
                Exit Sub
            End If

            BE_Kardex.Codigo_Documento = "005"

        Else
            BE_Kardex.Codigo_Documento = ConfigurationManager.AppSettings("doc_part_sal_pos")
        End If

        BE_Kardex.Fecha = BE.Fecha
        BE_Kardex.IdPersona = Aux_Codigo
        BE_Kardex.Tipo_Persona = "01"
        BE_Kardex.Nombre = Aux_Desc
        BE_Kardex.Direccion_entrega = Aux_Direccion
        BE_Kardex.Glosa = "SALIDA POR VENTA "
        BE_Kardex.Tipo_Cambio_Almacen = ConfigurationManager.AppSettings("tipo_cambio")

        BE_Kardex.Codigo_Moneda = "01"
        BE_Kardex.IdAuditoria = 0
        BE_Kardex.IdMovimiento = ConfigurationManager.AppSettings("mov_sal_venta_pos")
        BE_Kardex.Codigo_Moneda = "01"

        Dim i As Integer = 0
        Dim detalles As New List(Of Kardex_BE.DetalleBE)
        Dim detalle As Kardex_BE.DetalleBE
        ' Rows flagged "S" in flag_no_kardex are left out, and Secuencia counts only the rows
        ' kept.
        For Each dr As DataRow In Tabla.Rows
            If dr("flag_no_kardex") <> "S" Then
                detalle = New Kardex_BE.DetalleBE

                i = i + 1
                detalle.Secuencia = i
                detalle.Fecha = BE_Kardex.Fecha
                detalle.Codigo_UniMed = dr("codigo_unimed")
                detalle.Cantidad = dr("cantidad")
                detalle.Precio_Unitario = dr("precio_unitario")
                detalle.Codigo_Producto = dr("codigo_producto")
                detalle.Costo_Movimiento = dr("costo_movimiento")
                detalle.Costo_MovimientoD = dr("costo_movimientod")

                detalle.flag_consignacion = IIf(IsDBNull(dr("flag_consignacion")), "", dr("flag_consignacion"))

                detalles.Add(detalle)

            End If
        Next
        BE_Kardex.Detalles = detalles
    End Sub


    ''' <summary>
    ''' Cash income is the cash received minus the change given, e.g. P_Efectivo 100.00 and SCambio
    ''' 20.50 give 79.50.
    ''' </summary>
    Public Sub Grabar_Movimiento_Caja_Venta()
        BE_Mov_CajaVenta.Grabar = True
        BE_Mov_CajaVenta.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CajaVenta.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BE_Mov_CajaVenta.Fecha = BE.Fecha
        BE_Mov_CajaVenta.Glosa = "INGRESO DE DINERO POR VENTA"

        BE_Mov_CajaVenta.Codigo_Moneda = "01"
        BE_Mov_CajaVenta.Codigo_Tipo_MovimientoCaja = "001"
        BE_Mov_CajaVenta.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")


        BE_Mov_CajaVenta.Indicador = "1"

        BE_Mov_CajaVenta.Importe = P_Efectivo - SCambio
    End Sub

    ''' <summary>
    ''' Records the same net cash amount as an income ("I") on the configured bank account, marked
    ''' automatic and with conciliation, accounting and initial flags all "N".
    ''' </summary>
    Public Sub grabarMovimientoCuentaBanco()
        BE_Mov_CuentaBanco.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CuentaBanco.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BE_Mov_CuentaBanco.Fecha = BE.Fecha
        BE_Mov_CuentaBanco.Descripcion = "INGRESO DE DINERO POR VENTA"
        BE_Mov_CuentaBanco.Codigo_Concepto_Movimiento = 0
        BE_Mov_CuentaBanco.Codigo_Moneda = "01"
        BE_Mov_CuentaBanco.Codigo_Documento = ""
        BE_Mov_CuentaBanco.Flag_Conciliado = "N"
        BE_Mov_CuentaBanco.Flag_Contabilizado = "N"
        BE_Mov_CuentaBanco.Flag_Inicial = "N"
        BE_Mov_CuentaBanco.Automatico = "S"
        BE_Mov_CuentaBanco.Responsable = ""
        BE_Mov_CuentaBanco.IdVoucher = 0
        BE_Mov_CuentaBanco.IdProyecto = 0

        BE_Mov_CuentaBanco.Ingreso_Egreso = "I"
        BE_Mov_CuentaBanco.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
        BE_Mov_CuentaBanco.Importe = P_Efectivo - SCambio
    End Sub
End Class
