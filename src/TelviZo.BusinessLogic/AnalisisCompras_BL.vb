''' <summary>Purchasing analyses over the orders (approved, not annulled) and requests: rankings, ABC, distribution and
''' state of orders, requests by state, budget.</summary>
Public Class AnalisisCompras_BL

    ' Lines of valid orders, amounts in soles and dollars (h: header, a: line).
    Private Const Lineas As String = "SELECT h.idorden, h.numero_orden, h.codigo_documento, h.fecha_emision, h.fecha_entrega, h.fecha_vencimiento, h.idpersona, p.persona, h.codigo_moneda, " &
        "m.abreviado AS moneda, h.tipo_cambio, h.local_exterior, h.idproyecto, h.codigo_estado, e.estado, a.codigo_producto, a.descripcion_articulo AS producto, a.marca, a.codigo_unimed, " &
        "pr.categoria, pr.linea, pr.sublinea, pr.coleccion, pr.codigo_padre, pr.codigo_barras, a.cantidad, a.cantidad_atendida, a.cantidad - a.cantidad_atendida AS pendiente, a.precio_unitario, a.porc_descuento AS dscto, a.importe_total AS precio_total, a.centro_costo, a.partida, " &
        "CASE WHEN h.codigo_moneda = '01' THEN a.importe_total ELSE a.importe_total * h.tipo_cambio END AS importe_soles, " &
        "CASE WHEN h.codigo_moneda = '02' THEN a.importe_total ELSE a.importe_total / NULLIF(h.tipo_cambio, 0) END AS importe_dolares " &
        "FROM compras_orden_cabecera h JOIN compras_orden_detalle a ON a.idorden = h.idorden LEFT JOIN persona p ON p.idpersona = h.idpersona " &
        "LEFT JOIN producto pr ON pr.codigo_producto = a.codigo_producto " &
        "LEFT JOIN moneda m ON m.codigo_moneda = h.codigo_moneda LEFT JOIN estado e ON e.codigo_estado = h.codigo_estado WHERE h.codigo_estado <> '05' AND h.flag_aprobado = 'S'"

    ''' <summary>Each product of the order (IdOrden 0: of every order) with what was ordered, received and is pending; Filtro over a/h.</summary>
    Public Shared Function analisisDistribucionPorOC(ByVal Flag As Object, ByVal IdOrden As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT x.*, x.cantidad_atendida AS recepcionado, x.pendiente AS entransito, x.local_exterior AS origen, x.persona AS proveedor, x.codigo_documento AS tipo_oc, " &
                           "x.codigo_documento AS tipo FROM (" & Lineas.Replace("WHERE h.codigo_estado", "WHERE (@id = 0 OR h.idorden = @id) AND h.codigo_estado") & Datos.Filtro(Filtro) &
                           ") x ORDER BY x.numero_orden, x.codigo_producto", "@id", FilasCompras.Id(IdOrden))
    End Function

    ''' <summary>Orders of the exterior (S) or local (N) by number (0: any) and product code ("" any).</summary>
    Public Shared Function buscarOC(ByVal Flag_Corporativo As Object, ByVal Numero_OC As Object, ByVal Codigo As Object) As DataTable
        Return Datos.Tabla("SELECT DISTINCT h.idorden, h.numero_orden, h.fecha_emision, h.fecha_entrega, h.fecha_vencimiento, p.persona AS proveedor, h.local_exterior AS origen, e.estado, " &
                           "h.codigo_documento AS tipo_oc FROM compras_orden_cabecera h JOIN compras_orden_detalle a ON a.idorden = h.idorden LEFT JOIN persona p ON p.idpersona = h.idpersona " &
                           "LEFT JOIN estado e ON e.codigo_estado = h.codigo_estado WHERE h.codigo_estado <> '05' AND (@n = 0 OR h.numero_orden = @n) AND (@c = '' OR a.codigo_producto = @c) " &
                           "AND (@f = '' OR h.local_exterior = CASE WHEN @f = 'S' THEN 'E' ELSE 'L' END) ORDER BY h.numero_orden DESC",
                           "@n", FilasCompras.Id(Numero_OC), "@c", CStr(If(Codigo, "")), "@f", If(TypeOf Flag_Corporativo Is Boolean, If(CBool(Flag_Corporativo), "S", "N"), CStr(If(Flag_Corporativo, ""))))
    End Function

    ''' <summary>The top products bought in the period by quantity (C) or amount (I), descending (D) or ascending (A);
    ''' Cadena is given SQL over a (the lines).</summary>
    Public Shared Function rankingProducto(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Topx As Object, ByVal Importe_Cantidad As String, ByVal Asc_Desc As String, ByVal Cadena As String) As DataTable
        Dim orden = If(Importe_Cantidad = "C", "cantidad", "importe_soles") & If(Asc_Desc = "A", " ASC", " DESC")
        Return Ranking("SELECT x.codigo_producto, MAX(x.producto) AS producto, MAX(x.marca) AS marca, SUM(x.cantidad) AS cantidad, SUM(x.importe_soles) AS importe_soles, " &
                       "SUM(x.importe_dolares) AS importe_dolares FROM (" & Lineas & Compra_Orden_BL.Fechas("h.fecha_emision", FechaIni, FechaFin) &
                       Datos.Filtro(Cadena) & ") x GROUP BY x.codigo_producto ORDER BY " & orden, Topx, FechaIni, FechaFin)
    End Function

    ''' <summary>The orders of the product (detail of the ranking).</summary>
    Public Shared Function rankingProductoDetalle(ByVal Codigo_Producto As Object) As DataTable
        Return Datos.Tabla(Lineas & " AND a.codigo_producto = @p ORDER BY h.fecha_emision DESC", "@p", CStr(If(Codigo_Producto, "")))
    End Function

    ''' <summary>The top suppliers of the period by amount in soles; Filtro is given SQL over a (the header).</summary>
    Public Shared Function rankingProveedor(ByVal Top As Object, ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        Return Ranking("SELECT a.idpersona, p.persona, COUNT(*) AS cantidad, SUM(CASE WHEN a.codigo_moneda = '01' THEN a.importe_total ELSE a.importe_total * a.tipo_cambio END) AS importe_soles, " &
                       "SUM(CASE WHEN a.codigo_moneda = '02' THEN a.importe_total ELSE a.importe_total / NULLIF(a.tipo_cambio, 0) END) AS importe_dolares FROM compras_orden_cabecera a " &
                       "LEFT JOIN persona p ON p.idpersona = a.idpersona WHERE a.codigo_estado <> '05' AND a.flag_aprobado = 'S'" & Compra_Orden_BL.Fechas("a.fecha_emision", FechaIni, FechaFin) &
                       Datos.Filtro(Filtro) & " GROUP BY a.idpersona, p.persona ORDER BY importe_soles DESC", Top, FechaIni, FechaFin)
    End Function

    ''' <summary>The products bought in the period by amount in soles (importe_consumo), largest first, for the ABC the screen
    ''' computes; Filtro is given SQL over i (the header).</summary>
    Public Shared Function ABCCompras(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        Return Ranking("SELECT a.codigo_producto, MAX(a.descripcion_articulo) AS producto, MAX(a.marca) AS marca, MAX(pr.categoria) AS categoria, MAX(pr.linea) AS linea, " &
                       "MAX(pr.codigo_barras) AS codigo_barras, SUM(a.cantidad) AS cantidad, AVG(a.porc_descuento) AS dscto, " &
                       "SUM(CASE WHEN i.codigo_moneda = '01' THEN a.importe_total ELSE a.importe_total * i.tipo_cambio END) AS importe_consumo, " &
                       "SUM(CASE WHEN i.codigo_moneda = '02' THEN a.importe_total ELSE a.importe_total / NULLIF(i.tipo_cambio, 0) END) AS importe_dolares, " &
                       "SUM(CASE WHEN i.codigo_moneda = '01' THEN a.importe_total ELSE a.importe_total * i.tipo_cambio END) / NULLIF(SUM(a.cantidad), 0) AS precio_promedio " &
                       "FROM compras_orden_cabecera i JOIN compras_orden_detalle a ON a.idorden = i.idorden LEFT JOIN producto pr ON pr.codigo_producto = a.codigo_producto " &
                       "WHERE i.codigo_estado <> '05' AND i.flag_aprobado = 'S'" & Compra_Orden_BL.Fechas("i.fecha_emision", FechaIni, FechaFin) & Datos.Filtro(Filtro) &
                       " GROUP BY a.codigo_producto ORDER BY importe_consumo DESC", Nothing, FechaIni, FechaFin)
    End Function

    ''' <summary>Every line of the orders of the period (of the supplier; 0 any) with request and approval data.</summary>
    Public Shared Function analisisComprasPorFechas(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal IdProveedor As Integer) As DataTable
        Return Datos.Tabla("SELECT x.*, x.producto AS descripcion_articulo, x.cantidad_atendida AS cantidad_por_atender, x.local_exterior AS origen, x.codigo_documento AS tipo_documento, " &
                           "o.titulo_uso, o.area_trabajo, o.condicion_pago, o.codigo_forpag AS forma_pago, o.observacion, o.usuario_aprobacion AS aprobado_por, o.usuario_creador AS usuario_creacion, " &
                           "o.importe_descuento_global, o.flag_enviado_torbetor AS FLAG_ENVIADO_TORBETOR, s.numero_solicitud, s.fecha_solicitud AS fecha_emision_solicitud FROM (" & Lineas &
                           Compra_Orden_BL.Fechas("h.fecha_emision", FechaIni, FechaFin) & " AND (@p = 0 OR h.idpersona = @p)) x JOIN compras_orden_cabecera o ON o.idorden = x.idorden " &
                           "LEFT JOIN compras_orden_detalle d ON d.idorden = x.idorden AND d.codigo_producto = x.codigo_producto LEFT JOIN compras_solicitud_cabecera s ON s.idsolicitud = d.idsolicitud " &
                           "ORDER BY x.fecha_emision, x.numero_orden", "@p", IdProveedor, "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>The requests of the year counted by state, in one row: a column per state (its name, spaces as "_") and total_SC.</summary>
    Public Shared Function analisisEstadoSolicitudes(ByVal Anio As Integer) As DataTable
        Dim conteo = Datos.Tabla("SELECT COALESCE(e.estado, a.codigo_estado) AS estado, COUNT(*) AS cantidad FROM compras_solicitud_cabecera a LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
                                 "WHERE a.fecha_solicitud >= @ini AND a.fecha_solicitud < @fin GROUP BY COALESCE(e.estado, a.codigo_estado) ORDER BY 1",
                                 "@ini", New Date(Anio, 1, 1), "@fin", New Date(Anio + 1, 1, 1))
        Dim dt As New DataTable
        Dim total = 0
        For Each r As DataRow In conteo.Rows
            dt.Columns.Add(CStr(r("estado")).Replace(" ", "_"), GetType(Integer))
            total += CInt(r("cantidad"))
        Next
        dt.Columns.Add("total_SC", GetType(Integer))
        Dim fila = dt.NewRow()
        For Each r As DataRow In conteo.Rows
            fila(CStr(r("estado")).Replace(" ", "_")) = CInt(r("cantidad"))
        Next
        fila("total_SC") = total
        dt.Rows.Add(fila)
        Return dt
    End Function

    ''' <summary>Budget view: the approved orders' amounts in soles by cost centre of their distributions.</summary>
    Public Shared Function analisisPPTO(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        Return Datos.Tabla("SELECT x.numero_orden, x.fecha_emision, x.persona, x.moneda, x.estado, x.codigo_producto, x.producto, COALESCE(z.centro_costo, x.centro_costo) AS centro_costo, " &
                           "COALESCE(z.centro_costo, x.centro_costo) AS nombre_cc, x.importe_soles * COALESCE(z.porcentaje, 100) / 100 AS importe FROM (" & Lineas &
                           Compra_Orden_BL.Fechas("h.fecha_emision", FechaIni, FechaFin) & ") x LEFT JOIN compras_orden_detalle_distribucion z ON z.idorden = x.idorden AND z.codigo_producto = x.codigo_producto " &
                           "ORDER BY x.fecha_emision", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ' The first Top rows (Nothing or 0: all) of the grouped query; the screens number them and compute the shares.
    Private Shared Function Ranking(ByVal Sql As String, ByVal Top As Object, ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        Dim dt = Datos.Tabla(Sql, "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
        Dim n = If(Top Is Nothing OrElse Val(Top.ToString()) <= 0, Integer.MaxValue, CInt(Math.Min(Val(Top.ToString()), Integer.MaxValue)))
        For i = dt.Rows.Count - 1 To n Step -1
            dt.Rows.RemoveAt(i)
        Next
        dt.AcceptChanges()
        Return dt
    End Function

End Class
