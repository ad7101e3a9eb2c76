''' <summary>Cost audit: statistics of the products' entry costs in a period (to pick those whose cost varies too much), their detail per
''' warehouse, and the recalculation of their exit costs (ConsultasStock_BL.Kardex_Producto_Recalculo), logged in auditoria_costo_log.</summary>
Public Class AuditoriaCosto_BL

    Private Const Entradas As String = "FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
        "WHERE k.codigo_estado <> '05' AND k.tipo_movimiento = 'E' AND d.costo_movimiento > 0 AND k.fecha >= @d AND k.fecha < @h"

    ''' <summary>Per brand, category and line: number of products (poblacion), mean, standard deviation, median of the entry costs and the
    ''' coefficient of variation (coef = std / mean); Filtro is given SQL (aliases k, d, p).</summary>
    Public Shared Function GetProductoParaReprocesarCosto(ByVal Desde As Date, ByVal Hasta As Date, ByVal Filtro As Object) As DataTable
        Return Datos.Tabla("SELECT ROW_NUMBER() OVER (ORDER BY p.marca, p.categoria, p.linea) AS item, p.marca, p.categoria, p.linea, COUNT(DISTINCT d.codigo_producto) AS poblacion, AVG(d.costo_movimiento / NULLIF(d.cantidad, 0)) AS costo_promedio, COALESCE(STDDEV_SAMP(d.costo_movimiento / NULLIF(d.cantidad, 0)), 0) AS std, " &
            "PERCENTILE_CONT(0.5) WITHIN GROUP (ORDER BY (d.costo_movimiento / NULLIF(d.cantidad, 0))) AS mediana, COALESCE(STDDEV_SAMP(d.costo_movimiento / NULLIF(d.cantidad, 0)), 0) / NULLIF(AVG(d.costo_movimiento / NULLIF(d.cantidad, 0)), 0) AS coef " &
            Entradas & Datos.Filtro(Filtro) & " GROUP BY p.marca, p.categoria, p.linea ORDER BY p.marca, p.categoria, p.linea",
            "@d", Desde.Date, "@h", Hasta.Date.AddDays(1))
    End Function

    ''' <summary>The products of the brand, category and line per warehouse: lowest and highest entry cost, last cost, average cost,
    ''' stock, and flag_Reprocesar when the spread of the entry costs exceeds the parameter's coefficient.</summary>
    Public Shared Function Listar_Detalle(ByVal Desde As Date, ByVal Hasta As Date, ByVal Marca As Object, ByVal Categoria As Object, ByVal Linea As Object) As DataTable
        Dim coef = Val(If(ParametroInventarios_BL.Obtener().Audit_costo_valorcoeficiente, "0.3"))
        Return Datos.Tabla("SELECT k.idalmacen, al.almacen, d.codigo_producto, p.producto, MIN(d.costo_movimiento / NULLIF(d.cantidad, 0)) AS min_costo_oc, MAX(d.costo_movimiento / NULLIF(d.cantidad, 0)) AS max_costo_oc, " &
            "AVG(d.costo_movimiento / NULLIF(d.cantidad, 0)) AS costo_promedio, (SELECT x.costo_movimiento / NULLIF(x.cantidad, 0) FROM detalle_kardex x JOIN kardex y ON y.idkardex = x.idkardex WHERE y.codigo_estado <> '05' " &
            "AND y.tipo_movimiento = 'E' AND y.idalmacen = k.idalmacen AND x.codigo_producto = d.codigo_producto ORDER BY y.fecha DESC LIMIT 1) AS costo_movimiento, " &
            "AVG(d.costo_movimiento / NULLIF(d.cantidad, 0)) AS costo_pc, (SELECT SUM(CASE WHEN y.tipo_movimiento = 'S' THEN -x.cantidad ELSE x.cantidad END) FROM kardex y JOIN detalle_kardex x ON x.idkardex = y.idkardex " &
            "WHERE y.codigo_estado <> '05' AND y.idalmacen = k.idalmacen AND x.codigo_producto = d.codigo_producto AND y.fecha < @h) AS stock_fecha, " &
            "CASE WHEN COALESCE(STDDEV_SAMP(d.costo_movimiento / NULLIF(d.cantidad, 0)), 0) / NULLIF(AVG(d.costo_movimiento / NULLIF(d.cantidad, 0)), 0) > @coef THEN TRUE ELSE FALSE END AS flag_Reprocesar " &
            Entradas.Replace("LEFT JOIN producto p", "LEFT JOIN almacen al ON al.idalmacen = k.idalmacen LEFT JOIN producto p") &
            " AND COALESCE(p.marca, '') = @mar AND COALESCE(p.categoria, '') = @cat AND COALESCE(p.linea, '') = @lin " &
            "GROUP BY k.idalmacen, al.almacen, d.codigo_producto, p.producto ORDER BY p.producto",
            "@d", Desde.Date, "@h", Hasta.Date.AddDays(1), "@mar", If(Marca, "").ToString(), "@cat", If(Categoria, "").ToString(), "@lin", If(Linea, "").ToString(), "@coef", coef)
    End Function

    ''' <summary>Recalculates the exit costs of the rows marked flag_Reprocesar (all when Todos is S) and logs each product's cost before and after.</summary>
    Public Shared Sub Procesar_Costos(ByVal Desde As Date, ByVal Hasta As Date, ByVal TBDet As DataTable, ByVal Todos As Object)
        For Each r As DataRow In TBDet.Rows
            If CStr(If(Todos, "N")) <> "S" AndAlso TBDet.Columns.Contains("flag_Reprocesar") AndAlso Not (Not r.IsNull("flag_Reprocesar") AndAlso CBool(r("flag_Reprocesar"))) Then Continue For
            Recalcular(Desde, Hasta, r("codigo_producto"), r("idalmacen"))
        Next
    End Sub

    Private Shared Sub Recalcular(Desde As Date, Hasta As Date, Codigo_Producto As Object, IdAlmacen As Object)
        Dim antes = Kardex_BL.Costo(Codigo_Producto, IdAlmacen)
        ConsultasStock_BL.Kardex_Producto_Recalculo(Codigo_Producto, IdAlmacen, Desde, Hasta)
        Datos.Ejecutar("INSERT INTO auditoria_costo_log (fecha, codigo_producto, idalmacen, costo_anterior, costo_nuevo, usuario) VALUES (CURRENT_TIMESTAMP, @p, @a, @c0, @c1, @u)",
                       "@p", CStr(Codigo_Producto), "@a", Kardex_BL.Id(IdAlmacen), "@c0", antes, "@c1", Kardex_BL.Costo(Codigo_Producto, IdAlmacen), "@u", Datos.Usuario())
    End Sub

    ''' <summary>Recalculates the product's exit costs in the warehouse from the start of the date's year.</summary>
    Public Shared Sub ActualizarCostosProductoDetalle(ByVal Fecha As Date, ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object)
        Recalcular(New Date(Fecha.Year, 1, 1), Fecha, Codigo_Producto, IdAlmacen)
    End Sub

    Public Shared Sub ActualizarCostosUnitarios(ByVal Desde As Date, ByVal Hasta As Date, ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object)
        Recalcular(New Date(Desde.Year, 1, 1), Hasta, Codigo_Producto, IdAlmacen)
    End Sub

    ''' <summary>The recalculations logged in the dates: per day (table 0) and each one (table 1); Filtro is given SQL (alias l).</summary>
    Public Shared Function GetLogAuditoriaCostoEstadistica(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataSet
        Dim d = Kardex_BL.Fecha(Desde, #1/1/1900#).Date, h = Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1)
        Dim ds As New DataSet("LogAuditoriaCosto")
        ds.Tables.Add(Datos.Tabla("SELECT CAST(CAST(l.fecha AS date) AS timestamp) AS fecha, COUNT(*) AS productos, SUM(CASE WHEN l.costo_anterior <> l.costo_nuevo THEN 1 ELSE 0 END) AS modificados " &
                                  "FROM auditoria_costo_log l WHERE l.fecha >= @d AND l.fecha < @h" & Datos.Filtro(Filtro) & " GROUP BY CAST(CAST(l.fecha AS date) AS timestamp) ORDER BY 1", "@d", d, "@h", h))
        ds.Tables.Add(Datos.Tabla("SELECT l.idlog, l.fecha, l.codigo_producto, p.producto, l.idalmacen, al.almacen, l.costo_anterior, l.costo_nuevo, l.usuario FROM auditoria_costo_log l " &
                                  "LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto LEFT JOIN almacen al ON al.idalmacen = l.idalmacen WHERE l.fecha >= @d AND l.fecha < @h" &
                                  Datos.Filtro(Filtro) & " ORDER BY l.fecha", "@d", d, "@h", h))
        Return ds
    End Function

End Class
