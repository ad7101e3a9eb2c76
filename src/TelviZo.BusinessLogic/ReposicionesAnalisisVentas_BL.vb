''' <summary>Sales of each product in each replenishment store over the last five weeks (venta_s0 this week ... venta_s4),
''' from the sales documents of the store's branch (cabecera_documento / detalle_documento).</summary>
Public Class ReposicionesAnalisisVentas_BL

    ''' <summary>
    ''' Sales are bucketed by days back from today: 0–6 days go to venta_s0, 7–13 to s1, 14–20 to
    ''' s2, 21–27 to s3, and 28–34 to s4, since the join only takes documents newer than 35 days.
    ''' For example, a sale 10 days back fails "&gt; CURRENT_DATE - 7" but passes "&gt; CURRENT_DATE
    ''' - 14", so it counts in venta_s1. Only stores in state '01' and documents not in '05' count.
    ''' Because of the inner joins, a store and product pair with no sale in that window does not
    ''' appear. Filtro is applied to the outer alias a, so it can test computed columns such as
    ''' venta_s0. parametro_venta is 0 when the product has no maximum.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT l.idlocal, l.codigo AS codigo_tienda, l.local, mt.marca AS marca_tienda, l.idalmacen, l.idempresa, l.idsucursal, l.idpersona, l.prioridad, " &
            "l.curva_minima, l.curva_maxima, l.flag_reposicion, l.rol_pedido, d.codigo_producto, p.producto, ms.marca, c.categoria, li.linea, co.coleccion, " &
            "CAST(NULL AS varchar(100)) AS item, COALESCE(pm.parametro_maximo, 0) AS parametro_venta, " &
            "SUM(CASE WHEN CAST(h.fecha_documento AS date) > CURRENT_DATE - 7 THEN d.cantidad ELSE 0 END) AS venta_s0, " &
            "SUM(CASE WHEN CAST(h.fecha_documento AS date) <= CURRENT_DATE - 7 AND CAST(h.fecha_documento AS date) > CURRENT_DATE - 14 THEN d.cantidad ELSE 0 END) AS venta_s1, " &
            "SUM(CASE WHEN CAST(h.fecha_documento AS date) <= CURRENT_DATE - 14 AND CAST(h.fecha_documento AS date) > CURRENT_DATE - 21 THEN d.cantidad ELSE 0 END) AS venta_s2, " &
            "SUM(CASE WHEN CAST(h.fecha_documento AS date) <= CURRENT_DATE - 21 AND CAST(h.fecha_documento AS date) > CURRENT_DATE - 28 THEN d.cantidad ELSE 0 END) AS venta_s3, " &
            "SUM(CASE WHEN CAST(h.fecha_documento AS date) <= CURRENT_DATE - 28 THEN d.cantidad ELSE 0 END) AS venta_s4, CURRENT_TIMESTAMP AS fecha_registro " &
            "FROM reposicion_local l JOIN cabecera_documento h ON h.idsucursal = l.idsucursal AND h.codigo_estado <> '05' AND CAST(h.fecha_documento AS date) > CURRENT_DATE - 35 " &
            "JOIN detalle_documento d ON d.idtransaccion = h.idtransaccion LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "LEFT JOIN marca mt ON mt.codigo_marca = l.codigo_marca LEFT JOIN marca ms ON ms.codigo_marca = p.codigo_marca LEFT JOIN familia_categoria c ON c.idcategoria = p.codigo_categoria " &
            "LEFT JOIN familia_linea li ON li.idcategoria = p.codigo_categoria AND li.idlinea = p.codigo_linea LEFT JOIN coleccion co ON co.idcoleccion = p.idcoleccion " &
            "LEFT JOIN parametro_maximo pm ON pm.idlocal = l.idlocal AND pm.codigo_producto = d.codigo_producto WHERE l.codigo_estado = '01' " &
            "GROUP BY l.idlocal, l.codigo, l.local, mt.marca, l.idalmacen, l.idempresa, l.idsucursal, l.idpersona, l.prioridad, l.curva_minima, l.curva_maxima, l.flag_reposicion, " &
            "l.rol_pedido, d.codigo_producto, p.producto, ms.marca, c.categoria, li.linea, co.coleccion, pm.parametro_maximo) a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.local, a.codigo_producto")
    End Function

End Class
