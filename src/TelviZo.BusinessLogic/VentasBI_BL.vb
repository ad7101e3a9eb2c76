''' <summary>Sales analyses (pivot screens DM*): every line sold of a product (a letter's lines hold none), with its product's brand (g), category (f), line (h), season (x) and
''' branch (d, j) at hand, so that the screens' given filter texts apply; credit notes count negative (factor -1 on their quantities and
''' cost; their amounts negative whichever way they are stored: the register's negative, Reg. Doc. Ventas' positive); a debit note (documento.flag_notadebito)
''' counts its amount only, its lines' units and cost (its invoice's, which moved the goods) at 0.</summary>
Public Class VentasBI_BL

    ''' <summary>The sign that makes a credit note's line amount negative (a positive one times -1), and the rate that gives a dollar document's amount in soles.</summary>
    Private Const Nota As String = "CASE WHEN c.flag_notacredito = 'S' AND l.importe_total > 0 THEN -1 ELSE 1 END * CASE WHEN c.codigo_moneda = '02' THEN c.tipo_cambio ELSE 1 END * "

    Friend Const Lineas As String = "SELECT a.*, g.marca, f.categoria, h.linea, x.item AS temporada, d.sucursal, d.sucursal AS punto_emision, d.idcanal, " &
        "CAST(d.idcanal AS varchar(10)) AS canal, e.empresa FROM (SELECT c.idtransaccion, c.idempresa, c.idsucursal, c.fecha_documento, CAST(c.fecha_documento AS date) AS fecha_documento2, " &
        "EXTRACT(YEAR FROM c.fecha_documento) AS anio, EXTRACT(MONTH FROM c.fecha_documento) AS mes, c.codigo_documento, c.numero_serie, c.numero_documento, c.documento, " &
        "c.flag_notacredito, c.idpersona, COALESCE(pe.persona, c.nombre) AS persona, pe.numero_identidad, pe.email1, pe.telefono, pe.direccion, pe.distrito, c.idvendedor, " &
        "l.secuencia, l.codigo_producto, COALESCE(p.producto, l.producto) AS producto, p.codigo_padre, p.codigo_marca, p.codigo_categoria AS idcategoria, p.codigo_linea AS idlinea, " &
        "p.sublinea, p.coleccion, p.color, p.talla, p.origen, p.codigo_unimed AS unidad_medida, p.codigotemporada, p.codigo_barras, " &
        "CASE WHEN c.flag_notacredito = 'S' THEN -1 ELSE 1 END AS factor, l.cantidad * CASE WHEN c.flag_notacredito = 'S' THEN -1 WHEN dn.flag_notadebito = 'S' THEN 0 ELSE 1 END AS cantidad, l.precio_unitario * CASE WHEN c.codigo_moneda = '02' THEN c.tipo_cambio ELSE 1 END AS precio_unitario, " &
        "l.porcentaje_descuento AS porc_descuento, " & Nota & "l.importe_descuento AS importe_descuento, " & Nota & "l.importe_subtotal AS importe_subtotal, " &
        Nota & "l.importe_impuesto AS importe_impuesto, " & Nota & "l.importe_total AS importe_total, " &
        "l.costo_unitario, l.cantidad * l.costo_unitario * CASE WHEN c.flag_notacredito = 'S' THEN -1 WHEN dn.flag_notadebito = 'S' THEN 0 ELSE 1 END AS costo_venta FROM detalle_documento l " &
        "INNER JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto " &
        "LEFT JOIN persona pe ON pe.idpersona = c.idpersona LEFT JOIN documento dn ON dn.codigo_documento = c.codigo_documento WHERE c.codigo_estado <> '05' AND l.codigo_producto <> '' AND c.fecha_documento >= @d AND c.fecha_documento < @h) a " &
        "LEFT JOIN marca g ON g.codigo_marca = a.codigo_marca LEFT JOIN familia_categoria f ON f.idcategoria = a.idcategoria " &
        "LEFT JOIN familia_linea h ON h.idcategoria = a.idcategoria AND h.idlinea = a.idlinea LEFT JOIN (SELECT codigotemporada AS iditem, temporada AS item FROM temporada) x " &
        "ON x.iditem = a.codigotemporada LEFT JOIN m_sucursales d ON d.idsucursal = a.idsucursal LEFT JOIN m_sucursales j ON j.idsucursal = a.idsucursal " &
        "LEFT JOIN empresa e ON e.idempresa = a.idempresa WHERE 1 = 1"

    ''' <summary>The lines between the dates: Filtro is given SQL over the aliases a, g, f, h, x, d, j; IdPersona (not 0) one customer;
    ''' Filtro2 given SQL over the row (T1: departamento, provincia, distrito, zona, TXD ...; FECHA, venta_neta_actual and costo_venta_txd
    ''' are the day, the net sale and its cost under the names of the B2B pivot, costo_venta2_q that net cost as DMVentas names it; the
    ''' department store (TXD, departamental) is the customer, its store (sucursal_txd, *_LOCAL_TXD) the branch that sold, its corner the
    ''' brand, and the *_txd, *_SB and *_ACTUAL names give the line's product, parent (DESC_PADRE_*: the parent product's description), season, cost, price and units).</summary>
    Friend Shared Function Ventas(Desde As Object, Hasta As Object, Filtro As Object, IdPersona As Integer, Filtro2 As Object) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT v.*, CAST(NULL AS varchar(100)) AS departamento, CAST(NULL AS varchar(100)) AS provincia, CAST(NULL AS varchar(100)) AS zona, " &
                           "v.persona AS TXD, v.persona AS departamental, v.marca AS corner_marca_txd, v.codigo_marca AS idcorner, v.sucursal AS sucursal_txd, v.idsucursal AS idsucursal_txd, " &
                           "v.codigo_producto AS codigo_producto_txd, v.producto AS producto_txd, v.codigo_padre AS padre_txd, v.codigo_padre AS codigo_padre_txt, v.temporada AS temporada_txd, " &
                           "v.costo_unitario AS costo_unitario_txd, v.precio_unitario AS pvp_publico, v.codigo_padre AS CODIGO_PADRE_SB, v.codigo_producto AS CODIGO_HIJO_SB, " &
                           "v.producto AS DESC_HIJO_SB, v.codigo_producto AS SKU_TXD, v.codigo_padre AS SKU_PADRE_TXD, v.producto AS DESC_HIJO_TXD, pp.producto AS DESC_PADRE_SB, pp.producto AS DESC_PADRE_TXD, v.idsucursal AS CODIGO_LOCAL_TXD, " &
                           "v.sucursal AS DESC_LOCAL_TXD, v.temporada AS TEMPORADA_SB, v.temporada AS TEMPORADA_TXD, v.cantidad AS VENTA_UND_ACTUAL, v.costo_venta AS VENTA_COSTO_ACTUAL, " &
                           "v.importe_subtotal - v.costo_venta AS CONTRIBUICION_TOTAL, CAST(EXTRACT(DAY FROM v.fecha_documento) AS int) AS DIA, CAST(EXTRACT(WEEK FROM v.fecha_documento) AS int) AS SEMANA, v.fecha_documento2 AS FECHA, v.importe_subtotal AS venta_neta_actual, v.costo_venta AS costo_venta_txd, v.costo_venta AS costo_venta2_q FROM (" & Lineas & Datos.Filtro(Filtro) & " AND (@p = 0 OR a.idpersona = @p)) v LEFT JOIN producto pp ON pp.codigo_producto = v.codigo_padre) T1 WHERE 1 = 1" & Datos.Filtro(Filtro2) &
                           " ORDER BY T1.fecha_documento, T1.idtransaccion, T1.secuencia", "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1), "@p", IdPersona)
    End Function

    ''' <summary>Sales lines between the dates (cadenaX over the lines, the customer, cadenaY over the row); the 3-argument form (B2B) takes
    ''' its conditions over the row T1.</summary>
    Public Shared Function DMVentasTXD(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object, Optional ByVal IdPersona As Integer = -1, Optional ByVal Filtro2 As Object = Nothing) As DataTable
        If IdPersona < 0 Then Return Ventas(Desde, Hasta, Nothing, 0, Filtro)
        Return Ventas(Desde, Hasta, Filtro, IdPersona, Filtro2)
    End Function

    ''' <summary>The lines as Ventas gives them, with the stores' Potencial and Visitantes (0: no store traffic is recorded, as in the
    ''' POS sales summary).</summary>
    Public Shared Function DMAnalisisXcanal(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object, ByVal IdPersona As Integer, ByVal Filtro2 As Object) As DataTable
        Dim dt = Ventas(Desde, Hasta, Filtro, IdPersona, Filtro2)
        dt.Columns.Add("Potencial", GetType(Decimal), "0")
        dt.Columns.Add("Visitantes", GetType(Decimal), "0")
        Return dt
    End Function

    ''' <summary>The sales analysis (AnalisisVentas): the lines between the dates, Filtro given SQL over the aliases, IdPersona (not 0) one customer.</summary>
    Public Shared Function AnalisisVentas(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object, ByVal IdPersona As Integer) As DataTable
        Return Ventas(Desde, Hasta, Filtro, IdPersona, Nothing)
    End Function

    Public Shared Function DMVentas(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object, ByVal IdPersona As Integer, ByVal Filtro2 As Object) As DataTable
        Return Ventas(Desde, Hasta, Filtro, IdPersona, Filtro2)
    End Function

    Public Shared Function DMClientes(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object, ByVal IdPersona As Object, ByVal Filtro2 As Object) As DataTable
        Return Ventas(Desde, Hasta, Filtro, CInt(Val(If(IdPersona, 0))), Filtro2)
    End Function

    ''' <summary>The customers who bought (idpersona, persona; TXD, the department store as the sales rows name it).</summary>
    Public Shared Function DMVentas_TXDCliente() As DataTable
        Return Datos.Tabla("SELECT DISTINCT p.idpersona, p.persona, p.numero_identidad, p.persona AS TXD FROM cabecera_documento c INNER JOIN persona p ON p.idpersona = c.idpersona ORDER BY p.persona")
    End Function

    ''' <summary>Warehouse movements between the dates, annulled documents (05) left out as Movimientos leaves them (a: movement line, b: product); Filtro is given SQL over them. A sale's movement
    ''' (flag_venta) gives its sale document (doc_vta): other movements keep other ids in idtransaccion (a transformation its own).</summary>
    Public Shared Function DMMovimiento(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT a.*, b.producto, b.producto2, b.codigo_barras, b.codigo_padre, b.categoria, b.linea, b.sublinea, b.marca, b.temporada, b.coleccion, b.origen, " &
            "al.almacen, ad.almacen AS almacen_destino, e.empresa FROM (SELECT k.idkardex, k.idempresa, k.idalmacen, k.idalmacen_destino, k.idmovimiento, k.tipo_movimiento, k.fecha, k.glosa, " &
            "CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS doc_alm, k.idtransaccion, d.codigo_producto, " &
            "CASE WHEN k.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END AS ingresos, CASE WHEN k.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END AS salidas, " &
            "CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END AS saldo, d.costo_movimiento, " &
            "(SELECT m.movimiento_almacen FROM almacen_movimiento m WHERE m.idmovimiento = k.idmovimiento) AS movimiento_almacen, " &
            "(SELECT c.documento FROM cabecera_documento c JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento AND m.flag_venta = 'S' WHERE c.idtransaccion = k.idtransaccion AND k.idtransaccion <> 0) AS doc_vta, " &
            "CASE WHEN k.tipo_movimiento = 'E' THEN k.numero_documento_factura END AS guia_ingreso, (SELECT 'OC-' || CAST(o.numero_orden AS varchar(20)) FROM compras_orden_cabecera o WHERE o.idorden = COALESCE(NULLIF(d.idorden, 0), k.idorden)) AS nro_oc, " &
            "(SELECT p.persona FROM persona p WHERE p.idpersona = k.idpersona AND k.tipo_persona = 2) AS proveedor, " &
            "(SELECT MAX(s.usuario_creacion) FROM compras_orden_detalle od JOIN compras_solicitud_cabecera s ON s.idsolicitud = od.idsolicitud WHERE od.idorden = COALESCE(NULLIF(d.idorden, 0), k.idorden)) AS usuario_solicitante " &
            "FROM kardex k INNER JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
            "WHERE k.codigo_estado <> '05' AND k.fecha >= @d AND k.fecha < @h) a LEFT JOIN (SELECT p.*, p.codigo_categoria AS idcategoria FROM producto p) b ON b.codigo_producto = a.codigo_producto " &
            "LEFT JOIN almacen al ON al.idalmacen = a.idalmacen LEFT JOIN almacen ad ON ad.idalmacen = a.idalmacen_destino LEFT JOIN empresa e ON e.idempresa = a.idempresa WHERE 1 = 1" &
            Datos.Filtro(Filtro) & " ORDER BY a.fecha, a.idkardex", "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1))
    End Function

    ''' <summary>Depth of the assortment: per branch and product, units and amount sold between the dates.</summary>
    Public Shared Function DMProfundidad(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT v.sucursal, v.marca, v.categoria, v.linea, v.codigo_producto, v.producto, SUM(v.cantidad) AS cantidad, SUM(v.importe_total) AS importe_total, " &
                           "COUNT(DISTINCT v.idtransaccion) AS tickets FROM (" & Lineas & ") v GROUP BY v.sucursal, v.marca, v.categoria, v.linea, v.codigo_producto, v.producto " &
                           "ORDER BY v.sucursal, v.producto", "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1))
    End Function

    ''' <summary>Depth of the assortment for the pivot (DMProfundidad): per branch, product, month and week, units, net amount and cost sold
    ''' between the dates, and the same of the year before (hist); Filtro is given SQL over the row (v).</summary>
    Public Shared Function DMProfundidad(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Dim d = ConsultasVentasCaja_BL.Dia(Desde), h = ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1)
        Return Datos.Tabla("SELECT v.empresa, v.sucursal, v.categoria, v.linea, v.codigo_padre, v.codigo_producto, v.producto, v.marca, v.coleccion, v.origen AS hecho_en, v.temporada, " &
            "v.mes, EXTRACT(WEEK FROM v.fecha_documento) AS semana, SUM(CASE WHEN v.fecha_documento >= @d THEN v.cantidad ELSE 0 END) AS venta_unid_actual, " &
            "SUM(CASE WHEN v.fecha_documento >= @d THEN v.importe_subtotal ELSE 0 END) AS venta_neta_actual, SUM(CASE WHEN v.fecha_documento >= @d THEN v.costo_venta ELSE 0 END) AS costo_venta_actual, " &
            "SUM(CASE WHEN v.fecha_documento < @d THEN v.cantidad ELSE 0 END) AS venta_unid_hist, SUM(CASE WHEN v.fecha_documento < @d THEN v.importe_subtotal ELSE 0 END) AS venta_neta_hist, " &
            "SUM(CASE WHEN v.fecha_documento < @d THEN v.costo_venta ELSE 0 END) AS costo_venta_hist FROM (" & Lineas.Replace("c.fecha_documento >= @d AND c.fecha_documento < @h",
            "((c.fecha_documento >= @d AND c.fecha_documento < @h) OR (c.fecha_documento >= @d1 AND c.fecha_documento < @h1))") & ") v WHERE 1 = 1" & Datos.Filtro(Filtro) &
            " GROUP BY v.empresa, v.sucursal, v.categoria, v.linea, v.codigo_padre, v.codigo_producto, v.producto, v.marca, v.coleccion, v.origen, v.temporada, v.mes, " &
            "EXTRACT(WEEK FROM v.fecha_documento) ORDER BY v.sucursal, v.producto", "@d", d, "@h", h, "@d1", d.AddYears(-1), "@h1", h.AddYears(-1))
    End Function

    ''' <summary>Net sales per branch between the dates against its targets there (meta: the quotas of the branch's stores by date, reposicion_local_cuota).</summary>
    Public Shared Function DBVentasMetas(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT v.sucursal, SUM(v.importe_subtotal) AS subtotal, COALESCE(MAX(m.meta), 0) AS meta FROM (" & Lineas & ") v LEFT JOIN (SELECT r.idsucursal, SUM(q.importe) AS meta " &
                           "FROM reposicion_local_cuota q JOIN reposicion_local r ON r.idlocal = q.idlocal WHERE q.fecha >= @d AND q.fecha < @h GROUP BY r.idsucursal) m ON m.idsucursal = v.idsucursal " &
                           "GROUP BY v.idsucursal, v.sucursal ORDER BY v.sucursal", "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1))
    End Function

    ''' <summary>The company's products sold with their lowest and highest unit cost (MINSOLES, MAXSOLES).</summary>
    Public Function DMVentas_CostoMinimo(ByVal IdEmpresa As Object) As DataTable
        Return Datos.Tabla("SELECT c.idempresa AS IDEMPRESA, e.empresa AS EMPRESA, l.codigo_producto AS CODIGO_PRODUCTO, p.producto AS PRODUCTO, MIN(l.costo_unitario) AS MINSOLES, MAX(l.costo_unitario) AS MAXSOLES " &
                           "FROM detalle_documento l INNER JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto " &
                           "LEFT JOIN empresa e ON e.idempresa = c.idempresa WHERE c.idempresa = @e AND c.codigo_estado <> '05' GROUP BY c.idempresa, e.empresa, l.codigo_producto, p.producto ORDER BY l.codigo_producto", "@e", CInt(Val(If(IdEmpresa, 0))))
    End Function

    ''' <summary>The company's products sold with their average unit cost (COSTO_UNITARIO_MN: the lines' cost weighted by their quantities).</summary>
    Public Function DMVentasCostosP(ByVal IdEmpresa As Object) As DataTable
        Return Datos.Tabla("SELECT c.idempresa AS IDEMPRESA, e.empresa AS EMPRESA, l.codigo_producto AS CODIGO_PRODUCTO, p.producto AS PRODUCTO, " &
                           "ROUND(SUM(l.cantidad * l.costo_unitario) / NULLIF(SUM(l.cantidad), 0), 4) AS COSTO_UNITARIO_MN FROM detalle_documento l " &
                           "INNER JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto " &
                           "LEFT JOIN empresa e ON e.idempresa = c.idempresa WHERE c.idempresa = @e AND c.codigo_estado <> '05' GROUP BY c.idempresa, e.empresa, l.codigo_producto, p.producto " &
                           "ORDER BY l.codigo_producto", "@e", CInt(Val(If(IdEmpresa, 0))))
    End Function

    ''' <summary>Sets the unit cost of the company's lines of the product sold between the dates.</summary>
    Public Sub DMVentasActualiza(ByVal IdEmpresa As Object, ByVal Codigo_Producto As Object, ByVal Costo As Object, ByVal Desde As Object, ByVal Hasta As Object)
        Datos.Ejecutar("UPDATE detalle_documento SET costo_unitario = @costo WHERE codigo_producto = @p AND idtransaccion IN (SELECT idtransaccion FROM cabecera_documento " &
                       "WHERE idempresa = @e AND fecha_documento >= @d AND fecha_documento < @h)", "@costo", CDec(Val(If(Costo, 0))), "@p", CStr(If(Codigo_Producto, "")),
                       "@e", CInt(Val(If(IdEmpresa, 0))), "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1))
    End Sub


    ''' <summary>Annuls a sale (cabecera_documento, by idtransaccion) as Documento_Transaccion_BL does.</summary>
    Public Shared Function Anula(ByVal IdTransaccion As Object, ByVal IdAuditoria As Object) As Boolean
        Return Documento_Transaccion_BL.Anula(IdTransaccion, IdAuditoria)
    End Function

    ''' <summary>Deletes a sale that has no collections.</summary>
    Public Shared Function eliminar(ByVal IdTransaccion As Object) As Boolean
        Return Documento_Transaccion_BL.eliminar(IdTransaccion)
    End Function

End Class
