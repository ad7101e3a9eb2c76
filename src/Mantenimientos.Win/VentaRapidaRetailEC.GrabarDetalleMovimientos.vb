' Fills the sale's entity objects from the form's in-memory tables, its form-level fields and
' application settings, ready to be saved. Grabar_Detalle turns the product rows of Tabla into
' BE.Detalles, and Grabar_Movimiento turns the payment rows of Tabla_FPV into BE.Movimientos.
' Grabar_Kardex builds the stock-exit document from the same product rows, and the two cash
' methods record the cash kept after change. The voucher and gift-card methods build their own
' entities. Apart from a gift-card lookup and a document-series lookup, the methods only assign
' values, and several read BE's date, series and number, so BE must already be filled.
Imports System.Configuration
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Builds a voucher entity only when nroVales is above zero; otherwise BEVale is not touched
    ''' and keeps whatever object it held before.
    ''' </summary>
    Public Sub Grabar_Vale()
        If nroVales > 0 Then
            BEVale = New ValesConsumo_BE
            With BEVale
                .cantidad_vales = nroVales
                .codigo_estado = "01"
                .acreedor = Aux_Desc
                .idpersona = Aux_Codigo
                .idmotivo = idmotivo_vale
                .codigo_moneda = "01"
                .importe = importe_vale
                .fecha_emision = fecha_emision
                .fecha_caducidad = fecha_caducidad
                .flag_automatico = "S"
            End With
        End If
    End Sub
    ''' <summary>
    ''' Always replaces BEValePC with a new single-voucher entity. Motive and dates come from the
    ''' parameters, amount and percentage from form fields, and idtransaccion links it to the
    ''' current ID.
    ''' </summary>
    Public Sub Grabar_Vale_PC(ByVal idmotivo_vale_pc As Integer, ByVal fecha_emision_pc As Date, ByVal fecha_caducidad_pc As Date, ByVal id_pc As Integer)
        BEValePC = New ValesConsumo_BE
        With BEValePC
            .cantidad_vales = 1
            .codigo_estado = "01"
            .acreedor = Aux_Desc
            .idpersona = Aux_Codigo
            .idmotivo = idmotivo_vale_pc
            .codigo_moneda = "01"
            .importe = importe_vale_pc
            .fecha_emision = fecha_emision_pc
            .fecha_caducidad = fecha_caducidad_pc
            .idtransaccion = ID
            .flag_automatico = "S"
            .idpromocion_cruzada = id_pc
            .porc_vale = porc_vale_pc
        End With
    End Sub
    ''' <summary>
    ''' Builds one gift-card detail per payment row whose payment code equals the configured
    ''' gift-card code. With no such row BEGiftCard ends as Nothing, so callers can test it instead
    ''' of finding an empty list.
    ''' </summary>
    Public Sub Grabar_GiftCard()
        BEGiftCard = New Gift_Card_Sede_Central_BE
        Dim row As DataRow()
        row = Tabla_FPV.Select("codigo_forma_pagoventa='" & ConfigurationManager.AppSettings("codigo_gift_card_pos") & "'")
        'Cargamos Cabeceras
        Dim BEDGift As New Gift_Card_Sede_Central_BE.DetalleBE
        Dim BEGiftL As New List(Of Gift_Card_Sede_Central_BE.DetalleBE)
        If row.Length > 0 Then
            For Each dr_fpv As DataRow In row
                BEDGift = New Gift_Card_Sede_Central_BE.DetalleBE
                With BEDGift
                    .Fecha = Now
                    .Codigo_Gift = dr_fpv("gift_card")
                    .idsucursal = ConfigurationManager.AppSettings("idsucursal")
                    ' Pads series and number into the document reference, e.g. series 1 and number
                    ' 42 give "001-000042".
                    .DocRefer = Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "000000")
                    ' Looks up each card through Gift_Pos_BL on every row to get the holder's
                    ' name.
                    .Beneficiario = Gift_Pos_BL.Obtener(dr_fpv("gift_card")).Nombre
                    .Codigo_Moneda = dr_fpv("codigo_moneda")
                    .Importe = dr_fpv("importe_total")
                    .Factor = -1
                    .Codigo_Estado = "12"
                End With
                BEGiftL.Add(BEDGift)
                ' Assigned on every pass, but it is the same list object, so after the loop
                ' Detalles holds every card row.
                BEGiftCard.Detalles = BEGiftL
            Next


        Else
            BEGiftCard = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Builds the document lines in one of two ways. A separation deposit (flag set and pickup date
    ''' not the default Date) gives a single line for the configured deposit product priced at the
    ''' whole document total. Any other sale gives one line per Tabla row, numbered from 1.
    ''' </summary>
    Public Sub Grabar_Detalle()
        Dim Item As Integer = 0
        Dim BED As DocumentoVenta_BE.DetalleBE
        Dim BEDL As New List(Of DocumentoVenta_BE.DetalleBE)

        If Flag_Dinero_Sep And Not Fecha_Recojo_Sep = Nothing Then
            BED = New DocumentoVenta_BE.DetalleBE()
            Item += 1
            BED.Secuencia = Item
            BED.Codigo_Producto = ConfigurationManager.AppSettings("codigo_adelanto_separacion_pos")
            BED.Cantidad = 1
            BED.Porcentaje_Descuento = 0
            BED.Precio_Unitario = BE.Importe_Total
            BED.Importe_Impuesto = BE.Importe_Impuesto
            ' Derives the untaxed part from the document totals, e.g. total 118.00 and tax 18.00
            ' give 100.00, rounded half away from zero.
            BED.Importe_SubTotal = Math.Round(BE.Importe_Total - BE.Importe_Impuesto, 2, MidpointRounding.AwayFromZero)
            BED.Importe_Total = Math.Round(BE.Importe_Total, 2, MidpointRounding.AwayFromZero)
            BED.Cantidad_Regalo = 0
            BED.Precio_Unitario_Real = 0
            BED.Porc_Descuento_Real = 0
            BED.Glosa_Descuento = ""
            BED.Codigo_Vendedor = BE.Codigo_Vendedor_Caja
            BEDL.Add(BED)

        Else
            For Each dr As DataRow In Tabla.Rows
                BED = New DocumentoVenta_BE.DetalleBE()
                Item += 1
                BED.Secuencia = Item
                BED.Codigo_Producto = dr.Item("codigo_producto")
                BED.Cantidad = dr.Item("cantidad")
                BED.Porcentaje_Descuento = dr.Item("porc_descuento")
                BED.Porcentaje_Descuento1 = dr.Item("porc_descuento1")
                BED.Porcentaje_Descuento2 = dr.Item("porc_descuento2")
                ' descuento2 is treated as a running total that includes descuento1. With d1=5 and
                ' d2=8 the sum is 5 + (8−5) = 8. With d2=0 it is just d1. This equals
                ' ImporteDscto1 + ImporteDscto2 set below.
                BED.ImporteDscto = dr.Item("descuento1") + IIf(dr.Item("descuento2") > 0, dr.Item("descuento2") - dr.Item("descuento1"), dr.Item("descuento2"))
                ' Nullable columns default to 0 or "" here; the other columns are read as they
                ' are.
                BED.IdMotor = IIf(IsDBNull(dr.Item("idmotor")), 0, dr.Item("idmotor"))
                BED.IdMotor2 = IIf(IsDBNull(dr.Item("idmotor2")), 0, dr.Item("idmotor2"))
                BED.Precio_Unitario = dr.Item("precio_unitario")
                ' Subtracts the row's tax from its importe_subtotal column, e.g. 59.00 − 9.00 =
                ' 50.00.
                BED.Importe_SubTotal = Math.Round(dr.Item("importe_subtotal") - dr.Item("importe_impuesto"), 2, MidpointRounding.AwayFromZero)
                BED.Importe_Impuesto = Math.Round(dr.Item("importe_impuesto"), 2, MidpointRounding.AwayFromZero)
                BED.Importe_Total = Math.Round(dr.Item("importe_total"), 2, MidpointRounding.AwayFromZero)
                BED.Producto = dr.Item("producto")
                BED.Cantidad_Regalo = dr.Item("cantidad_regalo")
                BED.Precio_Unitario_Real = dr.Item("precio_unitario_real")
                BED.Porc_Descuento_Real = dr.Item("porc_descuento_real")
                BED.Codigo_Vendedor = BE.Codigo_vendedor
                BED.flag_inafecto = dr.Item("flag_inafecto")
                BED.flag_donacion = dr.Item("flag_donacion")
                BED.flag_dscto_preferencial = IIf(IsDBNull(dr.Item("flag_dscto_preferencial")), "", dr.Item("flag_dscto_preferencial"))
                BED.idliquidacion = IIf(IsDBNull(dr.Item("idliquidacion")), 0, dr.Item("idliquidacion"))
                BED.Glosa_Descuento = IIf(IsDBNull(dr.Item("glosa_descuento")), "", dr.Item("glosa_descuento"))
                BED.codigo_unimed_sunat = dr.Item("codigo_unimed_sunat")
                BED.flag_consignacion = IIf(IsDBNull(dr.Item("flag_consignacion")), "", dr.Item("flag_consignacion"))
                BED.ImporteDscto1 = dr.Item("descuento1")
                BED.ImporteDscto2 = IIf(dr.Item("descuento2") > 0, dr.Item("descuento2") - dr.Item("descuento1"), dr.Item("descuento2"))
                ' The ICBPER amount is the full line total when flag_icbper is "S", and 0
                ' otherwise.
                BED.IMPORTE_ICBPER = IIf(dr.Item("flag_icbper") = "S", BED.Importe_Total, 0)
                BED.codigoGS1 = IIf(IsDBNull(dr.Item("codigoGS1")), "", dr.Item("codigoGS1"))
                BEDL.Add(BED)
            Next
        End If
        ' Replaces any earlier detail list on BE, so calling this again rebuilds the lines rather
        ' than appending.
        BE.Detalles = BEDL
    End Sub
    Public Sub Grabar_Movimiento()

        Dim Item As Integer = 0
        Dim BEM As DocumentoVenta_BE.MovimientoBE
        Dim BEML As New List(Of DocumentoVenta_BE.MovimientoBE)

        ' Payment rows whose importe_total is 0 are skipped, and the sequence counts only kept
        ' rows. With rows of 50, 0 and 30, the two movements get sequences 1 and 2.
        For Each dt As DataRow In Tabla_FPV.Rows
            If dt.Item("importe_total") <> 0.0 Then
                BEM = New DocumentoVenta_BE.MovimientoBE()
                Item += 1
                BEM.Secuencia_Movimiento = Item
                BEM.Fecha = BE.Fecha
                ' The exchange rate is a settings string converted where it is used, here and in
                ' each calculation below.
                BEM.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
                BEM.Codigo_Forma_PagoVenta = dt.Item("codigo_forma_pagoventa")
                BEM.Codigo_Moneda = dt.Item("codigo_moneda")
                BEM.Codigo_AP = dt.Item("Codigo_AP").ToString
                ' Code "01" is treated as the mn currency. With rate 3.50, 100 in "01" gives mn
                ' 100 and me about 28.57. 20 in another currency gives mn 70 and me 20.
                If BEM.Codigo_Moneda = "01" Then
                    BEM.importe_mn = CDec(dt.Item("importe"))
                    BEM.importe_me = CDec(dt.Item("importe") / ConfigurationManager.AppSettings("tipo_cambio"))
                Else
                    BEM.importe_mn = CDec(dt.Item("importe") * ConfigurationManager.AppSettings("tipo_cambio"))
                    BEM.importe_me = CDec(dt.Item("importe"))
                End If
                ' The movement total follows the document's currency, not the payment's: mn for a
                ' "01" document, otherwise me.
                If BE.Codigo_Moneda = "01" Then
                    BEM.Importe_Total = BEM.importe_mn
                Else
                    BEM.Importe_Total = BEM.importe_me
                End If
                BEM.NC_Documento = dt.Item("nc_documento")
                BEM.Cuenta_banco = ConfigurationManager.AppSettings("cuenta_banco")
                BEM.Codigo_banco = ConfigurationManager.AppSettings("codigo_banco")
                ' A missing credit-note date becomes Nothing, the default Date value.
                If dt.Item("nc_fecha") Is DBNull.Value Then
                    BEM.NC_Fecha = Nothing
                Else
                    BEM.NC_Fecha = CDate(dt.Item("nc_fecha"))
                End If
                BEM.NC_Saldo = dt.Item("nc_diferencia")
                BEM.NC_Origen = dt.Item("nc_origen")
                BEM.Codigo_Movimiento_Caja_Ref = dt.Item("codigo_movimiento_caja_ref")
                BEM.Codigo_Transaccion_Ref = dt.Item("codigo_transaccion_ref")
                BEM.Flag_NC_Otro_Pos = dt.Item("flag_nc_otro_pos")
                'Gift Card
                BEM.Gift_Card = dt.Item("gift_card")
                BEM.Gift_Saldo = dt.Item("gift_diferencia")
                If dt.Item("gift_fecha") Is DBNull.Value Then
                    BEM.Gift_Fecha = Nothing
                Else
                    BEM.Gift_Fecha = CDate(dt.Item("gift_fecha"))
                End If
                BEM.Tarjeta_Cuotas = dt.Item("tarjeta_cuotas")
                ' A null voucher id is stored as 0.
                BEM.idvale = IIf(IsDBNull(dt.Item("idvale")), 0, dt.Item("idvale"))
                BEML.Add(BEM)
            End If
        Next
        BE.Movimientos = BEML

    End Sub
    ''' <summary>
    ''' Sets up the stock-exit header and one line per product. When the guide checkbox is ticked it
    ''' needs the branch's default series for document "005"; if none exists it alerts and exits,
    ''' leaving Detalles as they were.
    ''' </summary>
    Public Sub Grabar_Kardex()
        BE_Kardex.IdAlmacen = ConfigurationManager.AppSettings("idalmacen")
        If chkGuiaRemision.EditValue = True Then
            BE_Kardex.Codigo_Documento = ConfigurationManager.AppSettings("doc_guia_remision")
            TBSeries = Documento_Serie_BL.Lista_CB("005", "a.flag_predeterminado='S' and a.idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'", 0)
            If TBSeries.Rows.Count > 0 Then
                BE_Kardex.Numero_Serie = TBSeries.Rows(0)("numero_serie")
            Else
                AlertControl1.Show(Me, "Proceso denegado", "No se encontro una serie de GS predeterminada, no puede continuar.", "", My.Resources.problema)
                Exit Sub
            End If
            ' Overwrites the configured guide document code set above with "005", the code used
            ' for the series lookup.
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
        Dim Item As Integer
        Item = 0
        Dim no_kardex As Integer = 0

        Dim BED As Kardex_BE.DetalleBE
        Dim BEDL As New List(Of Kardex_BE.DetalleBE)

        For Each dr As DataRow In Tabla.Rows
            ' Rows flagged "S" get no stock line, and the sequence counts only included rows.
            If dr.Item("flag_no_kardex") <> "S" Then
                BED = New Kardex_BE.DetalleBE
                Item += 1
                BED.Secuencia = Item
                BED.Fecha = BE_Kardex.Fecha
                BED.Codigo_UniMed = dr.Item("codigo_unimed")
                BED.Cantidad = dr.Item("cantidad")
                BED.Precio_Unitario = dr.Item("precio_unitario")
                BED.Codigo_Producto = dr.Item("codigo_producto")
                BED.Costo_Movimiento = dr.Item("costo_movimiento")
                BED.Costo_MovimientoD = dr.Item("costo_movimientod")
                BED.flag_consignacion = IIf(IsDBNull(dr.Item("flag_consignacion")), "", dr.Item("flag_consignacion"))
                BEDL.Add(BED)
            End If
            ' Counts every row whose flag is not "N". For flags S, N and S this gives one line and
            ' a count of 2, so the description becomes " ITEMS NO KARDEX : 2 ".
            If dr.Item("flag_no_kardex") <> "N" Then
                no_kardex = no_kardex + 1
            End If
        Next
        If no_kardex > 0 Then
            BE_Kardex.flagNoKardexDesc = " ITEMS NO KARDEX : " + no_kardex.ToString + " "
        End If
        BE_Kardex.Detalles = BEDL
    End Sub
    ''' <summary>
    ''' Records cash received as net of change. Paying 100 in cash with 15.50 change gives an amount
    ''' of 84.50, in currency "01" with movement type "001".
    ''' </summary>
    Public Sub Grabar_Movimiento_Caja_Venta()
        BE_Mov_CajaVenta.Grabar = True
        BE_Mov_CajaVenta.Codigo_Banco = ConfigurationManager.AppSettings("codigo_banco")
        BE_Mov_CajaVenta.Cuenta_Banco = ConfigurationManager.AppSettings("cuenta_banco")
        BE_Mov_CajaVenta.Fecha = BE.Fecha
        BE_Mov_CajaVenta.Glosa = "INGRESO DE DINERO POR VENTA"
        BE_Mov_CajaVenta.Codigo_Moneda = "01"
        BE_Mov_CajaVenta.Codigo_Tipo_MovimientoCaja = "001" 'Ingreso
        BE_Mov_CajaVenta.Tipo_Cambio = ConfigurationManager.AppSettings("tipo_cambio")
        BE_Mov_CajaVenta.Indicador = "1"
        BE_Mov_CajaVenta.Importe = P_Efectivo - SCambio
    End Sub
    ''' <summary>
    ''' Mirrors the cash movement into the bank account movement, with the same configured bank and
    ''' account, the same net amount P_Efectivo − SCambio and direction "I".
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
