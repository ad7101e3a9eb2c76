''' <summary>Suggested order quantity (SOQ) of each product for each store, from its parameters (parametro_maximo) and the stock
''' (the kardex movements of group 2, as Kardex_BL counts them): when the store's stock plus what is in transit to it falls to the minimum, it orders up to the
''' maximum; what is ordered (pedido) is limited by what the distribution centre (store '999') has.</summary>
Public Class Reposiciones_SOQ_BL

    ''' <summary>One row per store and product with the figures the suggestion is made from; Filtro is given SQL over the row's columns.</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT * FROM (SELECT x.*, CASE WHEN x.stock_tienda + x.transito_tienda <= x.parametro_minimo " &
            "THEN x.parametro_maximo - x.stock_tienda - x.transito_tienda ELSE 0 END AS soq, " &
            "CASE WHEN x.stock_tienda + x.transito_tienda <= x.parametro_minimo THEN LEAST(x.parametro_maximo - x.stock_tienda - x.transito_tienda, GREATEST(x.disponible_cd, 0)) ELSE 0 END AS pedido " &
            "FROM (SELECT a.idlocal, l.codigo AS codtienda, l.local AS descripcionlocal, mt.marca AS marcatienda, l.prioridad, a.codigo_producto AS sku, p.producto AS descripcionsku, " &
            "ms.marca AS marcasku, ms.marca AS marcaproducto, c.categoria, li.linea, t.temporada AS temporadasku, co.coleccion AS coleccionsku, a.parametro_maximo, a.parametro_minimo, " &
            "a.parametro_maximo AS outline_maximo_un, CAST(0 AS numeric(18,4)) AS iop_units, CAST(0 AS numeric(18,4)) AS outl_units, " &
            "COALESCE((SELECT " & Kardex_BL.Stock & " " & Kardex_BL.Movs & " AND k.idalmacen = l.idalmacen AND d.codigo_producto = a.codigo_producto), 0) AS stock_tienda, " &
            "COALESCE((SELECT SUM(d.cantidad - d.cantidad_entregada) FROM reposicion_cabecera r JOIN reposicion_detalle d ON d.idreposicion = r.idreposicion " &
            "WHERE r.idalmacen_destino = l.idalmacen AND r.codigo_estado IN ('01', '06', '09') AND d.codigo_producto = a.codigo_producto), 0) AS transito_tienda, " &
            "COALESCE((SELECT " & Kardex_BL.Stock & " " & Kardex_BL.Movs & " AND k.idalmacen = (SELECT cd.idalmacen FROM reposicion_local cd WHERE cd.codigo = '999') AND d.codigo_producto = a.codigo_producto), 0) AS disponible_cd, " &
            "COALESCE((SELECT " & Kardex_BL.Stock & " " & Kardex_BL.Movs & " AND k.idalmacen = (SELECT cd.idalmacen FROM reposicion_local cd WHERE cd.codigo = '999') AND d.codigo_producto = a.codigo_producto), 0) - " &
            "COALESCE((SELECT SUM(d.cantidad - d.cantidad_entregada) FROM reposicion_cabecera r JOIN reposicion_detalle d ON d.idreposicion = r.idreposicion " &
            "JOIN reposicion_local cd ON cd.idalmacen = r.idalmacen_origen AND cd.codigo = '999' WHERE r.codigo_estado = '01' AND d.codigo_producto = a.codigo_producto), 0) AS disponible_real, " &
            "CURRENT_TIMESTAMP AS fecha_registro FROM parametro_maximo a JOIN reposicion_local l ON l.idlocal = a.idlocal AND l.codigo_estado = '01' " &
            "LEFT JOIN marca mt ON mt.codigo_marca = l.codigo_marca LEFT JOIN producto p ON p.codigo_producto = a.codigo_producto LEFT JOIN marca ms ON ms.codigo_marca = p.codigo_marca " &
            "LEFT JOIN familia_categoria c ON c.idcategoria = p.codigo_categoria LEFT JOIN familia_linea li ON li.idcategoria = p.codigo_categoria AND li.idlinea = p.codigo_linea " &
            "LEFT JOIN temporada t ON t.codigotemporada = p.codigotemporada LEFT JOIN coleccion co ON co.idcoleccion = p.idcoleccion WHERE COALESCE(a.activo, 'S') = 'S') x) a " &
            "WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.prioridad, a.codtienda, a.sku")
    End Function

End Class
