''' <summary>Warehouse documents (kardex: header, detalle_kardex: lines). A document is an entry (tipo_movimiento E) or an
''' exit (S) as its movement (almacen_movimiento.entrada_salida) says; the stock of a product in a warehouse is the sum of
''' its lines, exits negative, over documents not annulled (codigo_estado 05).</summary>
Public Class Kardex_BL

    Friend Const Stock As String = "SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END)"
    Friend Const Movs As String = "FROM kardex k INNER JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.codigo_estado <> '05'"

    Friend Const Cabecera As String = "SELECT a.idkardex, a.idempresa, a.idalmacen, al.almacen, a.codigo_documento, a.numero_serie, a.numero_documento, " &
        "CAST(a.numero_serie AS varchar(10)) || '-' || CAST(a.numero_documento AS varchar(20)) AS documento, a.fecha, a.fecha_traslado, a.idmovimiento, " &
        "m.movimiento_almacen, a.tipo_movimiento, a.tipo_persona, a.idpersona, a.nombre, COALESCE(NULLIF(a.nombre, ''), (SELECT pp.persona FROM persona pp WHERE pp.idpersona = a.idpersona)) AS persona, a.codigo_moneda, (SELECT mo.abreviado FROM moneda mo WHERE mo.codigo_moneda = a.codigo_moneda) AS mon, a.tipo_cambio_almacen, a.idalmacen_origen, a.idalmacen_destino, " &
        "ao.almacen AS almacen_origen, ad.almacen AS almacen_destino2, kd.documento_destino, ko.documento_origen, ko.documento_origen AS doc_origen, " &
        "a.idkardex_referencia, COALESCE(a.idkardex_origen, 0) AS idkardex_origen, COALESCE(a.idkardex_destino, 0) AS idkardex_destino, a.idkardex_consignacion, a.idtransaccion, a.idrequerimiento, a.idorden, a.idreposicion, a.iddistribucion, " &
        "a.idvendedor, a.codigo_forpag, a.flag_precio_imponible, a.codigo_transportista, a.direccion_entrega, a.codigo_documento_factura, a.numero_documento_factura, " &
        "(SELECT dr.documento FROM documento dr WHERE dr.codigo_documento = a.codigo_documento_factura) AS documento_referencia, a.flag_recepcionado, a.obs_recepcionado, " &
        "a.flag_consignacion, a.flag_impreso, a.folio, a.glosa, a.codigo_estado, e.estado, a.idvoucher, a.usuario_creador, a.idauditoria, " &
        "dk.cantidad, dk.cantidad_facturada, dk.flag_facturado, dk.flag_facturado AS flag_facturacion " &
        "FROM kardex a LEFT JOIN almacen al ON al.idalmacen = a.idalmacen LEFT JOIN almacen_movimiento m ON m.idmovimiento = a.idmovimiento " &
        "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado LEFT JOIN almacen ao ON ao.idalmacen = a.idalmacen_origen LEFT JOIN almacen ad ON ad.idalmacen = a.idalmacen_destino " &
        "LEFT JOIN LATERAL (SELECT CAST(x.numero_serie AS varchar(10)) || '-' || CAST(x.numero_documento AS varchar(20)) AS documento_destino FROM kardex x WHERE x.idkardex = a.idkardex_destino) kd ON TRUE " &
        "LEFT JOIN LATERAL (SELECT CAST(x.numero_serie AS varchar(10)) || '-' || CAST(x.numero_documento AS varchar(20)) AS documento_origen FROM kardex x " &
        "WHERE x.idkardex = COALESCE(a.idkardex_origen, a.idkardex_referencia)) ko ON TRUE CROSS JOIN LATERAL (" & Totales & ") dk WHERE 1 = 1"

    ''' <summary>The document's lines read once: their quantities, invoiced quantities, and whether it is invoiced (S when any line is).</summary>
    Private Const Totales As String = "SELECT SUM(x.cantidad) AS cantidad, SUM(x.cantidad_facturada) AS cantidad_facturada, " &
        "CASE WHEN MAX(x.cantidad_facturada) > 0 THEN 'S' ELSE 'N' END AS flag_facturado FROM detalle_kardex x WHERE x.idkardex = a.idkardex"

    Friend Const Detalle As String = "SELECT d.idkardex, d.secuencia, d.codigo_producto, p.producto, COALESCE(p.producto2, '') AS producto2, d.codigo_unimed, d.codigo_unimed AS unidad_medida, d.cantidad, " &
        "(SELECT u.codigo_tributario FROM unidad_medida u WHERE u.codigo_unimed = d.codigo_unimed) AS codigo_unimed_sunat, " &
        "d.precio_unitario, d.costo_movimiento, d.costo_movimientod, d.precio_venta, d.importe_total, d.idorden, d.idrequerimiento, d.idsolicitud, d.idpedido, " &
        "d.idseparacion, d.idkardex_referencia, d.idmaquinaria, d.partida, d.numero_lote, d.glosa_detalle, d.cantidad_facturada, d.cantidad_devuelta, d.codigo_estado, " &
        "d.porc_descuento, d.cantidad * d.precio_unitario * d.porc_descuento / 100 AS descuento, d.importe_subtotal, d.importe_impuesto, d.glosa_detalle AS glosa, d.idkardex_referencia AS idguia, " &
        "(SELECT CAST(g.numero_serie AS varchar(10)) || '-' || CAST(g.numero_documento AS varchar(20)) FROM kardex g WHERE g.idkardex = d.idkardex_referencia) AS guia_remision, " &
        "k.idalmacen, k.fecha, k.tipo_movimiento, k.codigo_documento, k.numero_serie, k.numero_documento, p.codigo_barras, p.codigo_padre, p.color, p.talla, p.producto_padre AS generico, p.flag_inafecto, p.flag_no_kardex, p.codigo_caja, p.codigo_botella, " &
        "CAST(NULL AS varchar(50)) AS codigo_producto_conversion, CAST(NULL AS varchar(50)) AS codigo_compra, CAST(NULL AS varchar(20)) AS cuenta_consumo, " &
        "CAST(NULL AS varchar(20)) AS cuenta_costo, 0 AS iditem_frente, d.cantidad AS cajas, CAST(0 AS numeric(18,4)) AS botellas, " &
        "CAST(0 AS numeric(18,4)) AS stock_cajas, CAST(0 AS numeric(18,4)) AS stock_botellas, " &
        "(SELECT SUM(od.cantidad) FROM compras_orden_detalle od WHERE od.idorden = d.idorden AND od.codigo_producto = d.codigo_producto) AS cantidad_oc, " &
        "CASE WHEN d.idorden > 0 THEN d.cantidad ELSE 0 END AS cantidad_atendida_orden_compra, " &
        "(SELECT SUM(rd.cantidad) FROM requerimiento_kardex_detalle rd WHERE rd.idrequerimiento = d.idrequerimiento AND rd.codigo_producto = d.codigo_producto) AS cantidad_req, " &
        "CASE WHEN d.idrequerimiento > 0 THEN d.cantidad ELSE 0 END AS cantidad_atendida_requerimiento, " &
        "(SELECT SUM(CASE WHEN sk.tipo_movimiento = 'S' THEN -sd.cantidad ELSE sd.cantidad END) FROM kardex sk JOIN detalle_kardex sd ON sd.idkardex = sk.idkardex " &
        "WHERE sk.codigo_estado <> '05' AND sd.codigo_producto = d.codigo_producto AND sk.idalmacen = k.idalmacen) AS stock_fecha " &
        "FROM detalle_kardex d INNER JOIN kardex k ON k.idkardex = d.idkardex LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE 1 = 1"

    Friend Shared Function Id(v As Object) As Integer
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        If TypeOf v Is [Enum] Then Return Convert.ToInt32(v)
        Return CInt(Val(v.ToString()))
    End Function

    Friend Shared Function Fecha(v As Object, porDefecto As Date) As Date
        If v Is Nothing OrElse IsDBNull(v) OrElse v.ToString() = "" Then Return porDefecto
        Dim f = CDate(v)
        Return If(f.Year < 1753, porDefecto, f)
    End Function

    ''' <summary>Stock of the product in the warehouse (0: every warehouse) up to the date.</summary>
    Friend Shared Function StockA(Codigo_Producto As Object, IdAlmacen As Object, Optional Hasta As Date = Nothing) As Decimal
        Return CDec(Val(If(Datos.Escalar("SELECT " & Stock & " " & Movs & " AND d.codigo_producto = @p AND (@a = 0 OR k.idalmacen = @a) AND k.fecha < @h",
                                       "@p", CStr(If(Codigo_Producto, "")), "@a", Id(IdAlmacen), "@h", If(Hasta.Year < 1753, Date.MaxValue.Date, Hasta.Date.AddDays(1))), 0)))
    End Function

    ''' <summary>Weighted average cost of the product's entries in the warehouse (in soles, or in dollars for moneda 002).</summary>
    Friend Shared Function Costo(Codigo_Producto As Object, IdAlmacen As Object, Optional Moneda As Object = Nothing) As Decimal
        Dim col = If(CStr(If(Moneda, "")) = "002", "d.costo_movimientod", "d.costo_movimiento")
        Return CDec(Val(If(Datos.Escalar("SELECT " & Promedio(col, "@p", "(@a = 0 OR k.idalmacen = @a)"), "@p", CStr(If(Codigo_Producto, "")), "@a", Id(IdAlmacen)), 0)))
    End Function

    ''' <summary>SQL after SELECT: the weighted average of the cost col (d.costo_movimiento, or d.costo_movimientod in dollars) of the entries with a cost
    ''' of the product Producto in the warehouses Almacen (SQL over k), as Costo gives it.</summary>
    Friend Shared Function Promedio(col As String, Producto As String, Almacen As String) As String
        Return "SUM(" & col & ") / NULLIF(SUM(d.cantidad), 0) " & Movs & " AND k.tipo_movimiento = 'E' AND d.codigo_producto = " & Producto & " AND " & Almacen & " AND " & col & " > 0"
    End Function

    ''' <summary>SQL that re-costs in col (costo_movimiento, in dollars costo_movimientod) the lines of a sale's kardex (@k): a credit note's return at the unit cost
    ''' its sale's (@ref) exit left at, an exit at its warehouse's (@a) average, or at the average over all warehouses where that one holds no entry of the product.</summary>
    Friend Shared Function Recostar(col As String) As String
        Return "UPDATE detalle_kardex SET " & col & " = COALESCE(cantidad * (SELECT MAX(o." & col & " / NULLIF(o.cantidad, 0)) FROM kardex r JOIN detalle_kardex o ON o.idkardex = r.idkardex " &
            "WHERE r.idtransaccion = @ref AND r.tipo_movimiento = 'S' AND o.codigo_producto = detalle_kardex.codigo_producto), cantidad * (SELECT " & Promedio("d." & col, "detalle_kardex.codigo_producto", "k.idalmacen = @a") &
            "), cantidad * (SELECT " & Promedio("d." & col, "detalle_kardex.codigo_producto", "1 = 1") & "), " & col & ") WHERE idkardex = @k"
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdKardex As Object, ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla(Detalle & " AND d.idkardex = @id AND (@a = 0 OR k.idalmacen = @a) ORDER BY d.secuencia", "@id", Id(IdKardex), "@a", Id(IdAlmacen))
    End Function

    Public Shared Function ListarDetallesPorPadres(ByVal IdKardex As Object, ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla(Detalle & " AND (d.idkardex = @id OR d.idkardex IN (SELECT x.idkardex FROM kardex x WHERE x.idkardex_referencia = @id)) " &
                           "AND (@a = 0 OR k.idalmacen = @a) ORDER BY d.idkardex, d.secuencia", "@id", Id(IdKardex), "@a", Id(IdAlmacen))
    End Function

    ''' <summary>The document by its id, or by series, number and document type; with its lines; an empty one (IdKardex 0) when there is none, as the mass printing (195) reads a gap in its range.</summary>
    Public Shared Function Obtener_Cabecera(ByVal IdKardex As Object, Optional ByVal Numero_Documento As Object = Nothing, Optional ByVal Codigo_Documento As Object = Nothing) As Kardex_BE
        Dim dt As DataTable
        If Codigo_Documento Is Nothing Then
            dt = Datos.Tabla(Cabecera & " AND a.idkardex = @id", "@id", Id(IdKardex))
        Else
            dt = Datos.Tabla(Cabecera & " AND a.numero_serie = @s AND a.numero_documento = @n AND a.codigo_documento = @doc ORDER BY a.idkardex DESC",
                             "@s", Id(IdKardex), "@n", Id(Numero_Documento), "@doc", CStr(Codigo_Documento))
        End If
        Return Llenar(dt)
    End Function

    Public Shared Function Obtener_Cabecera_Por_Dia(ByVal Numero_Serie As Object, ByVal Numero_Documento As Object, ByVal Codigo_Documento As Object, ByVal Dia As Object) As Kardex_BE
        Dim f = Fecha(Dia, Today).Date
        Return Llenar(Datos.Tabla(Cabecera & " AND a.numero_serie = @s AND a.numero_documento = @n AND a.codigo_documento = @doc AND a.fecha >= @f AND a.fecha < @f2",
                                  "@s", Id(Numero_Serie), "@n", Id(Numero_Documento), "@doc", CStr(Codigo_Documento), "@f", f, "@f2", f.AddDays(1)))
    End Function

    Private Shared Function Llenar(dt As DataTable) As Kardex_BE
        If dt.Rows.Count = 0 Then Return New Kardex_BE
        Dim BE = Datos.Llenar(dt.Rows(0), New Kardex_BE)
        ' A document without a name of its own (a sale's guide) is addressed to its person, as its print names the recipient.
        If String.IsNullOrEmpty(BE.Nombre) Then BE.Nombre = dt.Rows(0)("persona").ToString()
        BE.Detalles = New List(Of Kardex_BE.DetalleBE)
        For Each r As DataRow In Datos.Tabla(Detalle & " AND d.idkardex = @id ORDER BY d.secuencia", "@id", BE.IdKardex).Rows
            BE.Detalles.Add(Datos.Llenar(r, New Kardex_BE.DetalleBE))
        Next
        Return BE
    End Function

    Public Shared Function Obtener_IdAuditoria(ByVal IdKardex As Object) As Integer
        Return Id(Datos.Escalar("SELECT idauditoria FROM kardex WHERE idkardex = @id", "@id", Id(IdKardex)))
    End Function

    ''' <summary>Entry or exit of E/S per the movement; when the document is an exit with a movement whose entrada_salida is E, it is an entry.</summary>
    Private Shared Function Tipo(l As Datos.Lote, BE As Kardex_BE) As String
        If BE.Tipo_movimiento = "E" OrElse BE.Tipo_movimiento = "S" Then Return BE.Tipo_movimiento
        Dim es = CStr(If(l.Escalar("SELECT entrada_salida FROM almacen_movimiento WHERE idmovimiento = @m", "@m", BE.IdMovimiento), ""))
        If es <> "" Then Return es
        Return If(BE.Codigo_Documento = "007" OrElse BE.Codigo_Documento = "040" OrElse BE.Codigo_Documento = "035", "E", "S")
    End Function

    ''' <summary>Writes the document and its lines in the lote; numbers it when it has no number (a guide from its series, others from the warehouse's counter); a parte (007, 008) with a number moves the counter on to it.</summary>
    Friend Shared Function Grabar(l As Datos.Lote, BE As Kardex_BE, Optional Auditar As Boolean = True) As Integer
        BE.Tipo_movimiento = Tipo(l, BE)
        ' A guide takes its series' next number, the one its screen proposed.
        If BE.Numero_Documento = 0 AndAlso BE.Codigo_Documento = "005" Then
            BE.Numero_Documento = Documento_Serie_BL.Siguiente(l, "005", BE.Numero_Serie)
        End If
        Dim col = If(BE.Tipo_movimiento = "E", "num_ingreso", "num_salida")
        If BE.Numero_Documento = 0 Then
            l.Ejecutar("UPDATE almacen SET " & col & " = COALESCE(" & col & ", 0) + 1 WHERE idalmacen = @a", "@a", BE.IdAlmacen)
            BE.Numero_Documento = Id(l.Escalar("SELECT " & col & " FROM almacen WHERE idalmacen = @a", "@a", BE.IdAlmacen))
        ElseIf BE.Numero_Serie = 0 AndAlso (BE.Codigo_Documento = "007" OrElse BE.Codigo_Documento = "008") Then
            ' A parte of the counter's numbering (series 0) saved with the number its screen proposed from it, or one typed, moves the counter on to it
            ' (a return that takes its guide's series and number doesn't).
            l.Ejecutar("UPDATE almacen SET " & col & " = GREATEST(COALESCE(" & col & ", 0), @n) WHERE idalmacen = @a", "@a", BE.IdAlmacen, "@n", BE.Numero_Documento)
        End If
        If BE.Fecha.Year < 1753 Then BE.Fecha = Now
        If String.IsNullOrEmpty(BE.Codigo_Estado) Then BE.Codigo_Estado = "01"
        If Auditar Then BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
        BE.IdKardex = l.Insertar("INSERT INTO kardex (idempresa, idalmacen, codigo_documento, numero_serie, numero_documento, fecha, fecha_traslado, idmovimiento, " &
            "tipo_movimiento, tipo_persona, idpersona, nombre, codigo_moneda, tipo_cambio_almacen, idalmacen_origen, idalmacen_destino, idkardex_referencia, " &
            "idkardex_origen, idkardex_consignacion, idtransaccion, idreposicion, idtransformacion, idinventario, idvendedor, idobra, idot, codigo_transportista, " &
            "direccion_entrega, codigo_documento_factura, numero_documento_factura, flag_consignacion, folio, glosa, codigo_estado, usuario_creador, idauditoria, iddistribucion, codigo_forpag, flag_precio_imponible) VALUES " &
            "(COALESCE(NULLIF(@idempresa, 0), @emp), @IdAlmacen, @Codigo_Documento, @Numero_Serie, @Numero_Documento, @Fecha, @Fecha_traslado, @IdMovimiento, " &
            "@Tipo_movimiento, @Tipo_Persona, @IdPersona, @Nombre, @Codigo_Moneda, @Tipo_Cambio_Almacen, NULLIF(@idalmacen_origen, 0), NULLIF(@Idalmacen_destino, 0), " &
            "NULLIF(@ref, 0), NULLIF(@Idkardex_origen, 0), NULLIF(@Idkardex_consignacion, 0), NULLIF(@Idtransaccion, 0), NULLIF(@idreposicion, 0), " &
            "NULLIF(@Idtransformacion, 0), NULLIF(@Idinventario, 0), NULLIF(@Idvendedor, 0), NULLIF(@Idobra, 0), NULLIF(@IDOT, 0), @Codigo_Transportista, " &
            "@Direccion_entrega, @Codigo_Documento_Factura, @Numero_Documento_Factura, COALESCE(@Flag_consignacion, 'N'), @folio, @Glosa, @Codigo_Estado, @u, @IdAuditoria, " &
            "COALESCE(CAST(NULLIF(@Iddistribucion, '') AS int), 0), @Codigo_forpag, @flag_precio_imponible)",
            Datos.DeBE(BE, "@emp", Datos.IdEmpresa(), "@u", Datos.Usuario(), "@ref", 0))
        Dim n = 0
        For Each d In If(BE.Detalles, New List(Of Kardex_BE.DetalleBE))
            n += 1
            l.Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, codigo_unimed, cantidad, precio_unitario, costo_movimiento, costo_movimientod, " &
                "precio_venta, importe_total, idorden, idrequerimiento, idsolicitud, idpedido, idseparacion, idkardex_referencia, idmaquinaria, partida, numero_lote, " &
                "glosa_detalle, porc_descuento, importe_subtotal, importe_impuesto, codigo_estado) VALUES (@k, @n, @Codigo_Producto, @Codigo_UniMed, @Cantidad, @Precio_Unitario, @Costo_Movimiento, @Costo_MovimientoD, " &
                "COALESCE(NULLIF(@Precio_venta, 0), " & PrecioPedido & ", 0), @Importe_total, @IdOrden, @IdRequerimiento, NULLIF(@Idsolicitud, 0), NULLIF(@idpedido, 0), NULLIF(@Idseparacion, 0), " &
                "NULLIF(@Idkardex_referencia, 0), NULLIF(@Idmaquinaria, 0), @Partida, @numero_lote, @Glosa_detalle, @Porc_descuento, @Importe_subtotal, @Importe_impuesto, COALESCE(@Codigo_Estado, '01'))",
                Datos.DeBE(d, "@k", BE.IdKardex, "@n", If(d.Secuencia > 0, d.Secuencia, n)))
        Next
        Saldos(l, BE.IdKardex, 1)
        ' A guide moves its series on to the number used, as the sales documents do.
        If BE.Codigo_Documento = "005" Then Documento_Serie_BL.Avanzar(l, "005", BE.Numero_Serie, BE.Numero_Documento)
        Return BE.IdKardex
    End Function

    ''' <summary>A line that serves an order and carries no sale price is priced as the order sold it (its total with IGV by unit), which Facturar Guías invoices.</summary>
    Private Const PrecioPedido As String = "(SELECT MAX(p.importe_total / NULLIF(p.cantidad, 0)) FROM pedido_detalle p WHERE p.idpedido = @idpedido AND p.codigo_producto = @Codigo_Producto)"

    ''' <summary>Moves almacen_saldo by the lines of the stored document (not annulled): Signo 1 as it is saved, -1 before it is replaced, annulled or deleted.</summary>
    Friend Shared Sub Saldos(l As Datos.Lote, IdKardex As Integer, Signo As Integer)
        AlmacenSaldos_Asincrono_BL.MoverDocumento(l, Signo, "SELECT k.idalmacen, d.codigo_producto, COALESCE(" & Stock & ", 0) " & Movs &
                                                  " AND k.idkardex = @k GROUP BY k.idalmacen, d.codigo_producto", "@k", IdKardex)
    End Sub

    ''' <summary>Saves the document; BEMovInverso, when given, is the opposite document of a transfer (the entry into the destination),
    ''' saved with the same lines and linked to it; BE_Req, when given, gets the quantities served, and so do the purchase orders of the lines; EnvioMQ (an EnviarColaMQ of 008),
    ''' when given, sends the document to the queue. Returns the new idkardex (0 when nothing was saved).</summary>
    Public Shared Function Nuevo(ByVal BE As Kardex_BE, ByVal BEMovInverso As Kardex_BE, ByVal BEVou As Voucher_BE, ByVal BE_Req As Requerimiento_Kardex_BE, ByVal EnvioMQ As Object) As Integer
        Using l As New Datos.Lote()
            Grabar(l, BE)
            If BEMovInverso IsNot Nothing Then
                If BEMovInverso.Detalles Is Nothing OrElse BEMovInverso.Detalles.Count = 0 Then BEMovInverso.Detalles = BE.Detalles
                BEMovInverso.IdKardex = 0
                Grabar(l, BEMovInverso)
                l.Ejecutar("UPDATE kardex SET idkardex_referencia = @o WHERE idkardex = @i", "@o", BE.IdKardex, "@i", BEMovInverso.IdKardex)
                l.Ejecutar("UPDATE kardex SET idkardex_destino = @i WHERE idkardex = @o", "@o", BE.IdKardex, "@i", BEMovInverso.IdKardex)
                BE.Idkardex_destino = BEMovInverso.IdKardex
            End If
            If BE_Req IsNot Nothing AndAlso BE_Req.IdRequerimiento > 0 Then Requerimiento_Kardex_BL.Atender(l, BE_Req)
            For Each o In If(BE.Detalles, New List(Of Kardex_BE.DetalleBE)).Where(Function(d) d.IdOrden > 0).Select(Function(d) d.IdOrden).Distinct()
                l.Ejecutar(AtencionOC, "@o", o)
                l.Ejecutar(OrdenAtendida, "@o", o)
            Next
            If BEVou IsNot Nothing Then l.Ejecutar("UPDATE kardex SET flag_voucher = 'S' WHERE idkardex = @k", "@k", BE.IdKardex)
            ' The orders its lines serve (a guide of GuiasPedidos) are served by it, invoiced or not.
            l.Ejecutar(Pedidos_BL.EstadoDeKardex, "@k", BE.IdKardex)
            l.Confirmar()
        End Using
        If EnvioMQ IsNot Nothing Then EnviarColasRabbitLog(BE.IdKardex)
        Return BE.IdKardex
    End Function

    ''' <summary>Replaces the document's header and lines (and those of its opposite document when given).</summary>
    Public Shared Function Actualiza(ByVal BE As Kardex_BE, ByVal BEMovInverso As Kardex_BE, ByVal BEVou As Voucher_BE) As Boolean
        Using l As New Datos.Lote()
            Reemplazar(l, BE)
            If BEMovInverso IsNot Nothing AndAlso BEMovInverso.IdKardex > 0 Then
                If BEMovInverso.Detalles Is Nothing OrElse BEMovInverso.Detalles.Count = 0 Then BEMovInverso.Detalles = BE.Detalles
                Reemplazar(l, BEMovInverso)
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Sub Reemplazar(l As Datos.Lote, BE As Kardex_BE)
        Dim idk = BE.IdKardex
        Dim viejo = l.Tabla("SELECT numero_documento, tipo_movimiento, COALESCE(iddistribucion, 0) AS iddistribucion, codigo_estado, idauditoria FROM kardex WHERE idkardex = @k", "@k", idk)
        If viejo.Rows.Count = 0 Then Return
        Saldos(l, idk, -1)
        ' The modification goes to the document's own audit trail, the one with its creation (a transfer's entry comes from its screen without it).
        BE.IdAuditoria = l.Auditar(Id(viejo.Rows(0)("idauditoria")), "MODIFICACION")
        If BE.Numero_Documento = 0 Then BE.Numero_Documento = Id(viejo.Rows(0)("numero_documento"))
        If Val(BE.Iddistribucion) = 0 Then BE.Iddistribucion = CStr(viejo.Rows(0)("iddistribucion"))
        BE.Codigo_Estado = viejo.Rows(0)("codigo_estado").ToString()
        Grabar(l, BE, False)
        ' What the screen doesn't edit stays as it was: the creator, the reception, the links of a transfer's exit and entry, the voucher flag,
        ' and each product's invoiced and returned quantities (filling its lines in sequence, each up to its quantity) and the document they name.
        l.Ejecutar("UPDATE kardex SET flag_recepcionado = v.flag_recepcionado, obs_recepcionado = v.obs_recepcionado, idkardex_destino = v.idkardex_destino, " &
                   "idkardex_referencia = v.idkardex_referencia, flag_voucher = v.flag_voucher, usuario_creador = v.usuario_creador FROM kardex v WHERE v.idkardex = @id AND kardex.idkardex = @n", "@id", idk, "@n", BE.IdKardex)
        l.Ejecutar("UPDATE detalle_kardex SET cantidad_facturada = LEAST(x.cantidad, GREATEST(x.f - x.antes, 0)), " &
                   "cantidad_devuelta = LEAST(x.cantidad, GREATEST(x.f + x.dv - x.antes, 0)) - LEAST(x.cantidad, GREATEST(x.f - x.antes, 0)), idkardex_referencia = COALESCE(detalle_kardex.idkardex_referencia, x.ref) " &
                   "FROM (SELECT d.secuencia, d.cantidad, SUM(d.cantidad) OVER (PARTITION BY d.codigo_producto ORDER BY d.secuencia) - d.cantidad AS antes, v.f, v.dv, v.ref FROM detalle_kardex d " &
                   "JOIN (SELECT codigo_producto, SUM(cantidad_facturada) AS f, SUM(cantidad_devuelta) AS dv, MAX(idkardex_referencia) AS ref FROM detalle_kardex WHERE idkardex = @id GROUP BY codigo_producto) v " &
                   "ON v.codigo_producto = d.codigo_producto WHERE d.idkardex = @n) x WHERE detalle_kardex.idkardex = @n AND detalle_kardex.secuencia = x.secuencia",
                   "@id", idk, "@n", BE.IdKardex)
        l.Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", idk)
        l.Ejecutar("DELETE FROM kardex WHERE idkardex = @k", "@k", idk)
        l.Ejecutar("UPDATE detalle_kardex SET idkardex = @id WHERE idkardex = @n", "@id", idk, "@n", BE.IdKardex)
        l.Ejecutar("UPDATE kardex SET idkardex = @id WHERE idkardex = @n", "@id", idk, "@n", BE.IdKardex)
        BE.IdKardex = idk
    End Sub

    Public Shared Function ActualizaCabecera(ByVal BE As Kardex_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        Return Datos.Ejecutar("UPDATE kardex SET fecha = COALESCE(@Fecha, fecha), fecha_traslado = @Fecha_traslado, numero_serie = @Numero_Serie, numero_documento = @Numero_Documento, " &
            "idpersona = @IdPersona, nombre = @Nombre, direccion_entrega = @Direccion_entrega, codigo_transportista = @Codigo_Transportista, glosa = @Glosa, idauditoria = @IdAuditoria " &
            "WHERE idkardex = @IdKardex", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function ActualizaDocumentoReferencia(ByVal BE As Kardex_BE) As Boolean
        Return Datos.Ejecutar("UPDATE kardex SET codigo_documento_factura = @Codigo_Documento_Factura, numero_documento_factura = @Numero_Documento_Factura WHERE idkardex = @IdKardex",
                              Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function convertirAGuiaRemision(ByVal BE As Kardex_BE) As Boolean
        BE.IdAuditoria = Datos.Auditar(Obtener_IdAuditoria(BE.IdKardex), "MODIFICACION", "CONVERTIDO A GUIA DE REMISION")
        Return Datos.Ejecutar("UPDATE kardex SET codigo_documento = '005', numero_serie = @Numero_Serie, numero_documento = @Numero_Documento, fecha_traslado = @Fecha_traslado, " &
            "codigo_transportista = @Codigo_Transportista, direccion_entrega = @Direccion_entrega, idauditoria = @IdAuditoria WHERE idkardex = @IdKardex", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function buscaDocumento(ByVal BE As Kardex_BE) As DataTable
        Return Datos.Tabla(Cabecera & " AND a.codigo_documento = @Codigo_Documento AND a.numero_serie = @Numero_Serie AND a.numero_documento = @Numero_Documento " &
                           "AND (@IdAlmacen = 0 OR a.idalmacen = @IdAlmacen)", Datos.DeBE(BE))
    End Function

    ''' <summary>Annuls the document (state 05); the screen that annuls a transfer's exit annuls its opposite entry (idkardex_destino) itself.</summary>
    Public Shared Function Anula(ByVal IdKardex As Object, ByVal IdAuditoria As Object, ByVal Documento As Object, ByVal IdAlmacen As Object, ByVal IdVoucher As Object) As Boolean
        ' A consignment part of which is invoiced or returned is kept: its sold and returned units left or came back with their own documents.
        If Id(Datos.Escalar("SELECT COUNT(*) FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.idkardex = @k AND k.flag_consignacion = 'S' " &
                            "AND k.tipo_movimiento = 'S' AND d.cantidad_facturada + d.cantidad_devuelta > 0", "@k", Id(IdKardex))) > 0 Then Return False
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(Id(IdAuditoria), "ANULACION", CStr(If(Documento, "")))
            Saldos(l, Id(IdKardex), -1)
            Dim n = l.Ejecutar("UPDATE kardex SET codigo_estado = '05', idauditoria = @aud WHERE idkardex = @k AND codigo_estado <> '05'", "@k", Id(IdKardex), "@aud", aud)
            ' A consignment's return (25) gives its consigned lines back what it returned, which no longer list it.
            l.Ejecutar(Repartir("SELECT idkardex, codigo_producto, 0 AS f, -SUM(cantidad) AS dv FROM detalle_kardex_movimiento WHERE idkardex_referencia = @k GROUP BY idkardex, codigo_producto"),
                       "@k", Id(IdKardex))
            l.Ejecutar("DELETE FROM detalle_kardex_movimiento WHERE idkardex_referencia = @k", "@k", Id(IdKardex))
            l.Ejecutar(Pedidos_BL.EstadoDeKardex, "@k", Id(IdKardex))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>The same from a list screen, which gives the id and the audit trail only.</summary>
    Public Shared Function Anula(ByVal IdKardex As Object, ByVal IdAuditoria As Object) As Boolean
        Return Anula(IdKardex, IdAuditoria, Nothing, Nothing, Nothing)
    End Function

    Public Shared Function nuevo(ByVal BE As Kardex_BE) As Boolean
        Return Nuevo(BE, Nothing, Nothing, Nothing, Nothing) > 0
    End Function

    Public Shared Function actualizar(ByVal BE As Kardex_BE) As Boolean
        Return Actualiza(BE, Nothing, Nothing)
    End Function

    Public Shared Function eliminar(ByVal IdKardex As Object) As Boolean
        Return EliminaDocumento(IdKardex)
    End Function

    Public Shared Function EliminaDocumento(ByVal IdKardex As Object) As Boolean
        Using l As New Datos.Lote()
            Saldos(l, Id(IdKardex), -1)
            l.Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", Id(IdKardex))
            Dim n = l.Ejecutar("DELETE FROM kardex WHERE idkardex = @k", "@k", Id(IdKardex))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    ''' <summary>Deletes the document's lines, and gives back to the balances (almacen_saldo) what they moved.</summary>
    Public Shared Function eliminaDetalles(ByVal IdKardex As Object) As Boolean
        Using l As New Datos.Lote()
            Saldos(l, Id(IdKardex), -1)
            Dim n = l.Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", Id(IdKardex))
            l.Confirmar()
            Return n >= 0
        End Using
    End Function

    ''' <summary>Receives a document sent to the warehouse (a transfer in transit): flag_recepcionado S with the observation.</summary>
    Public Shared Function Recepciona(ByVal IdKardex As Object, ByVal IdAuditoria As Object, ByVal Obs As Object) As Boolean
        Dim aud = Datos.Auditar(Id(IdAuditoria), "RECEPCION", CStr(If(Obs, "")))
        Return Datos.Ejecutar("UPDATE kardex SET flag_recepcionado = 'S', obs_recepcionado = @o, codigo_estado = CASE WHEN codigo_estado = '09' THEN '10' ELSE codigo_estado END, " &
                              "idauditoria = @aud WHERE idkardex = @k", "@k", Id(IdKardex), "@o", CStr(If(Obs, "")), "@aud", aud) > 0
    End Function

    Public Shared Function Listar_Todos_Cabecera(ByVal IdAlmacen As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla(Cabecera & " AND (@a = 0 OR a.idalmacen = @a) AND a.fecha >= @d AND a.fecha < @h" & Datos.Filtro(Filtro) & " ORDER BY a.fecha DESC, a.idkardex DESC",
                           "@a", Id(IdAlmacen), "@d", Fecha(Desde, New Date(1900, 1, 1)).Date, "@h", Fecha(Hasta, New Date(2999, 1, 1)).Date.AddDays(1))
    End Function

    ''' <summary>The lines of the documents between the dates (Movimientos screen): movement, product, warehouses, entries and exits with their cost;
    ''' Filtro is given SQL over the document (alias a) and the line (d).</summary>
    Public Shared Function Listar_Movimientos(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT a.idkardex, a.idmovimiento, m.movimiento_almacen AS movimiento, a.tipo_movimiento, d.codigo_producto, p.producto, d.codigo_unimed AS unidad_medida, " &
            "d.cantidad, d.costo_movimiento AS costo_soles, d.costo_movimientod AS costo_dolares, p.categoria, p.linea, p.sublinea, p.codigo_padre, " &
            "a.tipo_cambio_almacen AS tipo_cambio, CAST(a.numero_serie AS varchar(10)) || '-' || CAST(a.numero_documento AS varchar(20)) AS documento, al.almacen, " &
            "CASE WHEN a.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END AS entradas, CASE WHEN a.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END AS salidas, " &
            "CASE WHEN a.tipo_movimiento = 'E' THEN d.costo_movimiento ELSE 0 END AS costo_entrada, " &
            "CASE WHEN a.tipo_movimiento = 'S' THEN d.costo_movimiento ELSE 0 END AS costo_salida, ad.almacen AS almacen_destino, ao.almacen AS almacen_origen, " &
            "a.fecha, a.numero_documento_factura AS referencia, a.glosa FROM kardex a INNER JOIN detalle_kardex d ON d.idkardex = a.idkardex " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto LEFT JOIN almacen al ON al.idalmacen = a.idalmacen LEFT JOIN almacen ad ON ad.idalmacen = a.idalmacen_destino " &
            "LEFT JOIN almacen ao ON ao.idalmacen = a.idalmacen_origen LEFT JOIN almacen_movimiento m ON m.idmovimiento = a.idmovimiento " &
            "WHERE a.codigo_estado <> '05' AND a.fecha >= @d AND a.fecha < @h" & Datos.Filtro(Filtro) & " ORDER BY a.fecha, a.idkardex, d.secuencia",
            "@d", Fecha(Desde, New Date(1900, 1, 1)).Date, "@h", Fecha(Hasta, New Date(2999, 1, 1)).Date.AddDays(1))
    End Function

    ''' <summary>The same list for the documents other systems print (guides): their external folio and print flag.</summary>
    Public Shared Function Listar_Todos_Cabecera_Externo(ByVal IdAlmacen As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return Listar_Todos_Cabecera(IdAlmacen, Desde, Hasta, Filtro)
    End Function

    Public Shared Function ListaGuiasCorporativo(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT g.*, g.codigo_documento || LPAD(CAST(g.numero_serie AS varchar(10)), 3, '0') || LPAD(CAST(g.numero_documento AS varchar(20)), 7, '0') AS documento_barra FROM (" &
                           Cabecera & " AND a.codigo_documento = '005' AND a.fecha >= @d AND a.fecha < @h" & Datos.Filtro(Filtro) & ") g ORDER BY g.fecha DESC",
                           "@d", Fecha(Desde, New Date(1900, 1, 1)).Date, "@h", Fecha(Hasta, New Date(2999, 1, 1)).Date.AddDays(1))
    End Function

    Public Shared Function Actualiza_Folio_Externo(ByVal IdKardex As Object, ByVal Folio As Object) As Boolean
        Return Datos.Ejecutar("UPDATE kardex SET folio = @f WHERE idkardex = @k", "@k", Id(IdKardex), "@f", CStr(If(Folio, ""))) > 0
    End Function

    Public Shared Function Actualiza_Imprimir_Externo(ByVal IdKardex As Object) As Boolean
        Return Datos.Ejecutar("UPDATE kardex SET flag_impreso = 'S' WHERE idkardex = @k", "@k", Id(IdKardex)) > 0
    End Function

    ''' <summary>Stock of each product in the warehouse (stock, and cantidad as its callers read it): R (real, all documents) or D (available: less the active separations);
    ''' warehouse 0: one row per product, its stock in all the warehouses.</summary>
    Public Function StockActual(Optional ByVal TipoStock As Object = "R", Optional ByVal IdAlmacen As Object = 0) As DataTable
        Return Datos.Tabla(If(Id(IdAlmacen) = 0, "SELECT x.codigo_producto, 0 AS idalmacen, SUM(x.stock) AS stock, SUM(x.stock) AS cantidad", "SELECT x.*, x.stock AS cantidad") & " FROM (SELECT d.codigo_producto, k.idalmacen, " & Stock & " - CASE WHEN @t = 'D' THEN COALESCE((SELECT SUM(s.cantidad) FROM separacion_stock_detalle s " &
            "JOIN separacion_stock c ON c.idseparacion = s.idseparacion WHERE c.codigo_estado = '01' AND s.codigo_producto = d.codigo_producto AND c.idalmacen = k.idalmacen), 0) ELSE 0 END AS stock " &
            Movs & " AND (@a = 0 OR k.idalmacen = @a) GROUP BY d.codigo_producto, k.idalmacen) x" & If(Id(IdAlmacen) = 0, " GROUP BY x.codigo_producto", ""), "@t", CStr(If(TipoStock, "R")), "@a", Id(IdAlmacen))
    End Function

    Public Shared Function buscarStock(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object) As Decimal
        Return StockA(Codigo_Producto, IdAlmacen)
    End Function

    ''' <summary>Stock less the quantities in active separations of the warehouse.</summary>
    Public Shared Function buscarStockDisponible(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object) As Decimal
        Return StockA(Codigo_Producto, IdAlmacen) - SeparacionStock_BL.Separado(Codigo_Producto, IdAlmacen)
    End Function

    ''' <summary>Stock of the product in every warehouse (only those with stock when SoloConStock).</summary>
    Public Shared Function buscarStockPorEmpresa(ByVal Codigo_Producto As Object, ByVal SoloConStock As Object) As DataTable
        Return Datos.Tabla("SELECT al.idempresa, al.idalmacen, al.almacen, COALESCE(x.stock, 0) AS stock FROM almacen al LEFT JOIN (SELECT k.idalmacen, " & Stock & " AS stock " &
            Movs & " AND d.codigo_producto = @p GROUP BY k.idalmacen) x ON x.idalmacen = al.idalmacen WHERE al.codigo_estado = '01' AND (@s = 0 OR COALESCE(x.stock, 0) <> 0) " &
            "ORDER BY al.almacen", "@p", CStr(If(Codigo_Producto, "")), "@s", If(CBool(If(SoloConStock, False)), 1, 0))
    End Function

    Public Shared Function buscarCostoPorProducto(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object) As Decimal
        Return Costo(Codigo_Producto, IdAlmacen)
    End Function

    Public Shared Function buscarCostoPorProductoMoneda(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object, ByVal Codigo_Moneda As Object) As Decimal
        Return Costo(Codigo_Producto, IdAlmacen, Codigo_Moneda)
    End Function

    Public Shared Function maximoNroDocumento(ByVal Codigo_Documento As Object, ByVal Numero_Serie As Object, ByVal IdEmpresa As Object) As Integer
        Return Id(Datos.Escalar("SELECT MAX(numero_documento) FROM kardex WHERE codigo_documento = @doc AND numero_serie = @s AND (@e = 0 OR idempresa = @e)",
                                "@doc", CStr(Codigo_Documento), "@s", Id(Numero_Serie), "@e", Id(IdEmpresa)))
    End Function

    Public Shared Function Contar_Registro(ByVal IdMovimiento As Object) As Integer
        Return Id(Datos.Escalar("SELECT COUNT(*) FROM kardex WHERE idmovimiento = @m", "@m", Id(IdMovimiento)))
    End Function

    ''' <summary>Lines of the sale document's warehouse exits (kardex whose idtransaccion is the sale).</summary>
    Public Shared Function traerDetallePorDocVenta(ByVal IdTransaccion As Object) As DataTable
        Return Datos.Tabla(Detalle & " AND k.idtransaccion = @t AND k.codigo_estado <> '05' ORDER BY d.idkardex, d.secuencia", "@t", Id(IdTransaccion))
    End Function

    Public Shared Function ItemsFacturadosPorIDKardex(ByVal IdKardex As Object) As DataTable
        Return Datos.Tabla("SELECT d.idkardex, d.secuencia, d.codigo_producto, d.cantidad, d.cantidad_facturada, d.cantidad - d.cantidad_facturada AS saldo FROM detalle_kardex d WHERE d.idkardex = @k ORDER BY d.secuencia",
                           "@k", Id(IdKardex))
    End Function

    ''' <summary>Exits (guides) with quantities not yet invoiced; Filtro is given SQL over the header (alias a).</summary>
    Public Shared Function salidasPorFacturar(ByVal IdAlmacen As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT a.*, a.cantidad - a.cantidad_facturada AS cantidad_por_facturar FROM (" & PorFacturar & ") a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.fecha", "@a", Id(IdAlmacen))
    End Function

    ''' <summary>The screens give whole days (fecha between 'yyyyMMdd' and 'yyyyMMdd'): fecha is the guide's day, so a guide of the last day is in at any hour.</summary>
    Private Shared ReadOnly PorFacturar As String = Cabecera.Replace(" a.fecha,", " CAST(a.fecha AS date) AS fecha,") & " AND a.tipo_movimiento = 'S' AND a.codigo_estado <> '05' AND (@a = 0 OR a.idalmacen = @a) AND EXISTS (SELECT 1 FROM detalle_kardex x " &
        "WHERE x.idkardex = a.idkardex AND x.cantidad > x.cantidad_facturada)"

    ''' <summary>The same guides with the order their lines serve (rc: idpedido), which the wholesale screen's filter and lines read.</summary>
    Public Shared Function salidasPorFacturarMayorista(ByVal IdAlmacen As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT a.*, rc.idpedido, (SELECT p.comentario FROM pedido p WHERE p.idpedido = rc.idpedido) AS comentario FROM (" & PorFacturar & ") a " &
                           "LEFT JOIN (SELECT x.idkardex, MAX(x.idpedido) AS idpedido FROM detalle_kardex x GROUP BY x.idkardex) rc ON rc.idkardex = a.idkardex WHERE 1 = 1" &
                           Datos.Filtro(Filtro) & " ORDER BY a.fecha", "@a", Id(IdAlmacen))
    End Function

    ''' <summary>Marks the lines of the purchase order's entries as served: each order line's cantidad_atendida is the quantity received.</summary>
    Public Shared Function actualizaAtencionOC(ByVal IdOrden As Object) As Boolean
        Dim r = Datos.Ejecutar(AtencionOC, "@o", Id(IdOrden)) >= 0
        Datos.Ejecutar(OrdenAtendida, "@o", Id(IdOrden))
        Return r
    End Function

    ''' <summary>An order whose every line is received is attended (10), as the history of Entrada desde OC lists it.</summary>
    Private Const OrdenAtendida As String = "UPDATE compras_orden_cabecera SET codigo_estado = '10' WHERE idorden = @o AND codigo_estado NOT IN ('05', '10') " &
        "AND NOT EXISTS (SELECT 1 FROM compras_orden_detalle x WHERE x.idorden = @o AND x.cantidad_atendida < x.cantidad)"

    Private Const AtencionOC As String = "UPDATE compras_orden_detalle SET cantidad_atendida = COALESCE((SELECT SUM(d.cantidad) " & Movs & " AND k.tipo_movimiento = 'E' " &
            "AND d.idorden = compras_orden_detalle.idorden AND d.codigo_producto = compras_orden_detalle.codigo_producto), 0) WHERE idorden = @o"

    ''' <summary>A consignment document: a document whose movement is a consignment.</summary>
    Public Shared Function NuevaConsignacion(ByVal BE As Kardex_BE) As Integer
        BE.Flag_consignacion = "S"
        Return Nuevo(BE, Nothing, Nothing, Nothing, Nothing)
    End Function

    Public Shared Function ActualizaConsignacion(ByVal BE As Kardex_BE) As Boolean
        BE.Flag_consignacion = "S"
        Return Actualiza(BE, Nothing, Nothing)
    End Function

    ''' <summary>Links the consignment lines given (idkardex, codigo_producto) to the guide (idguia) that Generar Guías made for them.</summary>
    Public Shared Function actualizaReferenciaConsignacion(ByVal Tabla As DataTable) As Boolean
        Using l As New Datos.Lote()
            For Each r As DataRow In Tabla.Rows
                l.Ejecutar("UPDATE detalle_kardex SET idkardex_referencia = @ref WHERE idkardex = @k AND codigo_producto = @p", "@k", Id(r("idkardex")),
                           "@p", CStr(r("codigo_producto")), "@ref", Id(r("idguia")))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Shared Function traerDetallesConsignacionPorIdGuia(ByVal IdKardex As Object, ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla(Detalle & " AND d.idkardex_referencia = @k AND (@a = 0 OR k.idalmacen = @a) AND k.codigo_estado <> '05' ORDER BY d.idkardex, d.secuencia",
                           "@k", Id(IdKardex), "@a", Id(IdAlmacen))
    End Function

    ''' <summary>Consignment lines of the customer still pending (consigned less invoiced and returned): cantidad is what is pending;
    ''' Filtro is given SQL over the document (alias f).</summary>
    Public Shared Function traerDetallePorCliente(ByVal IdPersona As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT d.idkardex, d.secuencia, f.idalmacen, f.fecha AS fecha_emision, CAST(f.numero_serie AS varchar(10)) || '-' || CAST(f.numero_documento AS varchar(20)) AS documento, " &
            "COALESCE((SELECT CAST(g.numero_serie AS varchar(10)) || '-' || CAST(g.numero_documento AS varchar(20)) FROM kardex g WHERE g.idkardex = d.idkardex_referencia), " &
            "CAST(f.numero_serie AS varchar(10)) || '-' || CAST(f.numero_documento AS varchar(20))) AS guia_remision, f.nombre AS persona, f.codigo_moneda, d.codigo_producto, p.producto, " &
            "d.codigo_unimed, (SELECT u.codigo_tributario FROM unidad_medida u WHERE u.codigo_unimed = d.codigo_unimed) AS codigo_unimed_sunat, d.cantidad - d.cantidad_facturada - d.cantidad_devuelta AS cantidad, d.cantidad_devuelta, d.cantidad_facturada, d.precio_unitario, d.costo_movimiento / NULLIF(d.cantidad, 0) AS costo_unit_soles, " &
            "d.costo_movimientod / NULLIF(d.cantidad, 0) AS costo_unit_dolares, d.porc_descuento, d.importe_subtotal, d.importe_impuesto, CAST(0 AS numeric(18,2)) AS importe_total, p.flag_inafecto, " &
            "COALESCE(f.flag_precio_imponible, 'N') AS flag_precio_imponible FROM kardex f JOIN detalle_kardex d ON d.idkardex = f.idkardex " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE f.idpersona = @p AND f.flag_consignacion = 'S' AND f.tipo_movimiento = 'S' AND f.codigo_estado <> '05'" &
            Datos.Filtro(Filtro) & " ORDER BY f.fecha, d.idkardex, d.secuencia", "@p", Id(IdPersona))
    End Function

    ''' <summary>Adds to the invoiced (f) and returned (dv) totals of each exit's product that Cambios (SQL: idkardex, codigo_producto, f, dv) lists,
    ''' and spreads the totals over the product's lines as Reemplazar does: in sequence, each up to its quantity, invoiced first.</summary>
    Private Shared Function Repartir(Cambios As String) As String
        Return "UPDATE detalle_kardex SET cantidad_facturada = LEAST(x.cantidad, GREATEST(x.f - x.antes, 0)), " &
            "cantidad_devuelta = LEAST(x.cantidad, GREATEST(x.f + x.dv - x.antes, 0)) - LEAST(x.cantidad, GREATEST(x.f - x.antes, 0)) " &
            "FROM (SELECT d.idkardex, d.secuencia, d.cantidad, SUM(d.cantidad) OVER (PARTITION BY d.idkardex, d.codigo_producto ORDER BY d.secuencia) - d.cantidad AS antes, " &
            "SUM(d.cantidad_facturada) OVER (PARTITION BY d.idkardex, d.codigo_producto) + c.f AS f, SUM(d.cantidad_devuelta) OVER (PARTITION BY d.idkardex, d.codigo_producto) + c.dv AS dv " &
            "FROM detalle_kardex d JOIN (" & Cambios & ") c ON c.idkardex = d.idkardex AND c.codigo_producto = d.codigo_producto) x " &
            "WHERE detalle_kardex.idkardex = x.idkardex AND detalle_kardex.secuencia = x.secuencia"
    End Function

    ''' <summary>Settles consigned lines with the document just made from them: each line of Kardex names (Idkardex) the consignment exit it
    ''' comes from; with a sale (IdTransaccion) its quantity is invoiced, otherwise (a return, document IdKardex) it is returned, over the exit's
    ''' lines of its product (Repartir); each is kept in detalle_kardex_movimiento, whose returns and sales Partes de Salida (consignaciones) lists under the exit.</summary>
    Public Shared Sub movimientoKardex(ByVal Kardex As Kardex_BE, ByVal IdKardex As Object, ByVal IdTransaccion As Object)
        If Kardex Is Nothing OrElse Kardex.Detalles Is Nothing Then Return
        Dim col = If(Id(IdTransaccion) > 0, "@c AS f, 0 AS dv", "0 AS f, @c AS dv")
        Using l As New Datos.Lote()
            For Each d In Kardex.Detalles
                If d.Idkardex <= 0 Then Continue For
                l.Ejecutar(Repartir("SELECT @k AS idkardex, @p AS codigo_producto, " & col), "@c", d.Cantidad, "@k", d.Idkardex, "@p", d.Codigo_Producto)
                l.Ejecutar("INSERT INTO detalle_kardex_movimiento (idkardex, codigo_producto, cantidad, idkardex_referencia, idtransaccion_referencia) VALUES (@k, @p, @c, NULLIF(@ref, 0), NULLIF(@t, 0))",
                           "@k", d.Idkardex, "@p", d.Codigo_Producto, "@c", d.Cantidad, "@ref", Id(IdKardex), "@t", Id(IdTransaccion))
                l.Ejecutar(Pedidos_BL.EstadoDeKardex, "@k", d.Idkardex)
                ' The exit invoiced names its latest invoice (Guías Corporativas' Nro Doc. Referencia); the sale's lines name the exit (DevolverGuias).
                If Id(IdTransaccion) > 0 Then l.Ejecutar("UPDATE kardex SET codigo_documento_factura = c.codigo_documento, numero_documento_factura = c.documento " &
                                                         "FROM cabecera_documento c WHERE c.idtransaccion = @t AND kardex.idkardex = @k", "@t", Id(IdTransaccion), "@k", d.Idkardex)
            Next
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>Invoices with the sale IdTransaccion the guides' lines that its lines name (idkardex).</summary>
    Public Shared Sub facturarGuias(ByVal Venta As Documento_Transaccion_BE, ByVal IdTransaccion As Object)
        Dim guias As New Kardex_BE With {.Detalles = New List(Of Kardex_BE.DetalleBE)}
        For Each d In Venta.Detalles
            guias.Detalles.Add(New Kardex_BE.DetalleBE With {.Idkardex = d.idkardex, .Codigo_Producto = d.Codigo_Producto, .Cantidad = d.Cantidad})
        Next
        movimientoKardex(guias, 0, IdTransaccion)
    End Sub

    ''' <summary>The sale IdTransaccion, live, annulled or deleted gives back to invoicing what each of its lines took from the exit it names
    ''' (detalle_documento.idkardex): its quantity from that exit's lines of its product (Repartir); the exit then names its latest other live invoice, or none,
    ''' and no longer lists the sale (detalle_kardex_movimiento).</summary>
    Friend Shared Sub DevolverGuias(l As Datos.Lote, IdTransaccion As Integer)
        Const Lineas As String = "FROM detalle_documento x JOIN cabecera_documento c ON c.idtransaccion = x.idtransaccion WHERE x.idtransaccion = @id AND c.codigo_estado <> '05' AND x.idkardex > 0"
        Const Guias As String = "(SELECT x.idkardex " & Lineas & ")"
        l.Ejecutar(Repartir("SELECT x.idkardex, x.codigo_producto, -SUM(x.cantidad) AS f, 0 AS dv " & Lineas & " GROUP BY x.idkardex, x.codigo_producto"), "@id", IdTransaccion)
        l.Ejecutar(Pedidos_BL.Estado & "(SELECT idpedido FROM detalle_kardex WHERE idkardex IN " & Guias & ")", "@id", IdTransaccion)
        l.Ejecutar("UPDATE kardex SET (codigo_documento_factura, numero_documento_factura) = (SELECT COALESCE(MAX(v.codigo_documento), ''), COALESCE(MAX(v.documento), '') " &
                   "FROM cabecera_documento v WHERE v.idtransaccion = (SELECT MAX(y.idtransaccion) FROM detalle_documento y JOIN cabecera_documento z ON z.idtransaccion = y.idtransaccion " &
                   "WHERE y.idkardex = kardex.idkardex AND y.idtransaccion <> @id AND z.codigo_estado <> '05')) WHERE idkardex IN " & Guias, "@id", IdTransaccion)
        l.Ejecutar("DELETE FROM detalle_kardex_movimiento WHERE idtransaccion_referencia = @id", "@id", IdTransaccion)
    End Sub

    ''' <summary>The guide's labels: one row per line, with its product, parent code (codigo_padre), quantity and the guide's fecha; Filtro is given SQL (aliases k, d).</summary>
    Public Shared Function Listar_Rotulo(ByVal IdKardex As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla(Detalle & " AND d.idkardex = @k" & Datos.Filtro(Filtro) & " ORDER BY d.secuencia", "@k", Id(IdKardex))
    End Function

    ''' <summary>Samples of a customer in the dates, one row per product: what went out to it (consignment exits) and came back (consignment
    ''' entries, its returns), with the product's price, brand, season and stock in the warehouse.</summary>
    Public Shared Function Listar_Muestra(ByVal IdPersona As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal IdAlmacen As Object) As DataTable
        Return Muestras("d.codigo_producto AS ""CODIGO_PRODUCTO"", p.producto AS ""PRODUCTO"", p.precio AS ""PV_MAYORISTA"", " & StockMuestra("(@a = 0 OR sk.idalmacen = @a)") & ", " &
                        "SUM(CASE WHEN a.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END) AS ""CANTIDAD_INGRESO"", SUM(CASE WHEN a.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END) AS ""CANTIDAD_SALIDA"", " &
                        "m.marca AS ""MARCA"", t.temporada AS ""TEMPORADA""", "GROUP BY d.codigo_producto, p.producto, p.precio, m.marca, t.temporada ORDER BY p.producto", IdPersona, Desde, Hasta, IdAlmacen)
    End Function

    ''' <summary>The samples' ledger of a customer in the dates (Ver Detalle of Control de Muestras): one row per line of its consignment exits and
    ''' entries (its returns), as Listar_Muestra counts them, in order (ID); COLUMNORDER is the row's exit less its entry and SALDO their running
    ''' total for the product, what the customer holds after the row.</summary>
    Public Shared Function Detalle_Muestra(ByVal IdPersona As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal IdAlmacen As Object) As DataTable
        Const Muestra As String = "CASE WHEN a.tipo_movimiento = 'S' THEN d.cantidad ELSE -d.cantidad END"
        Return Muestras("ROW_NUMBER() OVER (ORDER BY a.fecha, a.idkardex, d.secuencia) AS ""ID"", a.idkardex AS ""IDKARDEX"", a.idtransaccion AS ""IDTRANSACCION"", " &
                        "a.codigo_documento AS ""CODIGO_DOCUMENTO"", a.fecha AS ""FECHA"", t.temporada AS ""TEMPORADA"", m.marca AS ""MARCA"", " &
                        "CAST(a.numero_serie AS varchar(10)) || '-' || CAST(a.numero_documento AS varchar(20)) AS ""NRO_DOCUMENTO"", a.idalmacen AS ""IDALMACEN"", al.almacen AS ""ALMACEN"", " &
                        "a.idmovimiento AS ""IDMOVIMIENTO"", mv.movimiento_almacen AS ""MOVIMIENTO_ALMACEN"", d.codigo_producto AS ""CODIGO_PRODUCTO"", " &
                        "CASE WHEN a.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END AS ""CANTIDAD_INGRESO"", CASE WHEN a.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END AS ""CANTIDAD_SALIDA"", " &
                        "SUM(" & Muestra & ") OVER (PARTITION BY d.codigo_producto ORDER BY a.fecha, a.idkardex, d.secuencia) AS ""SALDO"", d.costo_movimiento AS ""COSTO_VENTA"", " &
                        "p.producto AS ""PRODUCTO"", CAST(CURRENT_DATE - CAST(a.fecha AS date) AS int) AS ""ANTIGUEDAD"", p.precio AS ""PV_MAYORISTA"", " &
                        StockMuestra("sk.idalmacen = a.idalmacen") & ", " & Muestra & " AS ""COLUMNORDER""", "ORDER BY a.fecha, a.idkardex, d.secuencia", IdPersona, Desde, Hasta, IdAlmacen)
    End Function

    ''' <summary>The consignment lines (a kardex, d its lines, p product, m brand, t season, al warehouse, mv movement) of the customer in the warehouse and
    ''' dates: Columnas after SELECT, Resto after the filter.</summary>
    Private Shared Function Muestras(Columnas As String, Resto As String, IdPersona As Object, Desde As Object, Hasta As Object, IdAlmacen As Object) As DataTable
        Return Datos.Tabla("SELECT " & Columnas & " FROM kardex a JOIN detalle_kardex d ON d.idkardex = a.idkardex LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
                           "LEFT JOIN marca m ON m.codigo_marca = p.codigo_marca LEFT JOIN temporada t ON t.codigotemporada = p.codigotemporada LEFT JOIN almacen al ON al.idalmacen = a.idalmacen " &
                           "LEFT JOIN almacen_movimiento mv ON mv.idmovimiento = a.idmovimiento WHERE a.flag_consignacion = 'S' AND a.codigo_estado <> '05' AND (@p = 0 OR a.idpersona = @p) " &
                           "AND (@a = 0 OR a.idalmacen = @a) AND a.fecha >= @d AND a.fecha < @h " & Resto, "@p", Id(IdPersona), "@a", Id(IdAlmacen),
                           "@d", Fecha(Desde, New Date(1900, 1, 1)).Date, "@h", Fecha(Hasta, New Date(2999, 1, 1)).Date.AddDays(1))
    End Function

    ''' <summary>The line's product's stock in the warehouses Almacen (SQL over sk) as STOCK_MAYORISTA, for Muestras.</summary>
    Private Shared Function StockMuestra(Almacen As String) As String
        Return "(SELECT COALESCE(SUM(CASE WHEN sk.tipo_movimiento = 'S' THEN -sd.cantidad ELSE sd.cantidad END), 0) FROM kardex sk JOIN detalle_kardex sd ON sd.idkardex = sk.idkardex " &
               "WHERE sk.codigo_estado <> '05' AND sd.codigo_producto = d.codigo_producto AND " & Almacen & ") AS ""STOCK_MAYORISTA"""
    End Function

    ''' <summary>Warehouse requirements of the dates with what was requested and served (fecha_atendido: the last exit that served the line) and the
    ''' product's stock in the warehouses of the requirement's company (stock_empresa), in all (stock_grupo), and in all less what open requirements still ask for (Stock_total_neto).</summary>
    Public Shared Function Listar_Analisis_RQ(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Dim existencias = "(SELECT " & Stock & " FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex JOIN almacen ak ON ak.idalmacen = k.idalmacen WHERE k.codigo_estado <> '05' AND d.codigo_producto = x.codigo_producto"
        Return Datos.Tabla("SELECT x.*, COALESCE(" & existencias & " AND ak.idempresa = x.idempresa), 0) AS stock_empresa, g.stock_grupo, g.stock_grupo - " &
            "(SELECT COALESCE(SUM(q.cantidad - q.cantidad_atendida), 0) FROM requerimiento_kardex_detalle q JOIN requerimiento_kardex rq ON rq.idrequerimiento = q.idrequerimiento " &
            "WHERE q.codigo_producto = x.codigo_producto AND rq.codigo_estado <> '05' AND q.cantidad > q.cantidad_atendida) AS Stock_total_neto FROM (" &
            "SELECT r.idrequerimiento, CAST(r.numero_serie AS varchar(10)) || '-' || CAST(r.numero_documento AS varchar(20)) AS documento, r.numero_documento, r.fecha_requerimiento, " &
            "al.idempresa, em.empresa, al.almacen, d.codigo_producto, p.producto, d.cantidad, d.cantidad_atendida, d.cantidad - d.cantidad_atendida AS pendiente, r.nombre_solicitante, " &
            "(SELECT MAX(k.fecha) FROM kardex k JOIN detalle_kardex d2 ON d2.idkardex = k.idkardex WHERE k.codigo_estado <> '05' AND k.tipo_movimiento = 'S' " &
            "AND r.idrequerimiento IN (k.idrequerimiento, d2.idrequerimiento) AND d2.codigo_producto = d.codigo_producto) AS fecha_atendido, e.estado, r.obs " &
            "FROM requerimiento_kardex r JOIN requerimiento_kardex_detalle d ON d.idrequerimiento = r.idrequerimiento " &
            "LEFT JOIN almacen al ON al.idalmacen = COALESCE(NULLIF(r.idalmacen, 0), r.idalmacen_origen) LEFT JOIN empresa em ON em.idempresa = al.idempresa LEFT JOIN estado e ON e.codigo_estado = r.codigo_estado " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE r.codigo_estado <> '05' AND r.fecha_requerimiento >= @d AND r.fecha_requerimiento < @h) x " &
            "CROSS JOIN LATERAL (SELECT COALESCE(" & existencias & "), 0) AS stock_grupo) g ORDER BY x.fecha_requerimiento",
            "@d", Fecha(Desde, New Date(1900, 1, 1)).Date, "@h", Fecha(Hasta, New Date(2999, 1, 1)).Date.AddDays(1))
    End Function

    ''' <summary>Products with stock and no exit in the dates (obsolete), with their last movement.</summary>
    Public Shared Function Listar_Obsolescencia(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT x.*, x.stock AS stock_actual, p.codigo_barras, p.codigo_padre, p.categoria, p.linea, p.sublinea, p.marca, p.temporada, p.origen, u.* FROM (" &
            "SELECT k.idalmacen, al.almacen, d.codigo_producto, p.producto, " & Stock & " AS stock, MAX(k.fecha) AS ultimo_movimiento FROM kardex k " &
            "JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN almacen al ON al.idalmacen = k.idalmacen LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "WHERE k.codigo_estado <> '05' GROUP BY k.idalmacen, al.almacen, d.codigo_producto, p.producto HAVING " & Stock & " > 0 AND NOT EXISTS (SELECT 1 FROM kardex k2 " &
            "JOIN detalle_kardex d2 ON d2.idkardex = k2.idkardex WHERE k2.idalmacen = k.idalmacen AND d2.codigo_producto = d.codigo_producto AND k2.tipo_movimiento = 'S' " &
            "AND k2.codigo_estado <> '05' AND k2.fecha >= @d AND k2.fecha < @h)) x LEFT JOIN producto p ON p.codigo_producto = x.codigo_producto " &
            "LEFT JOIN LATERAL (SELECT k.fecha, k.idempresa, k.codigo_documento, dc.documento, CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS nro_documento, " &
            "k.idmovimiento, m.movimiento_almacen, d.cantidad FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN documento dc ON dc.codigo_documento = k.codigo_documento " &
            "LEFT JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento WHERE k.idalmacen = x.idalmacen AND d.codigo_producto = x.codigo_producto AND k.codigo_estado <> '05' " &
            "ORDER BY k.fecha DESC, k.idkardex DESC LIMIT 1) u ON TRUE ORDER BY x.almacen, x.producto",
            "@d", Fecha(Desde, New Date(1900, 1, 1)).Date, "@h", Fecha(Hasta, New Date(2999, 1, 1)).Date.AddDays(1))
    End Function

    ''' <summary>The guides of the distribution orders (kardex.iddistribucion; 0: all), one row per guide and product: what went out (1. SALIDA)
    ''' and what came back (2. INGRESO), in units (cantidad, also in cajas until the screen splits them by presentation); Filtro is given SQL over a.</summary>
    Public Shared Function analisisLiquidacionPorOD(ByVal IdOrden As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT a.* FROM (SELECT k.iddistribucion, e.estado AS estado_od, CAST(k.fecha AS date) AS fecha, k.fecha AS fecha_emision, dc.documento AS tipo_documento, " &
            "CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS numero_documento, v.vendedor, COALESCE(k.nombre, pe.persona) AS persona, " &
            "k.usuario_creador, CASE WHEN k.tipo_movimiento = 'S' THEN '1. SALIDA' ELSE '2. INGRESO' END AS tipo_movimiento, d.codigo_producto, p.producto, p.producto2, p.codigo_barras, " &
            "p.codigo_unimed, u.unidad_medida, p.codigo_categoria AS idcategoria, p.categoria, p.categoria AS categoria2, p.linea, p.sublinea, SUM(d.cantidad) AS cantidad, SUM(d.cantidad) AS cajas, " &
            "CAST(0 AS numeric(18,4)) AS botellas, CAST(0 AS numeric(18,4)) AS saldo_cajas, CAST(0 AS numeric(18,4)) AS saldo_botellas FROM kardex k " &
            "JOIN detalle_kardex d ON d.idkardex = k.idkardex JOIN orden_distribucion o ON o.iddistribucion = k.iddistribucion LEFT JOIN estado e ON e.codigo_estado = o.codigo_estado " &
            "LEFT JOIN vendedor v ON v.codigo_vendedor = o.idvendedor LEFT JOIN persona pe ON pe.idpersona = k.idpersona LEFT JOIN documento dc ON dc.codigo_documento = k.codigo_documento " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto LEFT JOIN unidad_medida u ON u.codigo_unimed = p.codigo_unimed WHERE k.codigo_estado <> '05' " &
            "AND (@o = 0 OR k.iddistribucion = @o) GROUP BY k.idkardex, k.iddistribucion, e.estado, k.fecha, dc.documento, k.numero_serie, k.numero_documento, v.vendedor, k.nombre, " &
            "pe.persona, k.usuario_creador, k.tipo_movimiento, d.codigo_producto, p.producto, p.producto2, p.codigo_barras, p.codigo_unimed, u.unidad_medida, p.codigo_categoria, p.categoria, " &
            "p.linea, p.sublinea) a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.iddistribucion, a.tipo_movimiento, a.producto", "@o", Id(IdOrden))
    End Function

    Public Shared Function liquidacionDevoluciones(ByVal IdOrden As Object) As DataTable
        Return Datos.Tabla(Detalle & " AND k.idorden = @o AND k.tipo_movimiento = 'E' AND k.codigo_estado <> '05' ORDER BY k.fecha, d.secuencia", "@o", Id(IdOrden))
    End Function

    ''' <summary>Exits charged to the work order (kardex.idot), valued at their cost (costo_movimiento, costo_movimientod: the line's total).</summary>
    Public Shared Function traerConsumosPorOT(ByVal IdOT As Object) As DataTable
        Return Datos.Tabla("SELECT d.codigo_producto, p.producto, d.cantidad, d.costo_movimiento / NULLIF(d.cantidad, 0) AS costo_unitario, d.costo_movimiento, d.costo_movimientod, d.costo_movimiento AS importe, k.fecha, k.idkardex FROM kardex k " &
            "JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE k.idot = @ot AND k.tipo_movimiento = 'S' " &
            "AND k.codigo_estado <> '05' ORDER BY k.fecha", "@ot", Id(IdOT))
    End Function

    ''' <summary>Values the entry lines at the import's unit costs (TB: idkardex, codigo_producto, costo_unitario_soles, costo_unitario_dolares).</summary>
    Public Shared Function recalculaCostosPorImportacion(ByVal TB As DataTable, ByVal IdAuditoria As Object) As Boolean
        Using l As New Datos.Lote()
            For Each r As DataRow In TB.Rows
                l.Ejecutar("UPDATE detalle_kardex SET costo_movimiento = @s * cantidad, costo_movimientod = @d * cantidad WHERE idkardex = @k AND codigo_producto = @p",
                           "@k", Id(r("idkardex")), "@p", CStr(r("codigo_producto")), "@s", CDec(Val(If(TB.Columns.Contains("costo_unitario_soles"), r("costo_unitario_soles"), 0).ToString())),
                           "@d", CDec(Val(If(TB.Columns.Contains("costo_unitario_dolares"), r("costo_unitario_dolares"), 0).ToString())))
            Next
            l.Auditar(Id(IdAuditoria), "MODIFICACION", "RECALCULO DE COSTOS POR IMPORTACION")
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Marks the document as having its accounting entry (flag_voucher S) when its movement generates one.</summary>
    Public Shared Function Genera_Voucher_Contable_Kardex_Movimiento(ByVal IdKardex As Object) As Boolean
        Return Datos.Ejecutar("UPDATE kardex SET flag_voucher = 'S' WHERE idkardex = @k AND idmovimiento IN (SELECT idmovimiento FROM almacen_movimiento " &
                              "WHERE flag_genera_voucher_contable = 'S' OR flag_asiento_consumo = 'S')", "@k", Id(IdKardex)) > 0
    End Function

    ''' <summary>Transfer of a replenishment: an exit from the origin and its entry into the destination, with the replenishment's lines.</summary>
    Public Shared Function GenerarTransferencia(ByVal E_C As ReposicionesCabecera_BE, ByVal Lista_Detalle As List(Of ReposicionesDetalle_BE)) As Boolean
        Dim mov = Datos.Tabla("SELECT idmovimiento, idmovimiento_inverso FROM almacen_movimiento WHERE flag_transferencia = 'S' AND entrada_salida = 'S' AND codigo_estado = '01' ORDER BY idmovimiento")
        If mov.Rows.Count = 0 Then Return False
        ' The transfer is recorded first (its idkardex_origen takes the guide off the list), then its documents.
        E_C.IdReposicion = Reposiciones_BL.Nuevo_Cabecera(E_C)
        For Each d In Lista_Detalle : d.IdReposicion = E_C.IdReposicion : Next
        Reposiciones_BL.Nuevo_Detalle(Lista_Detalle)
        Dim s As New Kardex_BE With {.IdAlmacen = E_C.IdAlmacen_Origen, .Idalmacen_destino = E_C.IdAlmacen_Destino, .Codigo_Documento = "005", .Fecha = Now,
            .IdMovimiento = Id(mov.Rows(0)("idmovimiento")), .Tipo_movimiento = "S", .idreposicion = E_C.IdReposicion, .idempresa = E_C.IdEmpresa, .Glosa = E_C.Glosa,
            .Detalles = New List(Of Kardex_BE.DetalleBE)}
        ' The goods leave the origin and enter the destination at the origin's average cost, in soles and in dollars (002), as Mov. Internos costs a transfer.
        For Each d In Lista_Detalle
            s.Detalles.Add(New Kardex_BE.DetalleBE With {.Codigo_Producto = d.Codigo_Producto, .Cantidad = d.Cantidad, .Precio_Unitario = d.Precio_Unitario,
                .Costo_Movimiento = Costo(d.Codigo_Producto, E_C.IdAlmacen_Origen) * d.Cantidad, .Costo_MovimientoD = Costo(d.Codigo_Producto, E_C.IdAlmacen_Origen, "002") * d.Cantidad})
        Next
        Dim e As New Kardex_BE With {.IdAlmacen = E_C.IdAlmacen_Destino, .idalmacen_origen = E_C.IdAlmacen_Origen, .Codigo_Documento = "007", .Fecha = Now,
            .IdMovimiento = Id(mov.Rows(0)("idmovimiento_inverso")), .Tipo_movimiento = "E", .idreposicion = E_C.IdReposicion, .idempresa = E_C.IdEmpresa, .Glosa = E_C.Glosa}
        Return Nuevo(s, e, Nothing, Nothing, Nothing) > 0
    End Function

    ''' <summary>Queues the document (header and lines, as XML) for the broker: a pending message (estado 09, idqueue 2) in QUEUE_MQ.</summary>
    Public Shared Sub EnviarColasRabbitLog(ByVal IdKardex As Object)
        Dim ds As New DataSet("kardex")
        ds.Tables.Add(Datos.Tabla(Cabecera & " AND a.idkardex = @k", "@k", Id(IdKardex))) : ds.Tables(0).TableName = "cabecera"
        ds.Tables.Add(Listar_Todos_Detalles(IdKardex, 0)) : ds.Tables(1).TableName = "detalle"
        Encolar("KARDEX", ds.GetXml(), CStr(Id(IdKardex)))
        Datos.Ejecutar("UPDATE kardex SET flag_enviado_cola = 'S' WHERE idkardex = @k", "@k", Id(IdKardex))
    End Sub

    Friend Shared Sub Encolar(Cola As String, Texto As String, Llave As String)
        Datos.Ejecutar("INSERT INTO torberio_queue.dbo.QUEUE_MQ (queue, fecha, txt, idqueue, estado, IDORDER, tipo, MAQUINA) VALUES (@q, CURRENT_TIMESTAMP, @t, '2', '09', @k, @q, @m)",
                       "@q", Cola, "@t", Texto, "@k", Llave, "@m", Environment.MachineName)
    End Sub

    ''' <summary>Queues the transfer documents of the replenishment (Tipo A: automatic, M: manual) for the broker.</summary>
    Public Shared Sub EnviarColasRabbitTransferencias(ByVal IdReposicion As Object, ByVal Tipo As Object)
        For Each r As DataRow In Datos.Tabla("SELECT idkardex FROM kardex WHERE idreposicion = @r AND codigo_estado <> '05'", "@r", Id(IdReposicion)).Rows
            EnviarColasRabbitLog(r("idkardex"))
        Next
    End Sub

    ''' <summary>Documents not yet sent to the queue (the log the queue tray shows, idtxt being the idkardex).</summary>
    Public Shared Function TraerLogTxtCabecera() As DataTable
        Return Datos.Tabla("SELECT a.idkardex AS idtxt, a.idkardex, a.fecha, a.codigo_documento, a.numero_serie, a.numero_documento, al.almacen, a.glosa FROM kardex a " &
                           "LEFT JOIN almacen al ON al.idalmacen = a.idalmacen WHERE a.flag_enviado_cola = 'N' AND a.idreposicion IS NOT NULL AND a.codigo_estado <> '05' ORDER BY a.fecha")
    End Function

    Public Shared Sub ActualizarLogTxtCabecera(ByVal IdTxt As Object)
        Datos.Ejecutar("UPDATE kardex SET flag_enviado_cola = 'S' WHERE idkardex = @k", "@k", Id(IdTxt))
    End Sub

    ''' <summary>Replenishments whose transfer documents are not yet all sent (IDREPOSICION, TIPO).</summary>
    Public Shared Function ListarReposicionesParaEnviarColas() As DataTable
        Return Datos.Tabla("SELECT k.idreposicion AS IDREPOSICION, 'A' AS TIPO, MIN(k.fecha) AS FECHA, COUNT(*) AS DOCUMENTOS FROM kardex k WHERE k.idreposicion IS NOT NULL " &
                           "AND k.flag_enviado_cola = 'N' AND k.codigo_estado <> '05' GROUP BY k.idreposicion ORDER BY k.idreposicion")
    End Function

    Public Shared Sub ActualizarReposicionesParaEnviarColas(ByVal IdReposicion As Object)
        Datos.Ejecutar("UPDATE kardex SET flag_enviado_cola = 'S' WHERE idreposicion = @r", "@r", Id(IdReposicion))
    End Sub

    ''' <summary>The guide's print data set: one empty table GUIA_REMISION with the columns the screens fill (a row per line of each guide).</summary>
    Public Shared Function listaGuiaRemision() As DataSet
        Dim ds = OrdenDistribucion_BL.Esquema("DireccionCliente", "almacen_origen", "botellas", "brevete_transportista", "cajas", "cantidad", "cliente_telefono_fijo",
            "cliente_telefono_movil", "codigo_barras", "codigo_padre", "codigo_producto", "color", "comprobante", "conductor_transportista", "constancia_inscripcion_transportista",
            "descripcion", "descripcion2", "destinatario", "direccion_entrega", "direccion_salida", "direccion_sucursal", "fecha_emision", "fecha_traslado", "folio", "generico", "glosa",
            "idmovimiento", "idreposicion", "importe_subtotal", "moneda", "motivo_traslado", "numero_guia", "obs_det", "obs_ot", "placa_transportista", "precio_unitario",
            "proyecto", "ruc", "ruc_transportista", "simbolo_moneda", "sucursal_destino", "talla", "transportista", "unidad_medida", "vehiculo_transportista", "vendedor",
            "vendedor_telefono")
        ds.Tables(0).TableName = "GUIA_REMISION"
        Return ds
    End Function

End Class
