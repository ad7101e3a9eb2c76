''' <summary>Replenishment parameters of each store for each product line (parametro_tienda_linea): lead time, order cycle,
''' safety stock and line maximum.</summary>
Public Class ParametroTiendaLinea_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        ' The inner query is wrapped as a so that Filtro can use its output names, such as
        ' descripcionlocal or venta_ultima_semana_un. The weekly sale adds up the quantities of
        ' non-annulled documents of the store's branch for products of the line, dated after
        ' CURRENT_DATE - 7. If today is the 10th, that counts the 4th through the 10th. COALESCE
        ' gives 0 when nothing sold.
        Return Datos.Tabla("SELECT * FROM (SELECT a.idlocal, l.codigo AS codtienda, l.local AS descripcionlocal, mt.marca AS marcatienda, mt.marca AS marcaproducto, l.prioridad, " &
            "c.categoria, li.linea, t.temporada, a.flag_linea_habilitado, a.lead_time, a.order_cycle, a.iop_days, a.outl_days, a.safety_stock, a.outline_max_linea, " &
            "a.outline_max_linea_days, COALESCE((SELECT SUM(d.cantidad) FROM cabecera_documento h JOIN detalle_documento d ON d.idtransaccion = h.idtransaccion " &
            "JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE h.idsucursal = l.idsucursal AND h.codigo_estado <> '05' AND p.codigo_linea = a.idlinea " &
            "AND CAST(h.fecha_documento AS date) > CURRENT_DATE - 7), 0) AS venta_ultima_semana_un, a.fecha_registro FROM parametro_tienda_linea a " &
            "JOIN reposicion_local l ON l.idlocal = a.idlocal LEFT JOIN marca mt ON mt.codigo_marca = l.codigo_marca LEFT JOIN familia_categoria c ON c.idcategoria = a.idcategoria " &
            "LEFT JOIN familia_linea li ON li.idcategoria = a.idcategoria AND li.idlinea = a.idlinea LEFT JOIN temporada t ON t.codigotemporada = a.idtemporada) a WHERE 1 = 1" &
            Datos.Filtro(Filtro) & " ORDER BY a.descripcionlocal, a.categoria, a.linea")
    End Function

End Class
