' Registers, edits and reads point-of-sale documents. NuevoComercial first numbers the document
' through Numerar, then writes the header, its lines and discounts (GrabarLineas) and its payment
' forms and instalments (GrabarMovimientos) inside one Datos.Lote, together with the vouchers,
' gift cards, points, survey, cash and ticket that hang on the new idtransaccion, and confirms.
' The stock exit is written only after that confirm, outside the Lote. Readers put a WHERE after
' the Cabecera, Lineas and Movimientos queries, and Llenar and Completar turn the rows into
' entities. Sales on hold live in documento_venta_temporal and are grouped by hold time and
' reference.
Imports System.Collections.Generic

''' <summary>Sales documents of the point of sale: header (cabecera_documento), lines (detalle_documento), discounts
''' (detalle_documento_descuento), payment forms (movimiento_caja_venta) and their instalments (movimiento_caja_venta_cuotas).
''' codigo_movimiento_caja, the number the screens handle, is the document's idtransaccion.</summary>
Public Class DocumentoVenta_BL

    ''' <summary>The header as the sale screens read it, with the seller's name and the date of the document referred to (a credit note's sale;
    ''' the document's own when it refers to none), which the edit screens take as a date.</summary>
    Friend Const Cabecera As String = "SELECT * FROM (SELECT c.idtransaccion, c.codigo_movimiento_caja, c.idempresa, c.idsucursal, c.idalmacen, c.codigo_documento, d.documento AS nombre_documento, " &
        "c.numero_serie, c.numero_documento, c.documento, c.fecha_documento, c.fecha_documento AS fecha, c.fecha_creacion, c.fecha_cancelacion, c.tipo_auxiliar, c.idpersona, c.idpersona AS codigo_auxiliar, " &
        "c.nombre, c.nombre AS descripcion_auxiliar, c.identidad, c.identidad AS identidad_auxiliar, c.tipo_identidad_sunat, c.direccion_entrega, c.codigo_moneda, c.tipo_cambio, " &
        "c.porcentaje_impuesto, c.porcentaje_impuesto AS porc_impuesto, c.importe_subtotal, c.importe_impuesto, c.importe_descuento, c.importe_total, c.importe_acuenta, c.importe_afecto, " &
        "c.importe_inafecto, c.importe_icbper, c.igv_adelantado, c.porcentaje_descuento, c.codigo_estado, c.codigo_banco, c.cuenta_banco, c.idvendedor, c.idvendedor AS codigo_vendedor, " &
        "c.codigo_cajero_venta, c.motivo_anulacion, c.codigo_documento_ref, c.documento_ref, c.idtransaccion_referencia, c.codigo_movimiento_caja_ref, c.flag_docmanual, " &
        "c.flag_pos, c.flag_notacredito, c.tipo_notacredito, c.flag_venta_personal, c.flag_venta_credito, c.flag_enviado, c.flag_dscto_precio, c.codigo_movimiento_sep, c.idcanal, " &
        "c.idpromocion, c.puntos_ganados, c.tipo_venta AS tipoventa, c.referencia, c.idmotivo_manual, c.motivo_sunat, c.tipo_cambio_venta, c.usuario_creacion, c.idauditoria, " &
        "c.idsucursal AS sucursal_origen, (SELECT s.flag_matricial FROM m_sucursales s WHERE s.idsucursal = c.idsucursal) AS flag_matricial, c.porcentaje_descuento AS porc_descuento, " &
        "COALESCE((SELECT v.vendedor FROM vendedor v WHERE v.codigo_vendedor = c.idvendedor), '') AS nombre_vendedor, " &
        "COALESCE((SELECT r.fecha_documento FROM cabecera_documento r WHERE r.idtransaccion = COALESCE(NULLIF(c.codigo_movimiento_caja_ref, 0), c.idtransaccion_referencia)), c.fecha_documento) AS documento_ref_fecha, " &
        "CASE WHEN c.flag_notacredito = 'S' THEN ABS(c.importe_total) - COALESCE((SELECT SUM(m.importe_total) FROM movimiento_caja_venta m JOIN cabecera_documento v ON v.idtransaccion = m.idtransaccion " &
        "WHERE m.codigo_forma_pagoventa = '004' AND m.codigo_movimiento_caja_ref = c.idtransaccion AND v.codigo_estado <> '05'), 0) ELSE c.importe_total - COALESCE(c.importe_acuenta, 0) END AS saldo " &
        "FROM cabecera_documento c LEFT JOIN documento d ON d.codigo_documento = c.codigo_documento) c"

    ''' <summary>The item the line's product has of a characteristic (its identificador follows, quoted, and closes the subquery).</summary>
    Private Const Item As String = "(SELECT MIN(pc.iditem) FROM producto_caracteristica pc JOIN caracteristica c ON c.idcaracteristica = pc.idcaracteristica WHERE pc.codigo_producto = d.codigo_producto AND c.identificador = "
    ''' <summary>
    ''' Each line's stored columns come with many constant columns (zeros, empty strings, NULL) so
    ''' the sale grid gets its promotion and stock columns already typed. codisunat is chosen in
    ''' order: flag_icbper 'S' gives '7152', else flag_inafecto 'S' gives '9998', else '1000'.
    ''' costo_unitariod is the first matching non-annulled kardex detail's costo_movimientod divided
    ''' by its quantity, to 6 decimals (30 over 3 gives 10). It is 0 when there is no such detail or
    ''' its quantity is 0. TipoCompraIdItem falls back to 0, while TemporadaIdItem stays NULL when
    ''' the product has no such item.
    ''' </summary>
    Friend Const Lineas As String = "SELECT d.idtransaccion, d.secuencia, d.codigo_producto, COALESCE(p.producto, d.producto) AS producto, COALESCE(p.producto, d.producto) AS descripcion, p.codigo_unimed, p.codigo_marca, " &
        "p.codigo_categoria AS idcategoria, p.codigo_linea AS idlinea, d.cantidad, d.cantidad_devuelta, d.cantidad_regalo, d.precio_unitario, d.precio_unitario_real, " &
        "d.porcentaje_descuento AS porc_descuento, d.porc_descuento_real, d.porcentaje_descuento1 AS porc_descuento1, d.porcentaje_descuento2 AS porc_descuento2, " &
        "d.importe_descuento1 AS descuento1, d.importe_descuento2 AS descuento2, d.importe_descuento, d.idmotor, d.idmotor2, d.importe_subtotal, d.importe_impuesto, " &
        "d.importe_total, COALESCE(d.importe_icbper, 0) AS importe_icbper, d.precio_unitario AS importe_unitario, 0 AS flag_solo_igv, CAST('' AS varchar(4)) AS codigo_impuesto, CAST('' AS varchar(4)) AS codigo_tipo_impuesto, CAST(0 AS numeric(18,2)) AS base_imponible_total, d.costo_unitario, d.costo_unitario AS costo_movimiento, d.codigo_vendedor, d.glosa_descuento, COALESCE(d.flag_inafecto, 'N') AS flag_inafecto, COALESCE(d.flag_icbper, 'N') AS flag_icbper, " &
        "CASE WHEN d.flag_icbper = 'S' THEN '7152' WHEN d.flag_inafecto = 'S' THEN '9998' ELSE '1000' END AS codisunat, CASE WHEN d.flag_inafecto = 'S' THEN '3' ELSE '1' END AS tipo_impuesto, " &
        "d.flag_consignacion, d.flag_dscto_preferencial, d.idliquidacion, COALESCE(d.codigo_unimed_sunat, 'NIU') AS codigo_unimed_sunat, d.codigogs1 AS codigoGS1, " &
        "p.codigo_padre, COALESCE(p.codigo_amarre, '') AS codigo_amarre, p.flag_no_kardex, p.flag_donacion, " & Item & "'TEMPORADAS') AS TemporadaIdItem, COALESCE(" & Item & "'TIPO COMPRA'), 0) AS TipoCompraIdItem, d.precio_unitario_real AS Precio, " &
        "CAST(0 AS numeric(18,4)) AS Oferta, d.porcentaje_descuento AS Dscto, d.porcentaje_descuento, d.porcentaje_descuento AS porc_descuento_back, CAST('N' AS varchar(1)) AS flag_dscto, " &
        "d.costo_unitario AS costo_movimientod, COALESCE((SELECT ROUND(x.costo_movimientod / NULLIF(x.cantidad, 0), 6) FROM kardex k JOIN detalle_kardex x ON x.idkardex = k.idkardex " &
        "WHERE k.idtransaccion = d.idtransaccion AND k.codigo_estado <> '05' AND x.codigo_producto = d.codigo_producto LIMIT 1), 0) AS costo_unitariod, CASE WHEN d.flag_inafecto = 'S' THEN '0' ELSE '1' END AS flag_igv, CAST(0 AS numeric(18,4)) AS stock, CAST(0 AS numeric(18,4)) AS stock_fecha, " &
        "CAST('NO' AS varchar(2)) AS ""En Oferta"", CAST(0 AS numeric(18,2)) AS ImporteDscto, CAST('' AS varchar(250)) AS glosa_descuento1, CAST('' AS varchar(250)) AS glosa_descuento2, " &
        "0 AS P_2X1, 0 AS P_3X1, 0 AS P_4X1, 0 AS P_3X2, 0 AS P_4X2, 0 AS P_4X3, CAST(0 AS numeric(18,2)) AS total_afecto, CAST(0 AS numeric(18,2)) AS total_inafecto, CAST(NULL AS varchar(1)) AS PrecioEditado, " &
        "CAST('' AS varchar(2)) AS PRO_2x1, CAST('' AS varchar(2)) AS PRO_3x1, CAST('' AS varchar(2)) AS PRO_3x2, CAST('' AS varchar(2)) AS PRO_4x1, " &
        "CAST('' AS varchar(2)) AS PRO_4x2, CAST('' AS varchar(2)) AS PRO_4x3, CAST('' AS varchar(2)) AS ORD2, CAST('' AS varchar(2)) AS ORD3, " &
        "CAST('' AS varchar(2)) AS ORD4, CAST('' AS varchar(2)) AS PRO2, CAST('' AS varchar(2)) AS PRO3, CAST('' AS varchar(2)) AS PRO4, " &
        "CAST('' AS varchar(2)) AS PRO2DO, CAST('' AS varchar(2)) AS PRO2DO_1, CAST('' AS varchar(2)) AS PRO2DO_2, CAST(0 AS numeric(18,4)) AS P_2, " &
        "CAST(0 AS numeric(18,4)) AS P_3, CAST(0 AS numeric(18,4)) AS P_4, CAST(0 AS numeric(18,4)) AS P2DO, 0 AS idmotor_2x1, " &
        "CAST(0 AS numeric(18,4)) AS proc_descuento_2x1, CAST(0 AS numeric(18,4)) AS descuento_2x1, CAST('' AS varchar(250)) AS glosa_descuento_2x1, " &
        "0 AS idmotor_3x1, CAST(0 AS numeric(18,4)) AS proc_descuento_3x1, CAST(0 AS numeric(18,4)) AS descuento_3x1, " &
        "CAST('' AS varchar(250)) AS glosa_descuento_3x1, 0 AS idmotor_4x1, CAST(0 AS numeric(18,4)) AS proc_descuento_4x1, " &
        "CAST(0 AS numeric(18,4)) AS descuento_4x1, CAST('' AS varchar(250)) AS glosa_descuento_4x1, 0 AS idmotor_3x2, " &
        "CAST(0 AS numeric(18,4)) AS proc_descuento_3x2, CAST(0 AS numeric(18,4)) AS descuento_3x2, CAST('' AS varchar(250)) AS glosa_descuento_3x2, " &
        "0 AS idmotor_4x2, CAST(0 AS numeric(18,4)) AS proc_descuento_4x2, CAST(0 AS numeric(18,4)) AS descuento_4x2, " &
        "CAST('' AS varchar(250)) AS glosa_descuento_4x2, 0 AS idmotor_4x3, CAST(0 AS numeric(18,4)) AS proc_descuento_4x3, " &
        "CAST(0 AS numeric(18,4)) AS descuento_4x3, CAST('' AS varchar(250)) AS glosa_descuento_4x3, 0 AS idmotor_2, " &
        "CAST(0 AS numeric(18,4)) AS proc_descuento_2, CAST(0 AS numeric(18,4)) AS descuento_2, CAST('' AS varchar(250)) AS glosa_descuento_2, 0 AS idmotor_3, " &
        "CAST(0 AS numeric(18,4)) AS proc_descuento_3, CAST(0 AS numeric(18,4)) AS descuento_3, CAST('' AS varchar(250)) AS glosa_descuento_3, 0 AS idmotor_4, " &
        "CAST(0 AS numeric(18,4)) AS proc_descuento_4, CAST(0 AS numeric(18,4)) AS descuento_4, CAST('' AS varchar(250)) AS glosa_descuento_4, 0 AS idmotor_2DO, " &
        "CAST(0 AS numeric(18,4)) AS proc_descuento_2DO, CAST(0 AS numeric(18,4)) AS proc_descuento_2DO_Motor, CAST(0 AS numeric(18,4)) AS descuento_2DO, " &
        "CAST('' AS varchar(250)) AS glosa_descuento_2DO, CAST('' AS varchar(2)) AS PRO_GRUPO, CAST(0 AS numeric(18,4)) AS P_GRUPO, 0 AS idmotor_GRUPO, " &
        "CAST(0 AS numeric(18,4)) AS proc_descuento_GRUPO, CAST(0 AS numeric(18,4)) AS descuento_GRUPO, CAST('' AS varchar(250)) AS glosa_descuento_GRUPO " &
        "FROM detalle_documento d LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto"

    ''' <summary>
    ''' importe_total appears under several aliases (importe, nc_importe_total, gift_importe_total),
    ''' and each saldo appears again as its diferencia, so each screen finds the column name it
    ''' binds. The LEFT JOIN keeps a payment whose form is not in forma_pago_venta, with that form's
    ''' columns NULL.
    ''' </summary>
    Friend Const Movimientos As String = "SELECT m.idtransaccion, m.idtransaccion AS codigo_movimiento_caja, m.secuencia_movimiento, m.secuencia_movimiento AS movimiento, m.fecha, m.codigo_forma_pagoventa, f.forma_pagoventa, " &
        "f.abreviado, f.cuenta, m.codigo_moneda, m.tipo_cambio, m.importe_total AS importe, m.importe_total, m.importe_mn, m.importe_me, m.codigo_ap AS Codigo_AP, m.codigo_banco, " &
        "m.cuenta_banco, m.nc_documento, m.nc_fecha, m.importe_total AS nc_importe_total, m.nc_saldo, m.nc_saldo AS nc_diferencia, m.nc_origen, m.codigo_movimiento_caja_ref, " &
        "m.codigo_transaccion_ref, m.flag_nc_otro_pos, m.gift_card, m.importe_total AS gift_importe_total, m.gift_saldo, m.gift_saldo AS gift_diferencia, m.gift_fecha, " &
        "m.tarjeta_cuotas, m.idvale, f.flag_cheque, f.flag_pagocredito AS flag_credito, f.flag_gift_card, f.flag_vale, f.flag_venta_personal, f.flag_notacredito " &
        "FROM movimiento_caja_venta m LEFT JOIN forma_pago_venta f ON f.codigo_forma_pagoventa = m.codigo_forma_pagoventa"

    ' The register's person is a customer (tipo_persona 1), as the finders of the notes against its documents take it.
    Private Const InsertarCabecera As String = "INSERT INTO cabecera_documento (codigo_movimiento_caja, idempresa, idsucursal, idalmacen, codigo_documento, numero_serie, " &
        "numero_documento, documento, fecha_documento, fecha_cancelacion, tipo_auxiliar, idpersona, tipo_persona, nombre, identidad, tipo_identidad_sunat, direccion_entrega, codigo_moneda, " &
        "tipo_cambio, porcentaje_impuesto, importe_subtotal, importe_impuesto, importe_descuento, importe_total, importe_acuenta, importe_afecto, importe_inafecto, importe_icbper, " &
        "igv_adelantado, porcentaje_descuento, codigo_estado, codigo_banco, cuenta_banco, idvendedor, codigo_cajero_venta, codigo_documento_ref, documento_ref, " &
        "idtransaccion_referencia, codigo_movimiento_caja_ref, flag_docmanual, flag_pos, flag_notacredito, tipo_notacredito, flag_venta_personal, flag_venta_credito, " &
        "flag_dscto_precio, codigo_movimiento_sep, idcanal, idpromocion, puntos_ganados, tipo_venta, referencia, idmotivo_manual, motivo_sunat, tipo_cambio_venta, idticket, " &
        "usuario_creacion, maquina_creacion, idauditoria) VALUES (0, @empresa, @sucursal, @almacen, @Codigo_Documento, @Numero_Serie, @Numero_Documento, @Documento, " &
        "COALESCE(@Fecha, CURRENT_TIMESTAMP), @Fecha_Cancelacion, COALESCE(@Tipo_Auxiliar, '01'), @Idpersona, 1, @Nombre, @Identidad, @Tipo_Identidad_Sunat, @Direccion_Entrega, " &
        "COALESCE(@Codigo_Moneda, '01'), @Tipo_Cambio, @Porc_impuesto, @Importe_SubTotal, @Importe_Impuesto, @Importe_Descuento, @Importe_Total, @Importe_ACuenta, " &
        "@Importe_Afecto, @Importe_InAfecto, @IMPORTE_ICBPER, @IGV_Adelantado, @Porcentaje_Descuento, COALESCE(@Codigo_Estado, '12'), @Codigo_Banco, @Cuenta_Banco, " &
        "@Idvendedor, @Codigo_Cajero_Venta, @Codigo_Documento_Ref, @Documento_Ref, @Idtransaccion_referencia, @Codigo_Movimiento_Caja_Ref, COALESCE(@Flag_pos_manual, 'N'), " &
        "COALESCE(@Flag_pos, 'S'), COALESCE(@Flag_notacredito, 'N'), @tipo_notacredito, COALESCE(@Flag_Venta_Personal, 'N'), COALESCE(@Flag_Venta_Credito, 'N'), " &
        "COALESCE(@Flag_Dscto_Precio, 'N'), @Codigo_Movimiento_Sep, @idcanal, @IDPROMOCION, @Puntos_ganados, @TipoVenta, @Referencia, @IdMotivo_Manual, @Motivo_Sunat, " &
        "@Tipo_Cambio_Venta, @ticket, @usuario, @maquina, @IdAuditoria)"

    ''' <summary>Registers a sale of the register: takes the next number of the document's series on the register (BE.Codigo_Banco /
    ''' Cuenta_Banco; a manual document, or an imported one (Numerado), keeps the number it brings), stores header, lines, discounts, payment forms and instalments,
    ''' applies the vouchers paid with, moves the gift cards used, records the cash taken (BE_Mov, a Movimiento_Cuenta_Banco_BE) in the register's account, sells the gift card of BEGiftPos, issues the vouchers won (BEVale),
    ''' moves the loyalty points (Puntos), keeps the survey's answer and closes the collection ticket, all in one transaction; then the stock exit (BE_Kardex).
    ''' Returns the new idtransaccion, 0 when the document has no series.</summary>
    Public Shared Function NuevoComercial(ByVal BE As DocumentoVenta_BE, ByVal BE_Kardex As Kardex_BE, ByVal BE_Mov As Object,
                                          Optional ByVal BE_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE) = Nothing, Optional ByVal BEGiftPos As Gift_Pos_BE = Nothing,
                                          Optional ByVal BEGiftCard As Gift_Card_Sede_Central_BE = Nothing, Optional ByVal EnvioCentral As Boolean = False,
                                          Optional ByVal BEVale As ValesConsumo_BE = Nothing, Optional ByVal Puntos As Puntos_Chic_BE = Nothing,
                                          Optional ByVal IdEncuesta As Integer = 0, Optional ByVal IdPregunta As Integer = 0, Optional ByVal IdPe As Integer = 0,
                                          Optional ByVal Respuesta As String = Nothing, Optional ByVal IdTransaccionOrigen As Integer = 0, Optional ByVal IdTicket As Integer = 0,
                                          Optional ByVal NroTrx As Integer = 0, Optional ByVal NroCaja As Integer = 0, Optional ByVal Numerado As Boolean = False) As Integer
        ' Declared outside the Using so the stock exit, which runs after the Lote is confirmed,
        ' can still use the new id.
        Dim id As Integer
        Using l As New Datos.Lote()
            ' Numerar fills Numero_Serie, Numero_Documento and Documento on BE. When it finds no
            ' series the function returns 0 before anything is inserted.
            If Not Numerar(l, BE, Numerado) Then Return 0
            ' The audit id is stored on BE so the header insert, which reads it as @IdAuditoria,
            ' carries it.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' The company falls back to 1 when Datos.IdEmpresa() is 0. The branch is the emission
            ' point when that is positive, else the session's branch. The warehouse comes from the
            ' idalmacen app setting through Val, so a missing setting gives 0. l.Insertar's result
            ' is taken as the new idtransaccion.
            id = l.Insertar(InsertarCabecera, Datos.DeBE(BE, "@empresa", If(Datos.IdEmpresa() = 0, 1, Datos.IdEmpresa()), "@sucursal", If(BE.Codigo_punto_emision > 0, BE.Codigo_punto_emision, Datos.IdSucursal()),
                                                      "@almacen", Val(ConfigurationManager.AppSettings("idalmacen")), "@ticket", IdTicket, "@usuario", Datos.Usuario(), "@maquina", Environment.MachineName))
            ' The header was inserted with codigo_movimiento_caja 0, and this sets it to the
            ' generated idtransaccion, the number the screens and later lookups use for the
            ' document.
            l.Ejecutar("UPDATE cabecera_documento SET codigo_movimiento_caja = idtransaccion WHERE idtransaccion = @id", "@id", id)
            ' Later steps and the caller read the new id from BE itself.
            BE.Idtransaccion = id : BE.Codigo_Movimiento_Caja = id
            ' the screens give a line no cost: it keeps the unit cost its stock exit (a credit note's return) carries, which a return takes back
            If BE_Kardex IsNot Nothing AndAlso BE_Kardex.Detalles IsNot Nothing AndAlso BE.Detalles IsNot Nothing Then
                ' This must run before the kardex costs are multiplied by quantity further down,
                ' because here Costo_Movimiento still holds a unit cost. Only lines with cost 0
                ' are filled, from the first kardex detail with the same product: a 0-cost line
                ' whose product's detail carries 12.5 is stored at 12.5.
                For Each d In BE.Detalles.Where(Function(x) x.Costo_Unitario = 0)
                    Dim k = BE_Kardex.Detalles.FirstOrDefault(Function(x) x.Codigo_Producto = d.Codigo_Producto)
                    If k IsNot Nothing Then d.Costo_Unitario = k.Costo_Movimiento
                Next
            End If
            ' Writes the lines and discounts. For a credit note it also adds the returned
            ' quantities to the referenced sale.
            GrabarLineas(l, BE, id)
            GrabarMovimientos(l, BE, BE_Cuotas, id)
            ' The document text as Numerar left it (for example "B001-00000125"). Every reference
            ' written below uses it.
            Dim doc = BE.Documento
            ' vouchers paid with
            If BE.valesconsumidos IsNot Nothing Then
                For Each v In BE.valesconsumidos
                    ' Each consumed voucher is applied for its valesaplicados amount against the
                    ' new sale.
                    ValesConsumo_BL.Aplicar(l, v.idvale, id, v.valesaplicados, doc)
                Next
            End If
            If BE.Movimientos IsNot Nothing Then
                For Each m In BE.Movimientos
                    ' A payment form that carries a voucher id applies that voucher for the
                    ' payment's whole Importe_Total.
                    If m.idvale > 0 Then ValesConsumo_BL.Aplicar(l, m.idvale, id, m.Importe_Total, doc)
                Next
            End If
            ' gift cards used to pay, and the gift card sold
            If BEGiftCard IsNot Nothing AndAlso BEGiftCard.Detalles IsNot Nothing Then
                For Each d In BEGiftCard.Detalles
                    ' Every gift card movement is tied to the new sale. An empty document
                    ' reference takes the sale's document text.
                    d.idtransaccion = id : d.Codigo_Movimiento_Caja = id
                    If String.IsNullOrEmpty(d.DocRefer) Then d.DocRefer = doc
                    ' the quick sale builds the reference before the sale is numbered here (000-000000): it is the sale's series and number
                    If d.DocRefer = "000-000000" Then d.DocRefer = Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "000000")
                    ' The replacement above pads the series to 3 digits and the number to 6
                    ' (series 1, number 125 gives "001-000125"), narrower than the 8 digits of
                    ' Documento.
                    Gift_Card_Sede_Central_BL.Movimiento(l, d)
                Next
            End If
            ' The sold gift card is recorded only when it has a card code and a positive amount.
            If BEGiftPos IsNot Nothing AndAlso Not String.IsNullOrEmpty(BEGiftPos.Gift_Card) AndAlso BEGiftPos.Importe > 0 Then Gift_Pos_BL.Grabar(l, BEGiftPos, id)
            ' vouchers won
            If BEVale IsNot Nothing AndAlso BEVale.cantidad_vales > 0 Then
                ' The same BEVale is passed to Emitir once per voucher won, so cantidad_vales 3
                ' means three calls that all carry this sale's id.
                BEVale.idtransaccion = id
                For i = 1 To BEVale.cantidad_vales
                    ValesConsumo_BL.Emitir(l, BEVale)
                Next
            End If
            ' loyalty points: earned on the sale, spent on it
            If Puntos IsNot Nothing AndAlso Puntos.idtarjeta > 0 Then
                ' Movement type 1 adds the points earned, with the sale's total and the card's
                ' percentage parsed through Val.
                If BE.Puntos_ganados > 0 Then Puntos_BL.Mover(l, Puntos.idtarjeta, id, 1, BE.Puntos_ganados, BE.Importe_Total, Val(Puntos.porcentaje), doc)
                ' Movement type 2 subtracts the points spent: puntos_consumidos "50" is stored as
                ' -50, with amount 0.
                If Val(Puntos.puntos_consumidos) > 0 Then Puntos_BL.Mover(l, Puntos.idtarjeta, id, 2, -Val(Puntos.puntos_consumidos), 0, Val(Puntos.porcentaje), doc)
            End If
            ' the customer's answer to the store's survey
            If IdEncuesta > 0 Then
                ' The answer is stored against the new sale. The person is IdPe when it is
                ' positive, otherwise the sale's customer.
                l.Ejecutar("INSERT INTO encuesta_respuesta (idencuesta, idpregunta, respuesta, fecha, idempresa, idsucursal, idtransaccion, idpersona, importe) " &
                           "VALUES (@e, @p, @r, CURRENT_TIMESTAMP, @emp, @suc, @id, @per, @imp)", "@e", IdEncuesta, "@p", IdPregunta, "@r", Respuesta, "@emp", Datos.IdEmpresa(),
                           "@suc", Datos.IdSucursal(), "@id", id, "@per", If(IdPe > 0, IdPe, BE.Idpersona), "@imp", BE.Importe_Total)
            End If
            ' the cash taken into the register's account (the screen's BE_Mov_CuentaBanco)
            Dim caja = TryCast(BE_Mov, Movimiento_Cuenta_Banco_BE)
            ' The cash movement is written only when BE_Mov is a Movimiento_Cuenta_Banco_BE with a
            ' non-zero amount and an account. Any other object, or Nothing, is skipped.
            If caja IsNot Nothing AndAlso caja.Importe <> 0 AndAlso Not String.IsNullOrEmpty(caja.Cuenta_Banco) Then
                caja.Codigo_Transaccion = id : caja.Codigo_Documento = BE.Codigo_Documento : caja.Documento = doc
                ' An unset date (the Date default, year 1) or any year before 1753 takes the
                ' sale's date, the same cut-off Fecha uses below.
                If caja.Fecha.Year < 1753 Then caja.Fecha = BE.Fecha
                Movimiento_Cuenta_Banco_BL.Grabar(l, caja, Nothing, True)
            End If
            ' The collection ticket is marked with state '12', the sale's id and the terminal's
            ' transaction and register numbers.
            If IdTicket > 0 Then
                l.Ejecutar("UPDATE ticket_recaudacion SET idtransaccion = @id, codigo_estado = '12', nro_trx = @trx, nro_caja = @caja WHERE idticket = @t",
                           "@id", id, "@t", IdTicket, "@trx", NroTrx, "@caja", NroCaja)
            End If
            ' Everything from the numbering to the ticket update is confirmed together here.
            l.Confirmar()
        End Using
        ' This part runs after Confirmar, through Kardex_BL.Nuevo and Datos.Ejecutar, not the
        ' sale's Lote. It writes only when the kardex has at least one detail.
        If BE_Kardex IsNot Nothing AndAlso BE_Kardex.Detalles IsNot Nothing AndAlso BE_Kardex.Detalles.Count > 0 Then
            ' The exit is tied to the sale so the costing query and costo_unitariod in Lineas can
            ' find it.
            BE_Kardex.Idtransaccion = id
            ' the screens give each line the product's unit cost (the picker's costo_unitario, a credit note the sold line's); the kardex keeps the line's total
            For Each d In BE_Kardex.Detalles
                ' The unit costs become line totals in both currencies: 12.5 times quantity 4
                ' gives 50. This is why the line costs were copied from these details before this
                ' point.
                d.Costo_Movimiento *= d.Cantidad : d.Costo_MovimientoD *= d.Cantidad
            Next
            ' each sale's exit takes the warehouse's next number: the screen keeps one Kardex_BE, which holds the number the last sale's exit took
            BE_Kardex.Numero_Documento = 0
            ' A return of 0 or less from Nuevo skips both the link and the recosting below.
            Dim idk = Kardex_BL.Nuevo(BE_Kardex, Nothing, Nothing, Nothing, Nothing)
            ' The idtransaccion is set again on the stored kardex row by its id, after Nuevo has
            ' written it.
            If idk > 0 Then Datos.Ejecutar("UPDATE kardex SET idtransaccion = @id WHERE idkardex = @k", "@id", id, "@k", idk)
            ' a sale's exit leaves at its warehouse's average, in soles and in dollars, as Documento_Transaccion_BL.Nuevo's does (the picker's costo_unitario
            ' averages every warehouse); a credit note's return at the cost its sale's exit left at
            If idk > 0 Then
                ' The costing query is built once per cost column and run with the exit's id, the
                ' referenced sale (used for a credit note's return) and the kardex's warehouse.
                For Each col In {"costo_movimiento", "costo_movimientod"}
                    Datos.Ejecutar(Kardex_BL.Recostar(col), "@k", idk, "@ref", BE.Idtransaccion_referencia, "@a", BE_Kardex.IdAlmacen)
                Next
            End If
        End If
        ' This point is reached only with the numbered sale's id, because a missing series
        ' returned 0 before any write.
        Return id
    End Function

    ''' <summary>Registers an imported sale (importarVentas); returns "" when stored, else the reason it was not.</summary>
    Public Shared Function NuevoComercialMF(ByVal BE As DocumentoVenta_BE, ByVal BE_Kardex As Kardex_BE, ByVal BE_Mov As Object, ByVal BE_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE),
                                            ByVal BEGiftPos As Gift_Pos_BE, ByVal EnvioCentral As Boolean) As String
        ' Every exception becomes its message, so importarVentas gets a text result for each row
        ' rather than an exception.
        Try
            BE.Importe_Impuesto = BE.Importe_igv ' the sheet's igv (llenaDocumento), the header's tax
            ' Numerado keeps the imported number instead of taking the series' next one. A result
            ' of 0 means Numerar found no series for the document type.
            If NuevoComercial(BE, BE_Kardex, BE_Mov, BE_Cuotas, BEGiftPos, Numerado:=True) = 0 Then Return "No existe la serie del documento " & BE.Codigo_Documento
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>Updates a stored sale from the edit screen: its header data and, replacing them, its payment forms and instalments.</summary>
    Public Shared Function Actualiza(ByVal BE As DocumentoVenta_BE, ByVal BE_Mov_CuentaBanco As Object, ByVal BE_Back As Object, ByVal BE_Mov_CajaVenta As Object,
                                     ByVal BE_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), ByVal BE_Kardex As Kardex_BE, ByVal BEGiftCard As Gift_Card_Sede_Central_BE) As Boolean
        ' Stored sales hold the same value in idtransaccion and codigo_movimiento_caja, so either
        ' one identifies the document.
        Dim id = If(BE.Idtransaccion > 0, BE.Idtransaccion, BE.Codigo_Movimiento_Caja)
        Using l As New Datos.Lote()
            ' The audit id is taken before the update so the update writes it to the header.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' The COALESCE columns keep their stored value when the entity brings Nothing, while
            ' customer, seller and importe_acuenta are overwritten as given. When no header row
            ' matches, False is returned before anything is confirmed.
            If l.Ejecutar("UPDATE cabecera_documento SET idpersona = @Idpersona, nombre = @Nombre, identidad = @Identidad, direccion_entrega = @Direccion_Entrega, " &
                          "idvendedor = @Idvendedor, codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), flag_venta_credito = COALESCE(@Flag_Venta_Credito, flag_venta_credito), " &
                          "importe_acuenta = @Importe_ACuenta, referencia = COALESCE(@Referencia, referencia), idauditoria = @IdAuditoria WHERE idtransaccion = @id",
                          Datos.DeBE(BE, "@id", id)) = 0 Then Return False
            ' Payments are replaced only when the entity brings at least one. An empty or missing
            ' list leaves the stored payments and instalments as they are.
            If BE.Movimientos IsNot Nothing AndAlso BE.Movimientos.Count > 0 Then
                ' Instalments are deleted before the payments they belong to, then both are
                ' written again from the entity and BE_Cuotas.
                l.Ejecutar("DELETE FROM movimiento_caja_venta_cuotas WHERE idtransaccion = @id", "@id", id)
                l.Ejecutar("DELETE FROM movimiento_caja_venta WHERE idtransaccion = @id", "@id", id)
                GrabarMovimientos(l, BE, BE_Cuotas, id)
            End If
            ' Gift card movements are tied to the sale's id. Unlike NuevoComercial, no document
            ' reference is filled in here.
            If BEGiftCard IsNot Nothing AndAlso BEGiftCard.Detalles IsNot Nothing Then
                For Each d In BEGiftCard.Detalles
                    d.idtransaccion = id : d.Codigo_Movimiento_Caja = id
                    Gift_Card_Sede_Central_BL.Movimiento(l, d)
                Next
            End If
            ' The header update, payment replacement and gift card movements are confirmed
            ' together.
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Keeps the sale on hold (its lines) under the time now and the reference given.</summary>
    Public Shared Function NuevoTemporal(ByVal BE As DocumentoVenta_BE, ByVal Referencia As Object) As Boolean
        ' A hold with no lines stores nothing and returns False.
        If BE.Detalles Is Nothing OrElse BE.Detalles.Count = 0 Then Return False
        ' One timestamp is taken for all lines so they share hora_reserva, which is the key that
        ' Listar_Todos_Temporal and Listar_Todos_Detalles_Temporal group and look up by.
        Dim hora = Now
        Using l As New Datos.Lote()
            Dim n = 0
            For Each d In BE.Detalles
                ' Lines are numbered 1, 2, 3… in list order. The entity's own sequence is not
                ' used.
                n += 1
                ' The hold's header values (account, customer, name) are repeated on each line. A
                ' Nothing reference is stored as "", which the detail lookup compares against.
                l.Ejecutar("INSERT INTO documento_venta_temporal (hora_reserva, glosa_reserva, idsucursal, cuenta_banco, idpersona, nombre, secuencia, codigo_producto, producto, " &
                           "cantidad, precio_unitario, porc_descuento, importe_subtotal, importe_impuesto, importe_total, cantidad_regalo, flag_inafecto, glosa_descuento) VALUES " &
                           "(@hora, @glosa, @suc, @Cuenta_Banco, @Idpersona, @Nombre, @n, @Codigo_Producto, @Producto, @Cantidad, @Precio_Unitario, @Porcentaje_Descuento, " &
                           "@Importe_SubTotal, @Importe_Impuesto, @Importe_Total, @Cantidad_Regalo, COALESCE(@flag_inafecto, 'N'), @Glosa_Descuento)",
                           Datos.DeBE(d, "@hora", hora, "@glosa", CStr(If(Referencia, "")), "@suc", Datos.IdSucursal(), "@Cuenta_Banco", BE.Cuenta_Banco, "@Idpersona", BE.Idpersona,
                                      "@Nombre", BE.Nombre, "@n", n))
            Next
            ' All lines of the hold are confirmed together, so a hold is stored whole or not at
            ' all.
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>This store's sales on hold: one row per hold (time, reference, customer, lines, total).</summary>
    Public Shared Function Listar_Todos_Temporal() As DataTable
        ' Lines of one hold share customer and name, so MAX just picks that value. items counts
        ' the lines, and importe_total adds them up.
        Return Datos.Tabla("SELECT hora_reserva, glosa_reserva, MAX(idpersona) AS idpersona, MAX(nombre) AS nombre, COUNT(*) AS items, SUM(importe_total) AS importe_total " &
                           "FROM documento_venta_temporal WHERE idsucursal = @suc GROUP BY hora_reserva, glosa_reserva ORDER BY hora_reserva", "@suc", Datos.IdSucursal())
    End Function

    ''' <summary>The lines of a sale on hold, as the sale grid holds them.</summary>
    Public Shared Function Listar_Todos_Detalles_Temporal(ByVal Hora_Reserva As Object, ByVal Glosa_Reserva As Object) As DataTable
        ' A stored NULL reference and a DBNull or Nothing argument are both compared as "", so a
        ' hold kept without a reference is still found by its time.
        Return Datos.Tabla("SELECT t.secuencia, t.codigo_producto, COALESCE(p.producto, t.producto) AS producto, p.codigo_unimed, p.codigo_categoria AS idcategoria, t.cantidad, " &
                           "t.precio_unitario, t.porc_descuento, t.importe_subtotal, t.importe_impuesto, t.importe_total, t.cantidad_regalo, t.flag_inafecto, t.glosa_descuento, " &
                           "t.idpersona, t.nombre FROM documento_venta_temporal t LEFT JOIN producto p ON p.codigo_producto = t.codigo_producto " &
                           "WHERE t.hora_reserva = @h AND COALESCE(t.glosa_reserva, '') = @g ORDER BY t.secuencia", "@h", Hora_Reserva, "@g", CStr(If(IsDBNull(Glosa_Reserva), "", If(Glosa_Reserva, ""))))
    End Function

    Public Shared Function ObtenerCabecera(ByVal Codigo_Movimiento_Caja As Object, ByVal ConDetalle As Object) As DocumentoVenta_BE
        ' The id goes through Val, so Nothing or text gives 0, which matches no document and
        ' yields an empty entity.
        Dim BE = Llenar(Datos.Tabla(Cabecera & " WHERE c.idtransaccion = @id", "@id", CInt(Val(If(Codigo_Movimiento_Caja, 0)))))
        ' Lines and payments are loaded only for a found document and only when ConDetalle is "S".
        If BE.Idtransaccion > 0 AndAlso CStr(If(ConDetalle, "")) = "S" Then Completar(BE)
        Return BE
    End Function

    Public Shared Function ObtenerCabeceraLocal(ByVal Codigo_Movimiento_Caja As Object, ByVal ConDetalle As Object) As DocumentoVenta_BE
        ' Reads the same tables and query as ObtenerCabecera.
        Return ObtenerCabecera(Codigo_Movimiento_Caja, ConDetalle)
    End Function

    ''' <summary>The document by type, number and series; Filtro is given SQL over the header (an empty entity when none matches). The credit
    ''' note dialogs give the type as a pair of codes of their SQL list ("026', '069").</summary>
    Public Shared Function ObtenerCabecera_Documento(ByVal Codigo_Documento As Object, ByVal Numero_Documento As Object, ByVal Numero_Serie As Object, ByVal Filtro As Object) As DocumentoVenta_BE
        ' "026', '069" splits and trims to "026" and "069". A single code fills both parameters
        ' with the same value. Only the first and last codes are searched.
        Dim docs = CStr(Codigo_Documento).Split(","c).Select(Function(d) d.Trim(" "c, "'"c)).ToArray()
        ' The newest matching document (highest idtransaccion) is the one Llenar returns. Filtro
        ' is appended as SQL through Datos.Filtro.
        Return Llenar(Datos.Tabla(Cabecera & " WHERE c.codigo_documento IN (@doc, @doc2) AND c.numero_documento = @n AND c.numero_serie = @s" & Datos.Filtro(Filtro) & " ORDER BY c.idtransaccion DESC",
                                  "@doc", docs(0), "@doc2", docs.Last(), "@n", CInt(Val(If(Numero_Documento, 0))), "@s", CInt(Val(If(Numero_Serie, 0)))))
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Movimiento_Caja As Object) As DataTable
        ' Lines come in secuencia order. An id of 0 or -1 returns the columns with no rows, which
        ' Listar_Todos_Detalles_Vacio relies on.
        Return Datos.Tabla(Lineas & " WHERE d.idtransaccion = @id ORDER BY d.secuencia", "@id", CInt(Val(If(Codigo_Movimiento_Caja, 0))))
    End Function

    Public Shared Function Listar_Todos_DetallesLocal(ByVal Codigo_Movimiento_Caja As Object) As DataTable
        ' The same query as Listar_Todos_Detalles.
        Return Listar_Todos_Detalles(Codigo_Movimiento_Caja)
    End Function

    ''' <summary>The sale grid empty, with its columns; secuencia is text, as the quick sale clears it ("") while it groups promotions; the lines it adds start with no bag tax and not tax-only.</summary>
    Public Shared Function Listar_Todos_Detalles_Vacio() As DataTable
        ' -1 matches no line, so the table has Lineas' columns and no rows.
        Dim dt = Listar_Todos_Detalles(-1)
        ' ADO.NET allows changing a column's DataType only while the table holds no data, which is
        ' why it is done on the empty table.
        dt.Columns("secuencia").DataType = GetType(String)
        ' New rows added by the grid get these defaults, not DBNull.
        dt.Columns("flag_solo_igv").DefaultValue = 0
        dt.Columns("importe_icbper").DefaultValue = 0D
        Return dt
    End Function

    Public Shared Function Listar_Todos_Detalles_Descuentos(ByVal Codigo_Movimiento_Caja As Object) As DataTable
        ' porcentaje1 and porcentaje2 are read back as procentaje1 and procentaje2, the names
        ' GrabarLineas takes them from (@PROCENTAJE1, @PROCENTAJE2).
        Return Datos.Tabla("SELECT idtransaccion, secuencia, idcampania, codigo_producto, cantidad, importe_descuento, idmotor, idmotor2, porcentaje1 AS procentaje1, " &
                           "porcentaje2 AS procentaje2, importe_descuento1, importe_descuento2 FROM detalle_documento_descuento WHERE idtransaccion = @id ORDER BY secuencia",
                           "@id", CInt(Val(If(Codigo_Movimiento_Caja, 0))))
    End Function

    Public Shared Function Listar_Todos_Detalles_DescuentosLocal(ByVal Codigo_Movimiento_Caja As Object) As DataTable
        ' The same query as Listar_Todos_Detalles_Descuentos.
        Return Listar_Todos_Detalles_Descuentos(Codigo_Movimiento_Caja)
    End Function

    ''' <summary>The payment forms of the document (an empty grid for 0); between the dates when given.</summary>
    Public Shared Function Listar_Todos_Movimientos(ByVal Codigo_Movimiento_Caja As Object, ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        ' Delegates with Tipo "1". Tipo is not used in the query.
        Return Listar_Todos_Movimientos("1", Codigo_Movimiento_Caja, Desde, Hasta)
    End Function

    ''' <summary>The same list; Tipo "2" is the edit screen's call and lists the same rows.</summary>
    Public Shared Function Listar_Todos_Movimientos(ByVal Tipo As Object, ByVal Codigo_Movimiento_Caja As Object, ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Dim sql = Movimientos & " WHERE m.idtransaccion = @id"
        ' A date filter is added only when Fecha accepts the value. Nothing, DBNull, non-dates and
        ' years before 1753 add none.
        If Fecha(Desde) IsNot Nothing Then sql &= " AND m.fecha >= @desde"
        ' The upper bound is exclusive and moved to the next midnight, so Hasta on a day at 14:00
        ' keeps every payment of that whole day.
        If Fecha(Hasta) IsNot Nothing Then sql &= " AND m.fecha < @hasta"
        ' The date parameters are passed even when their condition was not added. The condition
        ' text alone decides whether they filter.
        Return Datos.Tabla(sql & " ORDER BY m.secuencia_movimiento", "@id", CInt(Val(If(Codigo_Movimiento_Caja, 0))), "@desde", Fecha(Desde),
                           "@hasta", If(Fecha(Hasta) Is Nothing, Nothing, Fecha(Hasta).Value.Date.AddDays(1)))
    End Function

    Public Shared Function Listar_Todos_MovimientosLocal(ByVal Tipo As Object, ByVal Codigo_Movimiento_Caja As Object, ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        ' The same list as Listar_Todos_Movimientos.
        Return Listar_Todos_Movimientos(Tipo, Codigo_Movimiento_Caja, Desde, Hasta)
    End Function

    ''' <summary>The lines of the document that can still be returned (cantidad less what credit notes returned).</summary>
    Public Shared Function ListaDetalleNotaCredito(ByVal Idtransaccion As Object) As DataTable
        ' Quantity 5 with 2 returned gives 3 available. Lines already fully returned are left out.
        ' The empty cant_devolver and *_new columns are there for the return dialog to fill.
        Return Datos.Tabla("SELECT x.*, x.cantidad - x.cantidad_devuelta AS cantidad_disponible, x.cantidad - x.cantidad_devuelta AS saldo, " &
                           "CAST('' AS varchar(10)) AS cant_devolver, CAST(0 AS numeric(18,4)) AS cantidad_new, " &
                           "CAST('' AS varchar(50)) AS codigo_producto_new, CAST('' AS varchar(250)) AS producto_new FROM (" & Lineas & " WHERE d.idtransaccion = @id) x " &
                           "WHERE x.cantidad - x.cantidad_devuelta > 0 ORDER BY x.secuencia", "@id", CInt(Val(If(Idtransaccion, 0))))
    End Function

    ''' <summary>Reasons of manual documents (IdMotivo 0: all active).</summary>
    Public Shared Function Listar_Motivo(ByVal IdMotivo As Object) As DataTable
        ' Only active reasons (estado '01'). @id 0 makes the first condition true and lists them
        ' all.
        Return Datos.Tabla("SELECT idmotivo AS IDMOTIVO_MANUAL, motivo AS MOTIVO_MANUAL FROM motivo_documento_manual WHERE codigo_estado = '01' AND (@id = 0 OR idmotivo = @id) ORDER BY idmotivo",
                           "@id", CInt(Val(If(IdMotivo, 0))))
    End Function

    ''' <summary>The payment forms of the document with the account of each form (for its accounting).</summary>
    Public Shared Function traerMovimientosPorID(ByVal Idtransaccion As Object) As DataTable
        ' The same query as the payment list, with no date filter, ordered by payment sequence.
        Return Datos.Tabla(Movimientos & " WHERE m.idtransaccion = @id ORDER BY m.secuencia_movimiento", "@id", CInt(Val(If(Idtransaccion, 0))))
    End Function

    ''' <summary>The payments of the credit sale's collection of that day (movimiento_documento, not annulled; Movimiento given: that collection
    ''' only, as its posting credits it alone): form, currency and amount, importe_total in soles as its posting (ContabilizarVentasCredito) debits it.</summary>
    Public Shared Function traerMovimientosPorIDCredito(ByVal Idtransaccion As Object, ByVal Fecha_Cobranza As Object, Optional ByVal Movimiento As Object = 0) As DataTable
        ' A Nothing or non-date Fecha_Cobranza gives a NULL @f, which keeps every date. Otherwise
        ' only payments on that calendar day match. Movimiento 0 keeps every collection.
        Return Datos.Tabla("SELECT q.idtransaccion, q.movimiento, q.fecha_cobranza AS fecha, q.glosa, q.codigo_moneda, q.tipo_cambio, q.importe, q.importe_mn AS importe_total, " &
                           "q.codigo_forma_pagoventa, f.forma_pagoventa, f.cuenta FROM movimiento_documento q LEFT JOIN forma_pago_venta f ON f.codigo_forma_pagoventa = q.codigo_forma_pagoventa " &
                           "WHERE q.idtransaccion = @id AND q.codigo_estado <> '05' AND (CAST(@f AS timestamp) IS NULL OR CAST(q.fecha_cobranza AS date) = CAST(@f AS date)) AND (@m = 0 OR q.movimiento = @m) ORDER BY q.movimiento",
                           "@id", CInt(Val(If(Idtransaccion, 0))), "@f", Fecha(Fecha_Cobranza), "@m", CInt(Val(If(Movimiento, 0))))
    End Function

    ' ---- shared with the other sales classes

    ''' <summary>Sets the document's series and next number from documento_serie (the register's series first) and moves the series on;
    ''' False when the document has no series. A manual document that brings its number keeps it, as does an imported one (Numerado).</summary>
    Friend Shared Function Numerar(l As Datos.Lote, BE As Documento_Caja_BE, Optional Numerado As Boolean = False) As Boolean
        ' the quick sale's pre-printed document brings its number as DocManual gives it, series-number ("001-125"; the manual credit note
        ' has it split already): the series moves on to it, as DocManual proposes the series' next number
        Dim partes = If(BE.Documento, "").Split("-"c)
        ' For a manual document brought as "001-125" with no number, this sets series 1 and number
        ' 125. Text that is not exactly two numeric parts leaves both as they were.
        If BE.Flag_pos_manual = "S" AndAlso BE.Numero_Documento = 0 AndAlso partes.Length = 2 AndAlso IsNumeric(partes(0)) AndAlso IsNumeric(partes(1)) Then
            BE.Numero_Serie = CInt(partes(0)) : BE.Numero_Documento = CInt(partes(1))
        End If
        ' A manual or imported document that has a number keeps it. The series is moved on to it,
        ' so the next automatic number follows it.
        If (BE.Flag_pos_manual = "S" OrElse Numerado) AndAlso BE.Numero_Documento > 0 Then
            Documento_Serie_BL.Avanzar(l, BE.Codigo_Documento, BE.Numero_Serie, BE.Numero_Documento)
            ' The text is built only when the document brings none: series 1, number 125 gives
            ' "001-00000125".
            If String.IsNullOrEmpty(BE.Documento) Then BE.Documento = Format(BE.Numero_Serie, "000") & "-" & Format(BE.Numero_Documento, "00000000")
            Return True
        End If
        ' a note takes a series of its document's letter (a boleta's note a B series, a factura's an F series), where the document has one
        Dim s = l.Tabla("SELECT numero_serie, serie FROM documento_serie WHERE codigo_documento = @doc AND codigo_estado = '01' AND (idsucursal IS NULL OR idsucursal = @suc) " &
                        "ORDER BY CASE WHEN serie LIKE (SELECT LEFT(r.documento, 1) FROM cabecera_documento r WHERE r.idtransaccion = @ref) || '%' THEN 0 ELSE 1 END, " &
                        "CASE WHEN cuenta_banco = @cta THEN 0 ELSE 1 END, flag_predeterminado DESC, numero_serie",
                        "@doc", BE.Codigo_Documento, "@suc", Datos.IdSucursal(), "@cta", If(BE.Cuenta_Banco, ""),
                        "@ref", If(BE.Codigo_Movimiento_Caja_Ref > 0, BE.Codigo_Movimiento_Caja_Ref, BE.Idtransaccion_referencia))
        ' No active series for this document type and branch means the sale cannot be numbered,
        ' and NuevoComercial returns 0.
        If s.Rows.Count = 0 Then Return False
        ' The first row after the ORDER BY wins: the letter of the referenced document, then the
        ' register's account, then the default series, then the lowest series number.
        BE.Numero_Serie = CInt(s.Rows(0)("numero_serie"))
        ' Siguiente gives the series' next number inside the sale's Lote, so the number is
        ' confirmed together with the sale.
        BE.Numero_Documento = Documento_Serie_BL.Siguiente(l, BE.Codigo_Documento, BE.Numero_Serie)
        ' The text uses the series' serie column, not its number, followed by the 8-digit number.
        BE.Documento = CStr(s.Rows(0)("serie")) & "-" & Format(BE.Numero_Documento, "00000000")
        Return True
    End Function

    Friend Shared Sub GrabarLineas(l As Datos.Lote, BE As DocumentoVenta_BE, id As Integer)
        ' Lines are renumbered 1, 2, 3… in list order, whatever sequence the entity brought. The
        ' same counter restarts for the discounts.
        Dim n = 0
        If BE.Detalles IsNot Nothing Then
            For Each d In BE.Detalles
                n += 1
                ' The line's discount amounts are read from ImporteDscto, ImporteDscto1 and
                ' ImporteDscto2, not the importe_descuento names of the table.
                l.Ejecutar("INSERT INTO detalle_documento (idtransaccion, secuencia, codigo_producto, producto, cantidad, cantidad_regalo, precio_unitario, precio_unitario_real, " &
                           "porcentaje_descuento, porc_descuento_real, porcentaje_descuento1, porcentaje_descuento2, importe_descuento, importe_descuento1, importe_descuento2, idmotor, " &
                           "idmotor2, importe_subtotal, importe_impuesto, importe_total, importe_icbper, costo_unitario, codigo_vendedor, glosa_descuento, flag_inafecto, flag_icbper, " &
                           "flag_consignacion, flag_dscto_preferencial, idliquidacion, codigo_unimed_sunat, codigogs1) VALUES (@id, @n, @Codigo_Producto, @Producto, @Cantidad, " &
                           "@Cantidad_Regalo, @Precio_Unitario, @Precio_Unitario_Real, @Porcentaje_Descuento, @Porc_Descuento_Real, @Porcentaje_Descuento1, @Porcentaje_Descuento2, " &
                           "@ImporteDscto, @ImporteDscto1, @ImporteDscto2, @IdMotor, @IdMotor2, @Importe_SubTotal, @Importe_Impuesto, @Importe_Total, @IMPORTE_ICBPER, " &
                           "@Costo_Unitario, @Codigo_Vendedor, @Glosa_Descuento, COALESCE(@flag_inafecto, 'N'), COALESCE(@flag_icbper, 'N'), @flag_consignacion, " &
                           "@flag_dscto_preferencial, @idliquidacion, @codigo_unimed_sunat, @codigoGS1)", Datos.DeBE(d, "@id", id, "@n", n))
                ' a credit note returns the quantities to the document it refers to (the POS note names it in Idtransaccion_referencia)
                Dim ref = If(BE.Codigo_Movimiento_Caja_Ref > 0, BE.Codigo_Movimiento_Caja_Ref, BE.Idtransaccion_referencia)
                ' The referenced document is Codigo_Movimiento_Caja_Ref when positive, else
                ' Idtransaccion_referencia. Only a credit note adds to cantidad_devuelta, which
                ' ListaDetalleNotaCredito subtracts.
                If ref > 0 AndAlso BE.Flag_notacredito = "S" Then
                    ' Every line of the referenced document with that product gets the returned
                    ' quantity added.
                    l.Ejecutar("UPDATE detalle_documento SET cantidad_devuelta = cantidad_devuelta + @c WHERE idtransaccion = @ref AND codigo_producto = @p",
                               "@c", d.Cantidad, "@ref", ref, "@p", d.Codigo_Producto)
                End If
            Next
        End If
        ' Discount rows get their own sequence starting at 1 again.
        n = 0
        If BE.Descuentos IsNot Nothing Then
            For Each d In BE.Descuentos
                n += 1
                l.Ejecutar("INSERT INTO detalle_documento_descuento (idtransaccion, secuencia, idcampania, codigo_producto, cantidad, importe_descuento, idmotor, idmotor2, porcentaje1, " &
                           "porcentaje2, importe_descuento1, importe_descuento2) VALUES (@id, @n, @idcampania, @codigo_producto, @cantidad, @importe_descuento, @idmotor, @idmotor2, " &
                           "@PROCENTAJE1, @PROCENTAJE2, @importe_descuento1, @importe_descuento2)", Datos.DeBE(d, "@id", id, "@n", n))
            Next
        End If
    End Sub

    Friend Shared Sub GrabarMovimientos(l As Datos.Lote, BE As Documento_Caja_BE, Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), id As Integer)
        If BE.Movimientos IsNot Nothing Then
            Dim n = 0
            For Each m In BE.Movimientos
                n += 1
                ' A sequence the entity brings (positive) is kept, because the instalments use it
                ' to find their payment. Otherwise the position in the list is used.
                If m.Secuencia_Movimiento <= 0 Then m.Secuencia_Movimiento = n
                ' When importe_mn or importe_me is 0 or NULL, it is derived. For currency '02',
                ' 100 at 3.7 gives mn 370 and me 100. For any other currency, 370 at 3.7 gives mn
                ' 370 and me 100. A rate of 0 makes me 0. Bank and account fall back to the
                ' header's.
                l.Ejecutar("INSERT INTO movimiento_caja_venta (idtransaccion, secuencia_movimiento, fecha, codigo_forma_pagoventa, codigo_moneda, tipo_cambio, importe_total, importe_mn, " &
                           "importe_me, codigo_ap, codigo_banco, cuenta_banco, nc_documento, nc_fecha, nc_saldo, nc_origen, codigo_movimiento_caja_ref, codigo_transaccion_ref, " &
                           "flag_nc_otro_pos, gift_card, gift_saldo, gift_fecha, tarjeta_cuotas, idvale) VALUES (@id, @Secuencia_Movimiento, COALESCE(@Fecha, CURRENT_TIMESTAMP), " &
                           "@Codigo_Forma_PagoVenta, COALESCE(@Codigo_Moneda, '01'), @Tipo_Cambio, @Importe_Total, " &
                           "COALESCE(NULLIF(@importe_mn, 0), CASE WHEN @Codigo_Moneda = '02' THEN @Importe_Total * @Tipo_Cambio ELSE @Importe_Total END), " &
                           "COALESCE(NULLIF(@importe_me, 0), CASE WHEN @Codigo_Moneda = '02' THEN @Importe_Total ELSE @Importe_Total / NULLIF(@Tipo_Cambio, 0) END, 0), @Codigo_AP, COALESCE(@Codigo_banco, @banco), " &
                           "COALESCE(@Cuenta_banco, @cuenta), @NC_Documento, @NC_Fecha, @NC_Saldo, @NC_Origen, @Codigo_Movimiento_Caja_Ref, @Codigo_Transaccion_Ref, " &
                           "COALESCE(@Flag_NC_Otro_Pos, 'N'), @Gift_Card, @Gift_Saldo, @Gift_Fecha, @Tarjeta_Cuotas, @idvale)",
                           Datos.DeBE(m, "@id", id, "@banco", BE.Codigo_Banco, "@cuenta", BE.Cuenta_Banco))
            Next
        End If
        ' Each instalment is stored under its payment's sequence (Secuencia_MovimientoCaja), which
        ' must match the secuencia_movimiento written above. A group with no details adds nothing.
        If Cuotas IsNot Nothing Then
            For Each q In Cuotas
                If q.Detalles Is Nothing Then Continue For
                For Each d In q.Detalles
                    l.Ejecutar("INSERT INTO movimiento_caja_venta_cuotas (idtransaccion, secuencia_movimiento, cuota, fecha, glosa, codigo_moneda, tipo_cambio, importe, codigo_forma_pagoventa) " &
                               "VALUES (@id, @sec, @Cuota, @Fecha, @Glosa, @Codigo_Moneda, @Tipo_Cambio, @Importe, @Codigo_Forma_PagoVenta)",
                               Datos.DeBE(d, "@id", id, "@sec", q.Secuencia_MovimientoCaja))
                Next
            Next
        End If
    End Sub

    Friend Shared Function Fecha(v As Object) As Date?
        ' Nothing, DBNull and text that is not a date all give Nothing, so callers can test the
        ' result alone.
        If v Is Nothing OrElse IsDBNull(v) OrElse Not IsDate(v) Then Return Nothing
        Dim d = CDate(v)
        ' Years before 1753 (the Date default is year 1) count as no date.
        ' Listar_Todos_Movimientos then adds no filter, and traerMovimientosPorIDCredito passes
        ' NULL.
        If d.Year < 1753 Then Return Nothing
        Return d
    End Function

    Private Shared Function Llenar(dt As DataTable) As DocumentoVenta_BE
        ' An empty result gives a fresh entity, not Nothing, so callers can read its properties
        ' without a null check.
        If dt.Rows.Count = 0 Then Return New DocumentoVenta_BE ' the screens read Documento "" as "not found"
        ' Only the first row is mapped, which for ObtenerCabecera_Documento is the newest match.
        Dim BE = Datos.Llenar(dt.Rows(0), New DocumentoVenta_BE)
        ' The stored flag_docmanual feeds both manual flags, so Numerar and the screens read the
        ' same value.
        BE.Flag_pos_manual = CStr(If(dt.Rows(0)("flag_docmanual"), "N"))
        BE.Flag_DocManual = BE.Flag_pos_manual
        ' Importe_igv is filled from the header's tax, the reverse of NuevoComercialMF, which
        ' copies Importe_igv into Importe_Impuesto.
        BE.Importe_igv = BE.Importe_Impuesto ' the tax as the reprinted electronic ticket gives it (OP. I.G.V.)
        Return BE
    End Function

    Private Shared Sub Completar(BE As DocumentoVenta_BE)
        ' The lines are rebuilt from the Lineas query, so they carry its columns, not the entity's
        ' original list.
        BE.Detalles = New List(Of Documento_Caja_BE.DetalleBE)
        For Each r As DataRow In Listar_Todos_Detalles(BE.Idtransaccion).Rows
            Dim d = Datos.Llenar(r, New Documento_Caja_BE.DetalleBE)
            ' The percentage is set from porc_descuento, the alias Lineas gives
            ' porcentaje_descuento.
            d.Porcentaje_Descuento = CDec(r("porc_descuento"))
            BE.Detalles.Add(d)
        Next
        ' Payment forms come from the same Movimientos query as traerMovimientosPorID, in payment
        ' sequence order.
        BE.Movimientos = New List(Of Documento_Caja_BE.MovimientoBE)
        For Each r As DataRow In traerMovimientosPorID(BE.Idtransaccion).Rows
            BE.Movimientos.Add(Datos.Llenar(r, New Documento_Caja_BE.MovimientoBE))
        Next
    End Sub

End Class
