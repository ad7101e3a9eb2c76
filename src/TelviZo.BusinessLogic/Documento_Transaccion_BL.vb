Imports System.Collections.Generic

''' <summary>Wholesale sales documents (invoices, notes, letters to collect): the sales document tables cabecera_documento /
''' detalle_documento with flag_pos 'N', their collections (movimiento_documento: what was received, by whom, on which
''' distribution order) and the receivables that follow (balance = total - collections not annulled), retentions.</summary>
Public Class Documento_Transaccion_BL

    ''' <summary>One row per wholesale document with its collections and balance, its amounts as stored, alias a inside; callers append given SQL
    ''' filters and close the parenthesis: CarteraGuardada &amp; " AND ..." &amp; ") a WHERE ...". Each amount column is named, so a signed copy keeps it.</summary>
    Private Const CarteraGuardada As String = "SELECT *, importe_total_soles AS importe_neto_cobrar_soles, importe_total_dolares AS importe_neto_cobrar_dolares, " &
        "importe_acuenta_soles AS importe_a_cuenta_total_soles, importe_acuenta_dolares AS importe_a_cuenta_total_dolares, saldo_total_soles AS importe_saldo_total_soles, " &
        "saldo_total_dolares AS importe_saldo_total_dolares FROM (SELECT a.idtransaccion, a.codigo_documento, c.abreviado AS abreviado, a.numero_serie, a.numero_documento, " &
        "a.documento, a.documento AS doc, (SELECT " & Voucher_BL.Comprobante & " FROM voucher v WHERE v.idvoucher = a.idvoucher) AS comprobante, a.fecha_documento, a.fecha_documento AS fecha, a.fecha_documento AS fecha_emision, a.fecha_vencimiento, " &
        "a.fecha_vencimiento AS vencimiento, CAST(CURRENT_DATE - CAST(a.fecha_vencimiento AS date) AS int) AS dias_vence, a.fecha_creacion, a.idpersona, a.idpersona AS codigo_cliente, COALESCE(NULLIF(a.tipo_persona, 0), 1) AS tipo_persona, " &
        "a.idproyecto, (SELECT pr.proyecto FROM proyecto pr WHERE pr.idproyecto = a.idproyecto) AS proyecto, " &
        "b.persona, b.persona AS nombre_cliente, b.nombre_comercial, b.numero_identidad, b.direccion_entrega, b.distrito, b.ubigeo, b.ubigeo AS codigo_ubigeo, " &
        "b.departamento AS dpto, b.ciudad AS provincia, a.codigo_banco AS banco, (SELECT MIN(cd.idcredito) FROM credito_documento cd WHERE cd.idtransaccion = a.idtransaccion) AS nro_credito, " &
        "a.codigo_moneda, d.abreviado AS mon, d.moneda, COALESCE(m.cobrado, 0) AS importe_amortizacion, " &
        "a.tipo_cambio, a.codigo_forpag, f.forma_pago, a.idvendedor, v.vendedor, z.zona, a.iddistribucion, a.idpedido, a.idkardex, a.idvoucher, 0 AS idauditoria_vou, " &
        "0 AS idauditoria_kardex, 0 AS idprovision, COALESCE(a.glosa, '') AS glosa, a.comentario, a.documento_ref AS referencia, a.numero_unico, a.codigo_estado, e.estado, a.flag_contabilizado, " &
        "a.importe_subtotal AS importe_subtotal, a.importe_impuesto AS importe_igv, a.importe_descuento AS importe_descuento, a.importe_inafecto AS importe_inafecto, a.importe_icbper AS importe_icbper, a.importe_total AS importe_total, a.importe_total AS total, " &
        "COALESCE(m.cobrado, 0) AS importe_acuenta, a.importe_total - COALESCE(m.cobrado, 0) AS saldo, a.usuario_creacion, a.maquina_creacion, a.idauditoria, " &
        "CASE WHEN a.codigo_moneda = '02' THEN a.importe_total * a.tipo_cambio ELSE a.importe_total END AS importe_total_soles, CASE WHEN a.codigo_moneda = '02' THEN a.importe_total ELSE COALESCE(a.importe_total / NULLIF(a.tipo_cambio, 0), 0) END AS importe_total_dolares, " &
        "CASE WHEN a.codigo_moneda = '02' THEN a.importe_subtotal * a.tipo_cambio ELSE a.importe_subtotal END AS importe_subtotal_soles, CASE WHEN a.codigo_moneda = '02' THEN a.importe_subtotal ELSE COALESCE(a.importe_subtotal / NULLIF(a.tipo_cambio, 0), 0) END AS importe_subtotal_dolares, " &
        "CASE WHEN a.codigo_moneda = '02' THEN a.importe_impuesto * a.tipo_cambio ELSE a.importe_impuesto END AS importe_igv_soles, CASE WHEN a.codigo_moneda = '02' THEN a.importe_impuesto ELSE COALESCE(a.importe_impuesto / NULLIF(a.tipo_cambio, 0), 0) END AS importe_igv_dolares, " &
        "CASE WHEN a.codigo_moneda = '02' THEN COALESCE(m.cobrado, 0) * a.tipo_cambio ELSE COALESCE(m.cobrado, 0) END AS importe_acuenta_soles, CASE WHEN a.codigo_moneda = '02' THEN COALESCE(m.cobrado, 0) ELSE COALESCE(COALESCE(m.cobrado, 0) / NULLIF(a.tipo_cambio, 0), 0) END AS importe_acuenta_dolares, " &
        "CASE WHEN a.codigo_moneda = '02' THEN (a.importe_total - COALESCE(m.cobrado, 0)) * a.tipo_cambio ELSE a.importe_total - COALESCE(m.cobrado, 0) END AS importe_saldo_soles, " &
        "CASE WHEN a.codigo_moneda = '02' THEN a.importe_total - COALESCE(m.cobrado, 0) ELSE COALESCE((a.importe_total - COALESCE(m.cobrado, 0)) / NULLIF(a.tipo_cambio, 0), 0) END AS importe_saldo_dolares, " &
        "CASE WHEN a.codigo_moneda = '02' THEN (a.importe_total - COALESCE(m.cobrado, 0)) * a.tipo_cambio ELSE a.importe_total - COALESCE(m.cobrado, 0) END AS saldo_total_soles, " &
        "CASE WHEN a.codigo_moneda = '02' THEN a.importe_total - COALESCE(m.cobrado, 0) ELSE COALESCE((a.importe_total - COALESCE(m.cobrado, 0)) / NULLIF(a.tipo_cambio, 0), 0) END AS saldo_total_dolares, " &
        "CASE WHEN CURRENT_DATE - CAST(a.fecha_vencimiento AS date) <= 30 THEN a.importe_total - COALESCE(m.cobrado, 0) ELSE 0 END AS ""30_dias_saldo"", " &
        "CASE WHEN CURRENT_DATE - CAST(a.fecha_vencimiento AS date) BETWEEN 31 AND 60 THEN a.importe_total - COALESCE(m.cobrado, 0) ELSE 0 END AS ""31_60_dias_saldo"", " &
        "CASE WHEN CURRENT_DATE - CAST(a.fecha_vencimiento AS date) BETWEEN 61 AND 90 THEN a.importe_total - COALESCE(m.cobrado, 0) ELSE 0 END AS ""61_90_dias_saldo"", " &
        "CASE WHEN CURRENT_DATE - CAST(a.fecha_vencimiento AS date) BETWEEN 91 AND 120 THEN a.importe_total - COALESCE(m.cobrado, 0) ELSE 0 END AS ""91_120_dias_saldo"", " &
        "CASE WHEN CURRENT_DATE - CAST(a.fecha_vencimiento AS date) > 120 THEN a.importe_total - COALESCE(m.cobrado, 0) ELSE 0 END AS ""120_mas_dias_saldo"", " &
        "'N' AS ok FROM cabecera_documento a LEFT JOIN persona b ON b.idpersona = a.idpersona LEFT JOIN documento c ON c.codigo_documento = a.codigo_documento " &
        "LEFT JOIN moneda d ON d.codigo_moneda = a.codigo_moneda LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado LEFT JOIN forma_pago f ON f.codigo_forpag = a.codigo_forpag " &
        "LEFT JOIN vendedor v ON v.codigo_vendedor = a.idvendedor LEFT JOIN zona_comercial z ON z.idzona = v.idzona LEFT JOIN orden_distribucion j ON j.iddistribucion = a.iddistribucion " &
        "LEFT JOIN (SELECT y.idtransaccion, SUM(CASE WHEN c2.codigo_moneda = '02' THEN y.importe_me ELSE y.importe_mn END) AS cobrado FROM movimiento_documento y " &
        "JOIN cabecera_documento c2 ON c2.idtransaccion = y.idtransaccion WHERE y.codigo_estado <> '05' GROUP BY y.idtransaccion) m ON m.idtransaccion = a.idtransaccion " &
        "WHERE a.flag_pos = 'N'"

    ''' <summary>The receivables: CarteraGuardada with a credit note's amounts and collections (stored positive; documento.flag_notacredito) negative,
    ''' a credit against the customer's debts.</summary>
    Friend Shared ReadOnly Cartera As String = Negativa(CarteraGuardada, "c.flag_notacredito = 'S'")

    ''' <summary>The list with the amounts and collections of the documents the condition gives negative (each amount column and
    ''' the collections, COALESCE(m.cobrado, 0), times -1).</summary>
    Private Shared Function Negativa(ByVal Lista As String, ByVal Condicion As String) As String
        Dim signo = "CASE WHEN " & Condicion & " THEN -1 ELSE 1 END * "
        Return Lista.Replace("a.importe_", signo & "a.importe_").Replace("COALESCE(m.cobrado, 0)", signo & "COALESCE(m.cobrado, 0)")
    End Function

    ''' <summary>CarteraGuardada with the POS documents (flag_pos 'S') too, paid as their importe_acuenta says (their payments at the register).</summary>
    Private Shared ReadOnly CarteraConPos As String = CarteraGuardada.Replace("WHERE a.flag_pos = 'N'", "WHERE 1 = 1").Replace("COALESCE(m.cobrado, 0)",
        "CASE WHEN a.flag_pos = 'S' THEN a.importe_acuenta ELSE COALESCE(m.cobrado, 0) END")

    ''' <summary>CarteraConPos with a wholesale credit note's amounts and collections (stored positive; documento.flag_notacredito) negative, as the POS ones are stored.</summary>
    Private Shared ReadOnly CarteraFirmada As String = Negativa(CarteraConPos, "a.flag_pos = 'N' AND c.flag_notacredito = 'S'")

    ''' <summary>CarteraConPos with a POS credit note's amounts (stored negative; its flag_notacredito) positive, as posting reads a wholesale one.</summary>
    Private Shared ReadOnly CarteraContable As String = Negativa(CarteraConPos, "a.flag_pos = 'S' AND a.flag_notacredito = 'S'")

    Private Const Movimientos As String = "SELECT a.idtransaccion, a.movimiento, a.fecha, a.fecha_cobranza, a.codigo_forma_pagoventa, f.forma_pagoventa AS forma_pago, a.codigo_moneda, " &
        "a.importe, a.importe_mn, a.importe_me, a.importe_mn AS importe_soles, a.importe_me AS importe_dolares, a.tipo_cambio, a.importe_retenido, a.codigo_banco, a.cuenta_banco, " &
        "a.numero_cheque, a.banco_cheque, a.flag_cheque, a.glosa, a.documento_referencia, a.documento_referencia AS recibo_cobranza, a.iddistribucion, a.idpedido, a.idliquidacion, " &
        "a.idvoucher, a.idvoucher_cobranza, a.flag_contabilizado, a.idvendedor, a.codigo_estado, a.idauditoria, h.documento, h.idpersona, h.codigo_documento, h.codigo_forpag " &
        "FROM movimiento_documento a JOIN cabecera_documento h ON h.idtransaccion = a.idtransaccion LEFT JOIN documento c ON c.codigo_documento = h.codigo_documento " &
        "LEFT JOIN forma_pago_venta f ON f.codigo_forma_pagoventa = a.codigo_forma_pagoventa WHERE a.codigo_estado <> '05'"

    ''' <summary>Wholesale documents of the period (dates unset: all) with their balance; Filtro is given SQL over a (document),
    ''' b (persona), c (documento), f (forma_pago), j (orden_distribucion). The flags of the longer form keep only the documents
    ''' with a balance (Con_Saldo), without one (Cancelados) or all. With what posting the sales reads: flag_pos, flag_notacredito,
    ''' porc_impuesto, the branch's centro_costo, idvoucher_cobranza (of its collections, else of its register's payments) and its number
    ''' (cobranza), idvoucher_cobranza_caja (of its register's payments: the one Contabilizar Ventas posts for the whole document), flag_periodo_cerrado (the sales book's period of the document is
    ''' closed; no points are paid on these documents); ok is the unticked Boolean mark of the lists that pick documents. Pos lists the
    ''' POS sales too, as Reg. Doc. Ventas and Contabilizar Ventas do (they open and post them); the receivables leave it unset. The receivables and Firmado (Reg. Doc. Ventas'
    ''' list) give a wholesale credit note's amounts negative, a credit against the customer; posting reads them positive, a POS note's too.</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String, Optional ByVal FechaCorte As Object = Nothing,
                                                 Optional ByVal Cancelados As Boolean = False, Optional ByVal Con_Saldo As Boolean = False, Optional ByVal Todos As Boolean = False,
                                                 Optional ByVal Cabecera As Boolean = True, Optional ByVal Detallado As Boolean = False, Optional ByVal Pos As Boolean = False,
                                                 Optional ByVal Firmado As Boolean = False) As DataTable
        Dim saldo = If(Con_Saldo, " WHERE a.saldo <> 0", If(Cancelados, " WHERE a.saldo = 0", ""))
        Return Datos.Booleano(Datos.Tabla("SELECT a.*, (SELECT " & Voucher_BL.Comprobante & " FROM voucher v WHERE v.idvoucher = a.idvoucher_cobranza) AS cobranza FROM (SELECT a.*, x.flag_pos, x.flag_notacredito, x.porcentaje_impuesto AS porc_impuesto, x.flag_percepcion, x.importe_percepcion, s.centro_costo, 0 AS puntos_aplicados, " &
                           "COALESCE((SELECT MAX(y.idvoucher_cobranza) FROM movimiento_documento y WHERE y.idtransaccion = a.idtransaccion AND y.codigo_estado <> '05'), " &
                           "(SELECT MAX(z.idvoucher_cobranza) FROM movimiento_caja_venta z WHERE z.idtransaccion = a.idtransaccion), 0) AS idvoucher_cobranza, " &
                           "COALESCE((SELECT MAX(z.idvoucher_cobranza) FROM movimiento_caja_venta z WHERE z.idtransaccion = a.idtransaccion), 0) AS idvoucher_cobranza_caja, " &
                           "COALESCE((SELECT k.flag_cerrado FROM libro_contable_cierre k JOIN libro_contable_detalle l ON l.codigo_libro = k.codigo_libro " &
                           "AND l.concepto = 'REGISTRO DE VENTAS' WHERE k.anio = EXTRACT(YEAR FROM a.fecha_documento) AND k.mes = EXTRACT(MONTH FROM a.fecha_documento) LIMIT 1), 'N') AS flag_periodo_cerrado FROM (" &
                           If(Firmado, CarteraFirmada, If(Pos, CarteraContable, Cartera)) & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_documento") & Datos.Filtro(Filtro) & ") a" & saldo & ") a " &
                           "JOIN cabecera_documento x ON x.idtransaccion = a.idtransaccion LEFT JOIN m_sucursales s ON s.idsucursal = x.idsucursal) a ORDER BY a.fecha_documento DESC, a.idtransaccion DESC",
                           "@ini", FechaIni, "@fin", FechaFin), "ok")
    End Function

    ''' <summary>Documents sold on credit, with the collections of the period to account for (not a letters' exchange, idfinanciamiento, which 307 posts).</summary>
    Public Shared Function Listar_Todos_Cabecera_Credito(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' With what its list (ContabilizarVentasCredito) shows: the document, its person, the collection's currency (mon) and branch's cost centre, and the unticked mark;
        ' codigo_moneda is the document's, which voucherCobranza's receivable and voucher follow (its cash line the payment's).
        Dim lista = Movimientos.Replace(" a.codigo_moneda, a.importe,", " h.codigo_moneda, a.importe,").Replace("SELECT a.idtransaccion,", "SELECT c.abreviado || ' ' || h.documento AS doc, c.abreviado, p.persona, p.numero_identidad, h.fecha_documento, " &
            "h.fecha_documento AS fecha_venta, mo.abreviado AS mon, a.importe AS importe_total, a.importe_mn AS importe_total_soles, a.importe_me AS importe_total_dolares, " &
            "s.centro_costo, 'N' AS ok, (SELECT " & Voucher_BL.Comprobante & " FROM voucher v WHERE v.idvoucher = a.idvoucher_cobranza) AS comprobante_cobranza, a.idtransaccion,").Replace(" WHERE a.codigo_estado <> '05'", " LEFT JOIN persona p ON p.idpersona = h.idpersona " &
            "LEFT JOIN moneda mo ON mo.codigo_moneda = a.codigo_moneda LEFT JOIN m_sucursales s ON s.idsucursal = h.idsucursal WHERE a.codigo_estado <> '05'")
        Return Datos.Booleano(Datos.Tabla(lista & " AND h.codigo_forpag <> '001' AND h.flag_pos = 'N' AND a.idfinanciamiento = 0" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_cobranza") & Datos.Filtro(Filtro) &
                           " ORDER BY a.fecha_cobranza, a.idtransaccion", "@ini", FechaIni, "@fin", FechaFin), "ok")
    End Function

    ''' <summary>Lines of the document, with the sales account of the product's accounting line in the plan of the document's year
    ''' (cuenta_vta) and no account of the line's own (cuenta), which posting the sales reads; a product without a parent is its own parent
    ''' (codigo_padre, producto_padre) and without colour or size has '', as the Detallado print groups the lines by them as text; cajas and
    ''' botellas are 0, for Reg. Doc. Ventas to split the quantity into.</summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdTransaccion As Object) As DataTable
        Return Datos.Tabla("SELECT a.idtransaccion, a.secuencia, a.codigo_producto, COALESCE(a.producto, p.producto) AS producto, p.codigo_unimed, a.cantidad, a.cantidad_regalo, " &
                           "a.precio_unitario, a.porcentaje_descuento AS porc_descuento, a.importe_descuento AS descuento, a.importe_subtotal, a.importe_subtotal AS importe_subtotal_item, a.importe_impuesto, a.importe_total, " &
                           "a.flag_inafecto, a.costo_unitario, a.idtransaccion_percepcion, r.documento, r.fecha_documento, a.porc_percepcion, a.importe_percepcion, " &
                           "(SELECT lc.cuenta_vta FROM linea_contable_cuenta lc JOIN cabecera_documento h ON h.idtransaccion = a.idtransaccion WHERE lc.tipo_producto = p.tipo_producto " &
                           "AND lc.idplancontable = (SELECT MAX(pc.idplancontable) FROM plan_contable pc WHERE pc.anio = EXTRACT(YEAR FROM h.fecha_documento))) AS cuenta_vta, " &
                           "CAST('' AS varchar(20)) AS cuenta, a.codigo_producto AS codigo, COALESCE(a.producto, p.producto) AS descripcion, CAST('PRODUCTO' AS varchar(20)) AS tipo, " &
                           "CAST('' AS varchar(20)) AS partida, 0 AS codigo_concepto, CAST('' AS varchar(20)) AS mensualidad, 0 AS anio_afiliado, 0 AS mes_afiliado, CAST('' AS varchar(20)) AS placa_afiliado, (SELECT h.idalmacen FROM cabecera_documento h WHERE h.idtransaccion = a.idtransaccion) AS idalmacen, " &
                           "um.unidad_medida, CAST('' AS varchar(200)) AS glosa, COALESCE(p.codigo_padre, a.codigo_producto) AS codigo_padre, COALESCE(p.producto_padre, a.producto, p.producto) AS producto_padre, COALESCE(p.color, '') AS color, COALESCE(p.color, '') AS codigo_color, COALESCE(p.talla, '') AS talla, CAST(NULL AS varchar(200)) AS producto2, a.codigo_unimed_sunat, 'N' AS flag_titulo, 'N' AS flag_promocion, 0 AS precio_titulo, CAST(NULL AS varchar(20)) AS numero_guia, 0 AS idkardex, 0 AS cajas, 0 AS botellas " &
                           "FROM detalle_documento a " &
                           "LEFT JOIN producto p ON p.codigo_producto = a.codigo_producto LEFT JOIN unidad_medida um ON um.codigo_unimed = p.codigo_unimed LEFT JOIN cabecera_documento r ON r.idtransaccion = a.idtransaccion_percepcion WHERE a.idtransaccion = @id ORDER BY a.secuencia",
                           "@id", CInt(Val(If(IdTransaccion, 0))))
    End Function

    ''' <summary>The document's collections, with the columns the collection dialog of the sales screens (CobranzaDocumento) fills in its
    ''' payments, as the register's payments (DocumentoVenta_BL.Movimientos) have them.</summary>
    Public Shared Function Listar_Todos_Movimientos(ByVal IdTransaccion As Object) As DataTable
        Return Datos.Tabla(Movimientos.Replace(" FROM movimiento_documento a", ", a.movimiento AS secuencia_movimiento, f.forma_pagoventa, f.abreviado, a.importe AS importe_total, " &
            "a.idtransaccion_notacredito, a.fecha_emision_cheque, a.fecha_cobranza_cheque, CAST('' AS varchar(2)) AS codigo_moneda_cheque, CAST('' AS varchar(50)) AS nc_documento, " &
            "CAST(NULL AS timestamp) AS nc_fecha, CAST(0 AS numeric(18,2)) AS nc_importe_total, CAST(0 AS numeric(18,2)) AS nc_saldo, CAST(0 AS numeric(18,2)) AS nc_diferencia, " &
            "CAST('' AS varchar(50)) AS nc_origen, 0 AS codigo_movimiento_caja_ref, 0 AS codigo_transaccion_ref, CAST('N' AS varchar(1)) AS flag_nc_otro_pos, " &
            "CAST('' AS varchar(50)) AS gift_card, CAST(NULL AS timestamp) AS gift_fecha, CAST(0 AS numeric(18,2)) AS gift_importe_total, CAST(0 AS numeric(18,2)) AS gift_saldo, " &
            "CAST(0 AS numeric(18,2)) AS gift_diferencia, 0 AS tarjeta_cuotas, f.flag_pagocredito AS flag_credito, f.flag_gift_card, f.flag_vale, f.flag_venta_personal, " &
            "CAST('N' AS varchar(1)) AS flag_cancelacion_auto, h.flag_pos FROM movimiento_documento a") &
            " AND a.idtransaccion = @id ORDER BY a.movimiento", "@id", CInt(Val(If(IdTransaccion, 0))))
    End Function

    Public Shared Function ListaTodosMovimientosPorOD(ByVal IdDistribucion As Object) As DataTable
        Return Datos.Tabla(Movimientos & " AND a.iddistribucion = @id ORDER BY a.idtransaccion, a.movimiento", "@id", CInt(Val(If(IdDistribucion, 0))))
    End Function

    ''' <summary>The collections of the period (of the seller's documents, or collected by the seller), as Comisiones sums them: a credit note's
    ''' movement (the note taken into letters) negative.</summary>
    Public Shared Function ListaTodosMovimientosPorFechas(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal IdVendedor As Object) As DataTable
        Return Datos.Tabla(Negativa(Movimientos, "c.flag_notacredito = 'S'") & " AND (@v = 0 OR a.idvendedor = @v OR h.idvendedor = @v)" & Pedidos_BL.Periodo(FechaIni, FechaFin) & " ORDER BY a.fecha",
                           "@ini", FechaIni, "@fin", FechaFin, "@v", CInt(Val(If(IdVendedor, 0))))
    End Function

    ''' <summary>The document with its lines and collections; an empty entity when there is none.</summary>
    Public Shared Function Obtener_Cabecera(ByVal IdTransaccion As Object) As Documento_Transaccion_BE
        Dim BE = Obtener_Cabecera_Light(IdTransaccion)
        If BE.IdTransaccion = 0 Then Return BE
        BE.Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)
        For Each r As DataRow In Datos.Tabla("SELECT a.*, a.porcentaje_descuento AS porc_descuento, a.importe_descuento AS descuento FROM detalle_documento a WHERE a.idtransaccion = @id ORDER BY a.secuencia", "@id", BE.IdTransaccion).Rows
            BE.Detalles.Add(Datos.Llenar(r, New Documento_Transaccion_BE.DetalleBE))
        Next
        BE.Movimientos = Datos.Lista(Of Documento_Transaccion_BE.MovimientoBE)("SELECT * FROM movimiento_documento WHERE idtransaccion = @id ORDER BY movimiento", "@id", BE.IdTransaccion)
        Return BE
    End Function

    Public Shared Function Obtener_Cabecera_Light(ByVal IdTransaccion As Object) As Documento_Transaccion_BE
        Return If(Datos.Obtener(Of Documento_Transaccion_BE)("SELECT a.*, a.importe_impuesto AS importe_igv, a.porcentaje_impuesto AS porc_impuesto, a.documento_ref AS documento_referencia, " &
                  "a.idtransaccion_referencia AS idtransaccion_origen, a.nombre, a.identidad AS RucCliente, a.porcentaje_descuento AS porc_descuento FROM cabecera_documento a WHERE a.idtransaccion = @id",
                  "@id", CInt(Val(If(IdTransaccion, 0)))), New Documento_Transaccion_BE)
    End Function

    Public Shared Function Obener_Id_Transaccion(ByVal Codigo_Documento As Object, ByVal Numero_Serie As Object, ByVal Numero_Documento As Object) As Integer
        Return CInt(Val(If(Datos.Escalar("SELECT idtransaccion FROM cabecera_documento WHERE codigo_documento = @d AND numero_serie = @s AND numero_documento = @n AND codigo_estado <> '05'",
                                         "@d", CStr(Codigo_Documento), "@s", CInt(Val(If(Numero_Serie, 0))), "@n", CInt(Val(If(Numero_Documento, 0)))), 0)))
    End Function

    ''' <summary>Records the document with its lines and collections (and the stock exit, when a kardex is given), a credit note marked as one
    ''' (flag_notacredito, as the register marks its own); returns its id.</summary>
    Public Shared Function Nuevo(ByVal BE As Documento_Transaccion_BE, Optional ByVal BE_Vou As Voucher_BE = Nothing, Optional ByVal BE_Kardex As Kardex_BE = Nothing,
                                 Optional ByVal BEMovimientos As List(Of Documento_Transaccion_BE.MovimientoBE) = Nothing, Optional ByVal BE_Kardex2 As Object = Nothing,
                                 Optional ByVal Otro As Object = Nothing) As Integer
        Using l As New Datos.Lote()
            If BE.IdEmpresa = 0 Then BE.IdEmpresa = Datos.IdEmpresa()
            If BE.IdSucursal = 0 Then BE.IdSucursal = Datos.IdSucursal()
            If BE.Numero_Documento = 0 Then
                BE.Numero_Documento = CInt(l.Escalar("SELECT COALESCE(MAX(numero_documento), 0) + 1 FROM cabecera_documento WHERE codigo_documento = @d AND numero_serie = @s",
                                                     "@d", BE.Codigo_Documento, "@s", BE.Numero_Serie))
            End If
            If String.IsNullOrEmpty(BE.Codigo_Estado) Then BE.Codigo_Estado = "01"
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            If BE_Vou IsNot Nothing AndAlso BE_Vou.IdVoucher > 0 Then BE.IdVoucher = BE_Vou.IdVoucher
            BE.IdTransaccion = l.Insertar("INSERT INTO cabecera_documento (idempresa, idsucursal, idalmacen, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, " &
                "fecha_vencimiento, idpersona, tipo_persona, nombre, identidad, tipo_identidad_sunat, direccion, direccion_entrega, codigo_moneda, tipo_cambio, codigo_forpag, " &
                "porcentaje_impuesto, importe_subtotal, importe_impuesto, importe_descuento, importe_inafecto, importe_total, porcentaje_descuento, codigo_estado, codigo_banco, cuenta_banco, " &
                "idvendedor, documento_ref, idtransaccion_referencia, glosa, comentario, idvoucher, iddistribucion, idproyecto, numero_unico, flag_afecta_inventario, flag_consignacion, " &
                "flag_pos, flag_notacredito, flag_enviado, flag_percepcion, importe_percepcion, usuario_creacion, maquina_creacion, idauditoria, autorizacion, numero_establecimiento, numero_punto_emision, fecha_entrega, flag_precio_imponible, importe_afecto, importe_transporte, " &
                "flagventainafecta, flagtransferenciagratuita, codigo_motivo, idmovimiento, modo_impresion, referencia, flag_igv_diferido, porc_percepcion, idpromocion, idcanal, " &
                "motivo_sunat, codigotiponota, codigo_documento_ref) VALUES (@IdEmpresa, @IdSucursal, @IdAlmacen, @Codigo_Documento, @Numero_Serie, @Numero_Documento, " &
                "@doc, @Fecha_Documento, @Fecha_Vencimiento, @IdPersona, @Tipo_Persona, @Nombre, @RucCliente, @Tipo_Identidad_Sunat, @Direccion, @Direccion_Entrega, @Codigo_Moneda, " &
                "@Tipo_Cambio, @Codigo_ForPag, @Porc_Impuesto, @Importe_SubTotal, @Importe_IGV, @Importe_Descuento, @Importe_Inafecto, @Importe_Total, @Porc_Descuento, @Codigo_Estado, " &
                "@Codigo_Banco, @Cuenta_Banco, @IdVendedor, @Documento_Referencia, @IdTransaccion_Origen, @Glosa, @Comentario, @IdVoucher, @IdDistribucion, @IdProyecto, @Numero_Unico, " &
                "COALESCE(@Flag_Afecta_Inventario, 'N'), COALESCE(@Flag_consignacion, 'N'), 'N', (SELECT COALESCE(MAX(flag_notacredito), 'N') FROM documento WHERE codigo_documento = @Codigo_Documento), 'N', COALESCE(@flag_percepcion, 'N'), @importe_percepcion, @usuario, @maquina, @IdAuditoria, @Autorizacion, @Numero_Establecimiento, @Numero_Punto_Emision, " &
                "@Fecha_Entrega, @Flag_Precio_Imponible, @Importe_SubTotal, @Importe_transporte, @FlagVentaInafecta, @FlagTransferenciaGratuita, @Codigo_motivo, @Idmovimiento, @modo_impresion, " &
                "@Referencia, @Flag_IGV_Diferido, @porc_percepcion, @idpromocion, @idcanal, @Glosa_SUNAT, @CodigoTipoNota, @Codigo_Documento_Referencia_SUNAT)",
                Datos.DeBE(BE, "@doc", Format(BE.Numero_Serie, "000") & "-" & BE.Numero_Documento, "@usuario", Datos.Usuario(), "@maquina", Environment.MachineName))
            Lineas(l, BE, BEMovimientos)
            ' The series moves on to the number used, as the POS sale's does.
            Documento_Serie_BL.Avanzar(l, BE.Codigo_Documento, BE.Numero_Serie, BE.Numero_Documento)
            l.Confirmar()
        End Using
        If BE_Kardex IsNot Nothing Then
            BE_Kardex.Idtransaccion = BE.IdTransaccion
            BE.IdKardex = Kardex_BL.Nuevo(BE_Kardex, Nothing, Nothing, Nothing, Nothing)
            Datos.Ejecutar("UPDATE cabecera_documento SET idkardex = @k WHERE idtransaccion = @id", "@k", BE.IdKardex, "@id", BE.IdTransaccion)
            ' The goods exit made by the invoice is invoiced with it: no guide left to invoice; its lines (a credit note's return too), which the screens give no cost,
            ' move at the unit cost of the document's lines, as the quick sale's exit does.
            Datos.Ejecutar("UPDATE detalle_kardex SET cantidad_facturada = cantidad, costo_movimiento = COALESCE(cantidad * (SELECT MAX(x.costo_unitario) FROM detalle_documento x " &
                           "WHERE x.idtransaccion = @id AND x.codigo_producto = detalle_kardex.codigo_producto), costo_movimiento) WHERE idkardex = @k", "@k", BE.IdKardex, "@id", BE.IdTransaccion)
            ' Then, in soles and in dollars, an exit leaves at its warehouse's average (its entries'), as a consignment's and a transfer's lines take it, whatever
            ' the document's rate, or, in a warehouse with no entry of the product, at its average over all warehouses; a credit note's return at the cost its
            ' invoice's exit took the goods out at.
            For Each col In {"costo_movimiento", "costo_movimientod"}
                Datos.Ejecutar(Kardex_BL.Recostar(col), "@k", BE.IdKardex, "@ref", BE.IdTransaccion_Origen, "@a", BE_Kardex.IdAlmacen)
            Next
            ' A consignment's automatic return (idkardex_consignacion), saved before the sale without cost, comes back at the unit cost its consignment's lines
            ' (the sale's lines' idkardex) went out at, in soles and in dollars, as Liquidación de Consignaciones' return does.
            If BE_Kardex.Idkardex_consignacion > 0 Then
                Datos.Ejecutar("UPDATE detalle_kardex SET (costo_movimiento, costo_movimientod) = (SELECT COALESCE(detalle_kardex.cantidad * MAX(c.costo_movimiento / NULLIF(c.cantidad, 0)), " &
                               "detalle_kardex.costo_movimiento), COALESCE(detalle_kardex.cantidad * MAX(c.costo_movimientod / NULLIF(c.cantidad, 0)), detalle_kardex.costo_movimientod) " &
                               "FROM detalle_documento x JOIN detalle_kardex c ON c.idkardex = x.idkardex AND c.codigo_producto = x.codigo_producto " &
                               "WHERE x.idtransaccion = @id AND x.codigo_producto = detalle_kardex.codigo_producto) WHERE idkardex = @r", "@r", BE_Kardex.Idkardex_consignacion, "@id", BE.IdTransaccion)
            End If
            Datos.Ejecutar(Pedidos_BL.EstadoDeKardex, "@k", BE.IdKardex)
        End If
        Return BE.IdTransaccion
    End Function

    ''' <summary>The same save for the online orders; with EnvioMQ (an EnviarColaMQ of 008, taken as Object since 008 refers to
    ''' this project) the document is also queued (QUEUE_MQ, as Kardex_BL queues its documents) and marked as sent.</summary>
    Public Shared Function Nuevo_Online(ByVal BE As Documento_Transaccion_BE, ByVal BE_Vou As Voucher_BE, ByVal BE_Kardex As Kardex_BE,
                                        ByVal BEMovimientos As List(Of Documento_Transaccion_BE.MovimientoBE), ByVal Otro As Object, ByVal EnvioMQ As Object) As Integer
        Dim id = Nuevo(BE, BE_Vou, BE_Kardex, BEMovimientos)
        If EnvioMQ IsNot Nothing AndAlso id > 0 Then
            Dim ds As New DataSet("documento")
            ds.Tables.Add(Datos.Tabla(CarteraGuardada & " AND a.idtransaccion = @id) a", "@id", id)) : ds.Tables(0).TableName = "cabecera"
            ds.Tables.Add(Listar_Todos_Detalles(id)) : ds.Tables(1).TableName = "detalle"
            Kardex_BL.Encolar("DOCUMENTO_VENTA", ds.GetXml(), CStr(id))
            Datos.Ejecutar("UPDATE cabecera_documento SET flag_enviado = 'S' WHERE idtransaccion = @id", "@id", id)
        End If
        Return id
    End Function

    Public Shared Function Actualiza(ByVal BE As Documento_Transaccion_BE, Optional ByVal BE_Vou As Voucher_BE = Nothing, Optional ByVal BE_Kardex As Kardex_BE = Nothing,
                                     Optional ByVal BEMovimientos As List(Of Documento_Transaccion_BE.MovimientoBE) = Nothing) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            Dim n = l.Ejecutar("UPDATE cabecera_documento SET fecha_documento = @Fecha_Documento, fecha_vencimiento = @Fecha_Vencimiento, idpersona = @IdPersona, nombre = @Nombre, " &
                "identidad = @RucCliente, direccion = @Direccion, direccion_entrega = @Direccion_Entrega, codigo_moneda = @Codigo_Moneda, tipo_cambio = @Tipo_Cambio, " &
                "codigo_forpag = @Codigo_ForPag, porcentaje_impuesto = @Porc_Impuesto, importe_subtotal = @Importe_SubTotal, importe_impuesto = @Importe_IGV, " &
                "importe_descuento = @Importe_Descuento, importe_inafecto = @Importe_Inafecto, importe_total = @Importe_Total, idvendedor = @IdVendedor, glosa = @Glosa, " &
                "comentario = @Comentario, documento_ref = @Documento_Referencia, iddistribucion = @IdDistribucion, importe_percepcion = @importe_percepcion, idauditoria = @IdAuditoria, " &
                "fecha_entrega = @Fecha_Entrega, flag_precio_imponible = @Flag_Precio_Imponible, importe_afecto = @Importe_SubTotal, importe_transporte = @Importe_transporte, " &
                "flagventainafecta = @FlagVentaInafecta, flagtransferenciagratuita = @FlagTransferenciaGratuita, codigo_motivo = @Codigo_motivo, idmovimiento = @Idmovimiento, " &
                "modo_impresion = @modo_impresion, referencia = @Referencia, flag_igv_diferido = @Flag_IGV_Diferido, porc_percepcion = @porc_percepcion, idpromocion = @idpromocion " &
                "WHERE idtransaccion = @IdTransaccion", Datos.DeBE(BE))
            Servir(l, BE.IdTransaccion, -1)
            ' The lines keep the guide each comes from, which the screen edits them without.
            Dim guias = l.Tabla("SELECT secuencia, codigo_producto, idkardex FROM detalle_documento WHERE idtransaccion = @id AND idkardex > 0", "@id", BE.IdTransaccion)
            l.Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @id", "@id", BE.IdTransaccion)
            If BEMovimientos IsNot Nothing Then l.Ejecutar("DELETE FROM movimiento_documento WHERE idtransaccion = @id", "@id", BE.IdTransaccion)
            Lineas(l, BE, BEMovimientos)
            For Each r As DataRow In guias.Rows
                l.Ejecutar("UPDATE detalle_documento SET idkardex = @k WHERE idtransaccion = @id AND secuencia = @s AND codigo_producto = @p AND idkardex = 0",
                           "@k", r("idkardex"), "@id", BE.IdTransaccion, "@s", r("secuencia"), "@p", r("codigo_producto"))
            Next
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Private Shared Sub Lineas(ByVal l As Datos.Lote, ByVal BE As Documento_Transaccion_BE, ByVal BEMovimientos As List(Of Documento_Transaccion_BE.MovimientoBE))
        Dim s = 0
        If BE.Detalles IsNot Nothing Then
            For Each d In BE.Detalles
                s += 1
                ' Each line keeps its product's unit cost at the sale (the product view's average, as the register's lines get it), which the sales analyses read;
                ' a credit note's line the cost its referenced sale's line went out at, which its goods come back at
                l.Ejecutar("INSERT INTO detalle_documento (idtransaccion, secuencia, codigo_producto, producto, cantidad, cantidad_regalo, precio_unitario, porcentaje_descuento, " &
                    "importe_descuento, importe_subtotal, importe_impuesto, importe_total, flag_inafecto, idpedido, idtransaccion_percepcion, porc_percepcion, importe_percepcion, codigo_unimed_sunat, idkardex, costo_unitario) VALUES (@id, @s, " &
                    "@Codigo_Producto, @Producto, @Cantidad, @Cantidad_Regalo, @Precio_Unitario, @Porc_Descuento, @Descuento, @Importe_SubTotal, @Importe_Impuesto, @Importe_Total, " &
                    "COALESCE(@Flag_Inafecto, 'N'), @idpedido, @idtransaccion_percepcion, @Porc_Percepcion, @Importe_Percepcion, @Codigo_UniMed_SUNAT, @idkardex, " &
                    "COALESCE((SELECT MAX(o.costo_unitario) FROM detalle_documento o WHERE o.idtransaccion = @ref AND o.codigo_producto = CAST(@Codigo_Producto AS varchar)), " &
                    "(SELECT costo_unitario FROM busqueda_producto WHERE codigo_producto = CAST(@Codigo_Producto AS varchar)), 0))", Datos.DeBE(d, "@id", BE.IdTransaccion, "@s", s, "@ref", BE.IdTransaccion_Origen))
            Next
            ' The order's lines invoiced are served: the document points at its order.
            Servir(l, BE.IdTransaccion, 1)
            l.Ejecutar("UPDATE cabecera_documento SET idpedido = (SELECT MAX(idpedido) FROM detalle_documento WHERE idtransaccion = @id) WHERE idtransaccion = @id AND " &
                       "EXISTS (SELECT 1 FROM detalle_documento WHERE idtransaccion = @id AND idpedido <> 0)", "@id", BE.IdTransaccion)
        End If
        Dim movs = If(BEMovimientos, BE.Movimientos)
        If movs IsNot Nothing Then
            For Each m In movs
                m.idtransaccion = BE.IdTransaccion
                GrabarMovimiento(l, m)
            Next
            ' A sale collected when it is made (its payment forms, a paid web order) is settled as its later collections settle it.
            If movs.Count > 0 Then Documento_Caja_BL.Saldar(l, BE.IdTransaccion)
        End If
    End Sub

    ''' <summary>Adds (Signo 1) or takes back (-1) the document's quantities to the served quantities of the order lines it invoices.</summary>
    Private Shared Sub Servir(ByVal l As Datos.Lote, ByVal IdTransaccion As Integer, ByVal Signo As Integer)
        l.Ejecutar("UPDATE pedido_detalle SET cantidad_atendida = cantidad_atendida + @signo * x.cantidad FROM (SELECT idpedido, codigo_producto, SUM(cantidad) AS cantidad " &
                   "FROM detalle_documento WHERE idtransaccion = @id AND idpedido <> 0 GROUP BY idpedido, codigo_producto) x WHERE pedido_detalle.idpedido = x.idpedido " &
                   "AND pedido_detalle.codigo_producto = x.codigo_producto", "@id", IdTransaccion, "@signo", Signo)
        l.Ejecutar(Pedidos_BL.Estado & "(SELECT idpedido FROM detalle_documento WHERE idtransaccion = @id AND idpedido <> 0)", "@id", IdTransaccion)
    End Sub

    Private Shared Sub GrabarMovimiento(ByVal l As Datos.Lote, ByVal m As Documento_Transaccion_BE.MovimientoBE)
        l.Ejecutar("INSERT INTO movimiento_documento (idtransaccion, movimiento, fecha, fecha_cobranza, codigo_forma_pagoventa, codigo_moneda, importe, importe_mn, importe_me, " &
            "tipo_cambio, importe_retenido, codigo_banco, cuenta_banco, numero_cheque, banco_cheque, glosa, documento_referencia, iddistribucion, idliquidacion, idfinanciamiento, flag_contabilizado, flag_retencion, codigo_estado, idauditoria) " &
            "SELECT @id, COALESCE(MAX(movimiento), 0) + 1, COALESCE(@fecha, CURRENT_TIMESTAMP), COALESCE(CAST(@fc AS timestamp), @fecha, CURRENT_TIMESTAMP), @codigo_forma_pagoventa, " &
            "@codigo_moneda, @importe, COALESCE(NULLIF(@importe_mn, 0), @importe), COALESCE(NULLIF(@importe_me, 0), @importe), @tipo_cambio, @importe_retenido, @codigo_banco, @cuenta_banco, @numero_cheque, @banco_cheque, @glosa, @documento_referencia, @iddistribucion, " &
            "@idliquidacion, @idfinanciamiento, 'N', COALESCE(@flag_retencion, 'N'), COALESCE(@codigo_estado, '01'), @idauditoria FROM movimiento_documento WHERE idtransaccion = @id",
            Datos.DeBE(m, "@id", m.idtransaccion, "@fc", If(IsDate(m.fecha_cobranza), CDate(m.fecha_cobranza), Nothing)))
    End Sub

    ''' <summary>Records the collections given (route liquidation, Ver Cancelacion): each on its document, whose amount collected and
    ''' state follow (Documento_Caja_BL.Saldar, as a collection of Facturacion leaves them).</summary>
    Public Shared Function registraMovimientos(ByVal Lista As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Using l As New Datos.Lote()
            For Each m In Lista
                GrabarMovimiento(l, m)
            Next
            For Each id In Lista.Select(Function(m) m.idtransaccion).Distinct()
                Documento_Caja_BL.Saldar(l, id)
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Shared Function EliminaMovimiento(ByVal IdTransaccion As Object, ByVal Movimiento As Object) As Boolean
        Dim id = CInt(Val(If(IdTransaccion, 0)))
        Using l As New Datos.Lote()
            Dim n = l.Ejecutar("UPDATE movimiento_documento SET codigo_estado = '05' WHERE idtransaccion = @id AND movimiento = @m",
                               "@id", id, "@m", CInt(Val(If(Movimiento, 0))))
            Documento_Caja_BL.Saldar(l, id)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>The live movements (collections, refinancing) of the letters of the credit IdTransaccion (credito_documento), as Reg. Letras x Cobrar
    ''' asks it with the credit's id to lock a credit so used; Movimiento (not 0) one movement number.</summary>
    Public Shared Function Contar_Registro_Movimientos(ByVal Movimiento As Object, ByVal IdTransaccion As Object) As Integer
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM movimiento_documento m JOIN credito_documento cd ON cd.idtransaccion = m.idtransaccion WHERE cd.idcredito = @id " &
                                  "AND m.codigo_estado <> '05' AND (@m = 0 OR m.movimiento = @m)", "@id", CInt(Val(If(IdTransaccion, 0))), "@m", CInt(Val(If(Movimiento, 0)))))
    End Function

    ''' <summary>The document's live collections.</summary>
    Private Shared Function Cobranzas(ByVal IdTransaccion As Integer) As Integer
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM movimiento_documento WHERE idtransaccion = @id AND codigo_estado <> '05'", "@id", IdTransaccion))
    End Function

    ''' <summary>The same from a list screen, which gives the id and the audit trail only.</summary>
    Public Shared Function Anula(ByVal IdTransaccion As Object, ByVal IdAuditoria As Object) As Boolean
        If CInt(Val(If(IdTransaccion, 0))) = 0 Then Return False
        Return Anula(IdTransaccion, IdAuditoria, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Function

    Public Shared Function eliminar(ByVal IdTransaccion As Object) As Boolean
        Return Elimina(IdTransaccion, Nothing, Nothing)
    End Function

    ''' <summary>Annuls the document (and its collections), giving back the guides it invoiced; a document with collections received, posted or not, cannot be annulled.</summary>
    Public Shared Function Anula(ByVal IdTransaccion As Object, ByVal IdAuditoria As Object, ByVal Doc As Object, ByVal IdVoucher As Object, ByVal IdAuditoria_Vou As Object,
                                 ByVal IdKardex As Object, ByVal IdAuditoria_Kardex As Object, ByVal Opcion As Object, ByVal Motivo As Object) As Boolean
        Dim id = CInt(Val(If(IdTransaccion, 0)))
        If Cobranzas(id) > 0 Then Return False
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION", CStr(If(Motivo, "")))
            Kardex_BL.DevolverGuias(l, id)
            If CStr(l.Escalar("SELECT codigo_estado FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)) <> "05" Then Servir(l, id, -1)
            l.Ejecutar("UPDATE cabecera_documento SET codigo_estado = '05', motivo_anulacion = @m, idauditoria = @aud WHERE idtransaccion = @id",
                       "@m", CStr(If(Motivo, "")), "@aud", aud, "@id", id)
            l.Ejecutar("UPDATE movimiento_documento SET codigo_estado = '05' WHERE idtransaccion = @id", "@id", id)
            If CInt(Val(If(IdKardex, 0))) > 0 Then
                ' The goods the document moved go back to the stock (Kardex_BL.Anula's way), once: an annulled kardex moves none; a consignment's
                ' sale annuls with its exit the return it made of the consigned goods (idkardex_consignacion), which stay consigned.
                For Each k As DataRow In l.Tabla("SELECT idkardex FROM kardex WHERE idkardex = @k UNION SELECT idkardex_consignacion FROM kardex WHERE idkardex = @k AND idkardex_consignacion > 0",
                                                 "@k", CInt(Val(IdKardex))).Rows
                    Kardex_BL.Saldos(l, CInt(k(0)), -1)
                    l.Ejecutar("UPDATE kardex SET codigo_estado = '05' WHERE idkardex = @k", "@k", CInt(k(0)))
                Next
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Deletes a document never used (no collections): its lines, its stock movement.</summary>
    Public Shared Function Elimina(ByVal IdTransaccion As Object, ByVal IdVoucher As Object, ByVal IdKardex As Object) As Boolean
        Dim id = CInt(Val(If(IdTransaccion, 0)))
        If Cobranzas(id) > 0 Then Return False
        Using l As New Datos.Lote()
            Kardex_BL.DevolverGuias(l, id)
            If CStr(l.Escalar("SELECT codigo_estado FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)) <> "05" Then Servir(l, id, -1)
            l.Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @id", "@id", id)
            l.Ejecutar("DELETE FROM movimiento_documento WHERE idtransaccion = @id", "@id", id)
            If CInt(Val(If(IdKardex, 0))) > 0 Then
                Kardex_BL.Saldos(l, CInt(Val(IdKardex)), -1)
                l.Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", CInt(Val(IdKardex)))
                l.Ejecutar("DELETE FROM kardex WHERE idkardex = @k", "@k", CInt(Val(IdKardex)))
            End If
            Dim n = l.Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Public Shared Sub actualizaVoucher(ByVal IdTransaccion As Object, ByVal IdVoucher As Object)
        Datos.Ejecutar("UPDATE cabecera_documento SET idvoucher = @v, flag_contabilizado = 'S' WHERE idtransaccion = @id", "@v", CInt(Val(If(IdVoucher, 0))), "@id", CInt(Val(If(IdTransaccion, 0))))
    End Sub

    Public Shared Sub actualizaVoucherCobranza(ByVal IdTransaccion As Object, ByVal Secuencia As Object, ByVal IdVoucher As Object, ByVal Fecha As Object)
        Datos.Ejecutar("UPDATE movimiento_documento SET idvoucher_cobranza = @v, flag_contabilizado = 'S' WHERE idtransaccion = @id AND (movimiento = @s OR @s = 0)",
                       "@v", CInt(Val(If(IdVoucher, 0))), "@id", CInt(Val(If(IdTransaccion, 0))), "@s", CInt(Val(If(Secuencia, 0))))
        ' A point-of-sale sale has no collections: its register's payments keep the voucher of the whole document (Secuencia 0), not one of a collection posted alone.
        Datos.Ejecutar("UPDATE movimiento_caja_venta SET idvoucher_cobranza = @v WHERE idtransaccion = @id AND @s = 0", "@v", CInt(Val(If(IdVoucher, 0))), "@id", CInt(Val(If(IdTransaccion, 0))),
                       "@s", CInt(Val(If(Secuencia, 0))))
    End Sub

    Public Shared Sub actualizaVoucherCobranzaCredito(ByVal IdTransaccion As Object, ByVal Movimiento As Object, ByVal IdVoucher As Object, ByVal Fecha_Cobranza As Object)
        actualizaVoucherCobranza(IdTransaccion, Movimiento, IdVoucher, Fecha_Cobranza)
    End Sub

    ''' <summary>True when the collection was already accounted for.</summary>
    Public Shared Function ObtenerFecha(ByVal IdTransaccion As Object, ByVal Fecha_Cobranza As Object, ByVal Movimiento As Object) As Boolean
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM movimiento_documento WHERE idtransaccion = @id AND movimiento = @m AND flag_contabilizado = 'S'",
                                  "@id", CInt(Val(If(IdTransaccion, 0))), "@m", CInt(Val(If(Movimiento, 0))))) > 0
    End Function

    ''' <summary>The document (other than annulled) that refers to this one, e.g. its credit note; "" when none.</summary>
    Public Shared Function Obener_Documento_Referencia_de_un_Documento(ByVal IdTransaccion As Object) As String
        Return CStr(If(Datos.Escalar("SELECT MIN(documento) FROM cabecera_documento WHERE idtransaccion_referencia = @id AND codigo_estado <> '05'", "@id", CInt(Val(If(IdTransaccion, 0)))), ""))
    End Function

    ''' <summary>The amount for which the credit note was used as payment of other documents; "" when never used.</summary>
    Public Shared Function Verificar_Documento_en_Movimiento_documento(ByVal IdTransaccion As Object) As String
        Dim v = Datos.Escalar("SELECT SUM(importe) FROM movimiento_documento WHERE idtransaccion_notacredito = @id AND codigo_estado <> '05'", "@id", CInt(Val(If(IdTransaccion, 0))))
        Return If(v Is Nothing, "", CStr(v))
    End Function

    ''' <summary>Cuenta Corriente Por Vendedor's list: the seller's documents of the period (not annulled), one row each with its balance in soles
    ''' as the receivables (Estado de Cuentas x Cobrar) give it, so their sum is what the seller's customers owe.</summary>
    Public Shared Function estadoCuentaPorVendedor(ByVal IdVendedor As Object, ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idtransaccion, a.documento, a.fecha_documento, a.persona, a.vendedor, a.importe_saldo_soles AS saldo FROM (" & Cartera &
                           " AND a.idvendedor = @id AND a.codigo_estado <> '05'" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_documento") & Datos.Filtro(Filtro) &
                           ") a) a ORDER BY a.fecha_documento, a.idtransaccion", "@id", CInt(Val(If(IdVendedor, 0))), "@ini", FechaIni, "@fin", FechaFin)
    End Function

    ''' <summary>The kind of sale that the statements print (CONTADO, CREDITO, PROMOCION): every credit term, and a letter of exchange (no payment form), is CREDITO.</summary>
    Private Const FormaPagoCuenta As String = "CASE WHEN a.forma_pago IS NULL OR a.forma_pago LIKE 'CREDITO%' THEN 'CREDITO' ELSE a.forma_pago END AS forma_pago"

    ''' <summary>Cuenta Corriente Por Cliente's list: each document of the period (not annulled) with each of its collections (one row per collection, or one without any),
    ''' each in soles as the receivables count it (a dollar document's at its rate, a credit note's negative), so a document's collections add up to its total less its balance.</summary>
    Public Shared Function estadoCuentaPorPersona(ByVal IdPersona As Object, ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idtransaccion, a.documento, a.fecha_documento, a.persona, a.vendedor, " & FormaPagoCuenta & ", a.importe_total_soles AS importe_total, a.estado, a.importe_saldo_soles AS saldo, mv.fecha_cobranza, " &
            "CASE WHEN dc.flag_notacredito = 'S' THEN -1 ELSE 1 END * CASE WHEN a.codigo_moneda = '02' THEN mv.importe_me * a.tipo_cambio ELSE mv.importe_mn END AS importe_acuenta, " &
            "mv.documento_referencia AS recibo_cobranza FROM (" & Cartera & " AND a.idpersona = @id AND a.codigo_estado <> '05'" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_documento") &
            Datos.Filtro(Filtro) & ") a) a LEFT JOIN documento dc ON dc.codigo_documento = a.codigo_documento " &
            "LEFT JOIN movimiento_documento mv ON mv.idtransaccion = a.idtransaccion AND mv.codigo_estado <> '05' ORDER BY a.fecha_documento, a.idtransaccion, mv.movimiento",
            "@id", CInt(Val(If(IdPersona, 0))), "@ini", FechaIni, "@fin", FechaFin)
    End Function

    ''' <summary>The seller's sales of the period per product (point of sale and wholesale; credit notes take away, their amounts stored negative
    ''' by the register, positive by Reg. Doc. Ventas): units and amounts sold cash (contado), on credit and free (promocion), the product's
    ''' commission per unit (producto.comision) and its units per box (producto.factor); the amounts in soles (a dollar document's at its rate).</summary>
    Public Shared Function ComisionesPorVendedorPorFechas(ByVal IdVendedor As Object, ByVal FechaIni As Date, ByVal FechaFin As Date) As DataTable
        Const Contado = "l.importe_total <> 0 AND COALESCE(f.nro_dias, 0) = 0", Credito = "l.importe_total <> 0 AND f.nro_dias > 0"
        Const Importe = "CASE WHEN s.signo = -1 AND l.importe_total > 0 THEN -1 ELSE 1 END * CASE WHEN c.codigo_moneda = '02' THEN c.tipo_cambio ELSE 1 END * l.importe_total"
        Return Datos.Tabla("SELECT l.codigo_producto, p.producto, p.codigo_unimed, u.unidad_medida, p.comision, p.factor, " &
            "SUM(CASE WHEN " & Contado & " THEN s.signo * l.cantidad ELSE 0 END) AS cantidad_contado, SUM(CASE WHEN " & Credito & " THEN s.signo * l.cantidad ELSE 0 END) AS cantidad_credito, " &
            "SUM(s.signo * (CASE WHEN l.importe_total = 0 THEN l.cantidad ELSE 0 END + COALESCE(l.cantidad_regalo, 0))) AS cantidad_promocion, " &
            "SUM(s.signo * (l.cantidad + COALESCE(l.cantidad_regalo, 0))) AS cantidad_total, SUM(CASE WHEN " & Contado & " THEN " & Importe & " ELSE 0 END) AS importe_contado, " &
            "SUM(CASE WHEN " & Credito & " THEN " & Importe & " ELSE 0 END) AS importe_credito, CAST(0 AS numeric(18,2)) AS importe_promocion, SUM(" & Importe & ") AS importe_total " &
            "FROM cabecera_documento c JOIN (SELECT codigo_documento, CASE WHEN flag_notacredito = 'S' THEN -1 ELSE 1 END AS signo FROM documento WHERE flag_venta = 'S') s " &
            "ON s.codigo_documento = c.codigo_documento JOIN detalle_documento l ON l.idtransaccion = c.idtransaccion LEFT JOIN forma_pago f ON f.codigo_forpag = c.codigo_forpag " &
            "LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto LEFT JOIN unidad_medida u ON u.codigo_unimed = p.codigo_unimed WHERE c.codigo_estado <> '05' " &
            "AND (@v = 0 OR c.idvendedor = @v) AND CAST(c.fecha_documento AS date) BETWEEN @ini AND @fin GROUP BY l.codigo_producto, p.producto, p.codigo_unimed, u.unidad_medida, p.comision, p.factor " &
            "ORDER BY p.producto", "@v", CInt(Val(If(IdVendedor, 0))), "@ini", FechaIni.Date, "@fin", FechaFin.Date)
    End Function

    ''' <summary>Record de Cliente's list: the seller's record per product of the period, as ComisionesPorVendedorPorFechas gives it.</summary>
    Public Shared Function recordPorClientesPorFechas(ByVal IdVendedor As Object, ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        Return ComisionesPorVendedorPorFechas(IdVendedor, CDate(FechaIni), CDate(FechaFin))
    End Function

    ''' <summary>The route's sales to liquidate; Filtro is given SQL over a (document) and j (its distribution order).</summary>
    Public Shared Function liquidacionVentas(ByVal Filtro As String) As DataTable
        Return Datos.Tabla(Cartera & Datos.Filtro(Filtro) & ") a ORDER BY a.idtransaccion")
    End Function

    ''' <summary>The credit notes of the period, the POS ones (flag_pos 'S', noted in the sale's flag_notacredito) with the others, all negative, each with its type (tipo_notacredito).</summary>
    Public Shared Function traerTiposNC(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla(CarteraFirmada.Replace("a.codigo_estado, e.estado", "a.codigo_estado, a.tipo_notacredito, e.estado") & " AND (c.flag_notacredito = 'S' OR a.flag_notacredito = 'S')" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_documento") & Datos.Filtro(Filtro) & ") a ORDER BY a.fecha_documento",
                           "@ini", FechaIni, "@fin", FechaFin)
    End Function

    Public Shared Function VentasFormasPago(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' The change given back (code 000, VUELTO EFECTIVO, negative) is netted into cash; movements of no payment form (canje, compensation) are no payments.
        ' A wholesale document's (flag_pos 'N') payments are its collections (movimiento_documento), the others' those of the register, as Saldar counts them;
        ' each under its own currency at its soles value.
        Return Datos.Tabla("SELECT mv.codigo_forma_pagoventa, f.forma_pagoventa, mv.codigo_moneda, SUM(mv.n) AS cantidad, SUM(mv.importe) AS importe FROM (" &
            "SELECT m.codigo_forma_pagoventa, COALESCE(m.codigo_moneda, c.codigo_moneda) AS codigo_moneda, m.importe_mn AS importe, m.fecha, 1 AS n FROM movimiento_documento m JOIN cabecera_documento c ON c.idtransaccion = m.idtransaccion WHERE m.codigo_estado <> '05' AND c.flag_pos = 'N' " &
            "UNION ALL SELECT CASE m.codigo_forma_pagoventa WHEN '000' THEN '001' ELSE m.codigo_forma_pagoventa END, m.codigo_moneda, m.importe_total, m.fecha, CASE m.codigo_forma_pagoventa WHEN '000' THEN 0 ELSE 1 END " &
            "FROM movimiento_caja_venta m JOIN cabecera_documento c ON c.idtransaccion = m.idtransaccion WHERE c.codigo_estado <> '05' AND c.flag_pos <> 'N') mv JOIN forma_pago_venta f ON f.codigo_forma_pagoventa = mv.codigo_forma_pagoventa " &
            "WHERE CAST(mv.fecha AS date) BETWEEN CAST(@ini AS date) AND CAST(@fin AS date) GROUP BY mv.codigo_forma_pagoventa, f.forma_pagoventa, mv.codigo_moneda " &
            "ORDER BY mv.codigo_forma_pagoventa", "@ini", Fecha(FechaIni), "@fin", Fecha(FechaFin))
    End Function

    ''' <summary>Documents of customers enrolled in the miles programme (persona with idlead) in the period.</summary>
    Public Shared Function ListaMillasBenefit(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        Return Datos.Tabla("SELECT a.documento, a.fecha_documento, p.persona, p.numero_identidad, p.idlead, a.importe_total, FLOOR(a.importe_total) AS millas FROM cabecera_documento a " &
            "JOIN persona p ON p.idpersona = a.idpersona WHERE a.codigo_estado <> '05' AND COALESCE(p.idlead, '') <> '' " &
            "AND CAST(a.fecha_documento AS date) BETWEEN CAST(@ini AS date) AND CAST(@fin AS date) ORDER BY a.fecha_documento", "@ini", Fecha(FechaIni), "@fin", Fecha(FechaFin))
    End Function

    ''' <summary>A date given as a date or as the text of a date box (day first, as the screens show it).</summary>
    Private Shared Function Fecha(ByVal v As Object) As Object
        If TypeOf v Is String AndAlso CStr(v) <> "" Then Return Date.Parse(CStr(v), New Globalization.CultureInfo("es-PE"))
        Return v
    End Function

    ''' <summary>The product whose customer sku (sku_cliente) or own code is the one given.</summary>
    Public Shared Function buscaSkuPedidoInterno(ByVal Sku As Object) As Producto_BE
        Return If(Datos.Obtener(Of Producto_BE)("SELECT p.* FROM producto p WHERE p.codigo_producto = COALESCE((SELECT MIN(s.codigo_producto) FROM sku_cliente s WHERE s.sku_cliente = @s), @s)",
                                               "@s", CStr(If(Sku, ""))), New Producto_BE)
    End Function

    ''' <summary>The printed invoice: tables Cabecera and Detalle of the document.</summary>
    Public Shared Function ImprimirFacturaElectronica(ByVal BE As Documento_Transaccion_BE) As DataSet
        Dim ds As New DataSet
        Dim c = Datos.Tabla(CarteraGuardada & " AND a.idtransaccion = @id) a", "@id", BE.IdTransaccion)
        c.TableName = "Cabecera"
        Dim d = Listar_Todos_Detalles(BE.IdTransaccion)
        d.TableName = "Detalle"
        ds.Tables.Add(c)
        ds.Tables.Add(d)
        Return ds
    End Function

    ''' <summary>Marks the electronic documents of the series as sent in the day's summary.</summary>
    Public Shared Sub ResumenFacturaElectronica(ByVal SerieDocumento As Object)
        Datos.Ejecutar("UPDATE cabecera_documento SET flag_enviado = 'S' WHERE numero_serie = @s AND flag_pos = 'N' AND flag_enviado = 'N'", "@s", CInt(Val(If(SerieDocumento, 0))))
    End Sub

    Public Shared Function guardaRetencionEcuador(ByVal BE As Retencion_BE, ByVal Lista As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Using l As New Datos.Lote()
            For Each m In If(Lista, New List(Of Documento_Transaccion_BE.MovimientoBE))
                If m.idtransaccion = 0 Then m.idtransaccion = BE.Idtransaccion
                GrabarMovimiento(l, m)
                Documento_Caja_BL.Saldar(l, m.idtransaccion)
            Next
            BE.Idretencion = l.Insertar("INSERT INTO retencion (idtransaccion, idmovimiento, numero_establecimiento, punto_emision, numero_documento, rubro, autorizacion, porcentaje, importe, " &
                "importe_documento) VALUES (@Idtransaccion, @Idmovimiento, @Numero_establecimiento, @Punto_emision, @Numero_documento, @Rubro, @Autorizacion, @Porcentaje, @Importe, @Importe_documento)",
                Datos.DeBE(BE))
            l.Confirmar()
        End Using
        Return BE.Idretencion > 0
    End Function

    Public Shared Function actualizaRetencionEcuador(ByVal BE As Retencion_BE, ByVal Lista As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Datos.Ejecutar("DELETE FROM retencion WHERE idtransaccion = @Idtransaccion", Datos.DeBE(BE))
        Datos.Ejecutar("UPDATE movimiento_documento SET codigo_estado = '05' WHERE idtransaccion = @Idtransaccion AND flag_retencion = 'S'", Datos.DeBE(BE))
        Return guardaRetencionEcuador(BE, Lista)
    End Function

    Public Shared Function traerRetencion(ByVal IdTransaccion As Object) As Retencion_BE
        Return If(Datos.Obtener(Of Retencion_BE)("SELECT * FROM retencion WHERE idtransaccion = @id AND codigo_estado <> '05' ORDER BY idretencion DESC", "@id", CInt(Val(If(IdTransaccion, 0)))), New Retencion_BE)
    End Function

    Public Shared Function traerRetenciones(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        Return Datos.Tabla("SELECT r.*, LPAD(CAST(r.numero_establecimiento AS varchar(3)), 3, '0') || '-' || LPAD(CAST(r.punto_emision AS varchar(3)), 3, '0') || '-' || LPAD(CAST(r.numero_documento AS varchar(7)), 7, '0') AS documento_retencion, " &
            "c.documento AS documento_venta, c.fecha_documento, c.idauditoria, p.persona, p.numero_identidad, d.moneda FROM retencion r JOIN cabecera_documento c ON c.idtransaccion = r.idtransaccion " &
            "LEFT JOIN persona p ON p.idpersona = c.idpersona LEFT JOIN moneda d ON d.codigo_moneda = c.codigo_moneda WHERE r.codigo_estado <> '05' AND CAST(r.fecha AS date) BETWEEN CAST(@ini AS date) AND CAST(@fin AS date) ORDER BY r.fecha",
            "@ini", FechaIni, "@fin", FechaFin)
    End Function

End Class
