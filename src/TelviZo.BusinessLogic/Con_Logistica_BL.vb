''' <summary>Logistics queries: stock of the warehouse's products against what is requested and ordered (MRP).</summary>
Public Class Con_Logistica_BL

    ''' <summary>Products (by code when TipoBusqueda is 1, else by description, holding Filtro; of the category, line and brand
    ''' when given; line and brand may each be a list of codes, the ticked items of a checked combo) with their stock in the warehouse (0: all) and at today's
    ''' date, the warehouse's name, the purchase code, the days since the last entry (estancia), the quantity pending in requirements, the quantity
    ''' requested and the quantity in pending orders; products without stock only when Flag_Stock_Cero is S.</summary>
    Public Shared Function Listar_Almacen_Saldo(ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal IdAlmacen As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object,
                                                ByVal Codigo_Marca As Object, ByVal Flag_Stock_Cero As Object) As DataTable
        Codigo_Linea = ConsultasStock_BL.Texto(Codigo_Linea) : Codigo_Marca = ConsultasStock_BL.Texto(Codigo_Marca)
        ' the product's stock in the warehouse (0: all): of every movement, and up to a date
        Dim stock = "(SELECT " & Compra_Orden_BL.Stock & " WHERE d.codigo_producto = pr.codigo_producto AND k.codigo_estado <> '05' AND (@a = 0 OR k.idalmacen = @a)"
        Dim sql = "SELECT * FROM (SELECT pr.codigo_producto, pr.producto, pr.categoria, pr.linea, pr.sublinea, pr.marca, pr.codigo_unimed AS unidad_medida, pr.codigo_unimed, CAST(0 AS boolean) AS ok, " &
            "@a AS idalmacen, (SELECT al.almacen FROM almacen al WHERE al.idalmacen = @a) AS almacen, (SELECT MIN(c.codigo_compra) FROM producto_compra c WHERE c.codigo_producto = pr.codigo_producto) AS codigo_compra, " &
            stock & ") AS saldo, " & stock & " AND k.fecha < @h) AS stock_fecha, " &
            "(SELECT CAST(CURRENT_DATE - CAST(MAX(k.fecha) AS date) AS int) FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE d.codigo_producto = pr.codigo_producto " &
            "AND k.tipo_movimiento = 'E' AND k.codigo_estado <> '05' AND (@a = 0 OR k.idalmacen = @a)) AS estancia, " &
            "(SELECT SUM(d.cantidad - d.cantidad_atendida) FROM requerimiento_kardex_detalle d JOIN requerimiento_kardex r ON r.idrequerimiento = d.idrequerimiento " &
            "WHERE d.codigo_producto = pr.codigo_producto AND r.codigo_estado NOT IN ('05', '10', '15') AND (@a = 0 OR r.idalmacen = @a)) AS cantidad_requerida, " &
            "(SELECT SUM(d.cantidad_solicitada - d.cantidad_atendida) FROM compras_solicitud_detalle d JOIN compras_solicitud_cabecera s ON s.idsolicitud = d.idsolicitud " &
            "WHERE d.codigo_producto = pr.codigo_producto AND s.codigo_estado NOT IN ('05', '10', '40')) AS cantidad_solicitada, " &
            "(SELECT SUM(d.cantidad - d.cantidad_atendida) FROM compras_orden_detalle d JOIN compras_orden_cabecera o ON o.idorden = d.idorden " &
            "WHERE d.codigo_producto = pr.codigo_producto AND o.codigo_estado NOT IN ('05', '10', '15')) AS cantidad_orden_compra FROM producto pr WHERE 1 = 1"
        sql &= If(CStr(If(TipoBusqueda, "")) = "1", " AND pr.codigo_producto LIKE @f", " AND pr.producto LIKE @f")
        If Dado(Codigo_Categoria) Then sql &= " AND pr.codigo_categoria = @cat"
        If Dado(Codigo_Linea) Then sql &= " AND CAST(pr.codigo_linea AS varchar(20)) = ANY(string_to_array(@lin, ','))"
        If Dado(Codigo_Marca) Then sql &= " AND CAST(pr.codigo_marca AS varchar(20)) = ANY(string_to_array(@mar, ','))"
        sql &= ") x" & If(CStr(If(Flag_Stock_Cero, "N")) = "S", "", " WHERE COALESCE(x.saldo, 0) <> 0") & " ORDER BY x.producto"
        Return Datos.Tabla(sql, "@a", FilasCompras.Id(IdAlmacen), "@h", Today.AddDays(1), "@f", "%" & CStr(If(Filtro, "")) & "%", "@cat", Codigo_Categoria, "@lin", Codigo_Linea, "@mar", Codigo_Marca)
    End Function

    Private Shared Function Dado(ByVal v As Object) As Boolean
        Return v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso CStr(v) <> "" AndAlso CStr(v) <> "0"
    End Function

End Class
