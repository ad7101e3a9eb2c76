''' <summary>Small lookups shared by many screens: currencies, months, kinds of party, rates, payment days,
''' named settings (sys_parametro_net), the e-mail queue (cola_correo) and a few analysis queries.</summary>
Public Class Varios_BL

    ''' <summary>Currencies for combos (codigo_moneda, moneda, abreviado); Filtro is given SQL. Moneda, the currency an exchange starts from
    ''' (CambioDineroEdit), stays in the list: the screen takes the other one by its position (the second of soles and dollars).</summary>
    Public Shared Function ListaCBMonedas(ByVal Moneda As Object, ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT codigo_moneda, moneda, abreviado, codigo_sunat FROM moneda WHERE codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY codigo_moneda")
    End Function

    Public Shared Function Lista_CB_Monedas(ByVal Filtro As String) As DataTable
        Return ListaCBMonedas("", Filtro)
    End Function

    ''' <summary>The kinds of party of a voucher (tipo_persona, descripcion).</summary>
    Public Shared Function Lista_CB_Tipo_Persona() As DataTable
        Return Datos.Tabla("SELECT tipo_persona, descripcion FROM tipo_persona ORDER BY tipo_persona")
    End Function

    ''' <summary>The twelve months (mes, descripcion).</summary>
    Public Shared Function Lista_CB_Mes() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("mes", GetType(Integer))
        dt.Columns.Add("descripcion", GetType(String))
        Dim es = Globalization.CultureInfo.GetCultureInfo("es-PE").DateTimeFormat
        For m = 1 To 12
            dt.Rows.Add(m, StrConv(es.GetMonthName(m), VbStrConv.ProperCase))
        Next
        Return dt
    End Function

    ''' <summary>The days of credit of the payment form (0 when unknown).</summary>
    Public Shared Function ObenerDiasPago(ByVal Codigo_Forpag As Object) As Integer
        Return CInt(Val(If(Datos.Escalar("SELECT nro_dias FROM forma_pago WHERE codigo_forpag = @c", "@c", CStr(If(IsDBNull(Codigo_Forpag), "", If(Codigo_Forpag, "")))), 0)))
    End Function

    ''' <summary>The IGV rate of the month, as a fraction (0.18).</summary>
    Public Shared Function Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer) As Decimal
        Return Parametro_BL.Obtener_Variable(Anio, Mes, "tasa_igv") / 100D
    End Function

    ''' <summary>Today's IGV rate as the tax parameters give it (18).</summary>
    Public Shared Function ObenerIGV() As Decimal
        Return Parametro_BL.Obtener_Variable(Now.Year, Now.Month, "tasa_igv")
    End Function

    ''' <summary>A named rate kept in sys_parametro_net (IVA ...), as a number.</summary>
    Public Shared Function ObenerIVA(ByVal Nombre As String) As Decimal
        Return CDec(Val(If(sysParametroNet(Nombre), 0)))
    End Function

    ''' <summary>The value of a named setting (sys_parametro_net); Nothing when none.</summary>
    Public Shared Function sysParametroNet(ByVal Nombre As String) As Object
        Return Datos.Escalar("SELECT valor FROM sys_parametro_net WHERE nombre = @n", "@n", Nombre)
    End Function

    ''' <summary>Queues an e-mail (table cola_correo) for the mail sender of the gestor.</summary>
    Public Shared Sub envioEmail(ByVal Remitente As String, ByVal Destinatario As String, ByVal Asunto As String, ByVal Mensaje As String,
                                 ByVal Flag_Adjunto As String, ByVal Adjunto As String, ByVal IdGestor As Object)
        Datos.Ejecutar("INSERT INTO cola_correo (remitente, destinatario, asunto, mensaje, flag_adjunto, adjunto, idgestor, flag_enviado, fecha, codigo_usuario) " &
                       "VALUES (@r, @d, @a, @m, @f, @adj, @g, 'N', CURRENT_TIMESTAMP, @u)", "@r", Remitente, "@d", Destinatario, "@a", Asunto, "@m", Mensaje,
                       "@f", Flag_Adjunto, "@adj", Adjunto, "@g", CInt(Val(If(IdGestor, 0))), "@u", Datos.Usuario())
    End Sub

    ''' <summary>Stock of the product in the warehouse (sum of the kardex movements: entries add, exits subtract).</summary>
    Public Shared Function ObenerStock(ByVal IdAlmacen As Object, ByVal Codigo_Producto As Object) As Decimal
        Return CDec(Val(If(Datos.Escalar("SELECT SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END) FROM kardex k " &
                                         "INNER JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.idalmacen = @a AND d.codigo_producto = @p AND k.codigo_estado <> '05'",
                                         "@a", CInt(Val(If(IdAlmacen, 0))), "@p", CStr(Codigo_Producto)), 0)))
    End Function

    ''' <summary>The product codes with their classification (CODIGO_PRODUCTO, PRODUCTO, CODIGO_PADRE, MARCA, LINEA ...).</summary>
    Public Shared Function DetalleCodigos() As DataTable
        Return Datos.Tabla("SELECT p.codigo_producto AS CODIGO_PRODUCTO, p.producto AS PRODUCTO, p.codigo_padre AS CODIGO_PADRE, p.producto_padre AS PRODUCTO_PADRE, " &
            "p.codigo_marca AS CODIGO_MARCA, p.marca AS MARCA, p.linea AS LINEA, p.sublinea AS SUBLINEA, p.categoria AS CATEGORIA, p.coleccion AS COLECCION, " &
            "p.temporada AS TEMPORADA, p.color AS COLOR, p.talla AS TALLA, p.origen AS ORIGEN, p.precio AS PRECIO FROM producto p ORDER BY p.codigo_producto")
    End Function

    ''' <summary>Sales and their cost per product and branch between the dates (sales documents and their lines).</summary>
    Public Shared Function costoVenta(ByVal Desde As Date, ByVal Hasta As Date) As DataTable
        Return Datos.Tabla("SELECT s.sucursal, c.idalmacen, d.codigo_producto, p.producto, p.marca AS Marca, p.linea AS Linea, p.sublinea AS Sublinea, p.categoria AS Categoria, " &
            "SUM(d.cantidad) AS cantidad_venta, SUM(d.importe_subtotal) AS VENTA_SOLES, SUM(d.cantidad * d.costo_unitario) AS COSTOVENTA_SOLES, " &
            "SUM(d.importe_subtotal) - SUM(d.cantidad * d.costo_unitario) AS UTILIDAD_SOLES FROM cabecera_documento c INNER JOIN detalle_documento d ON d.idtransaccion = c.idtransaccion " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal " &
            "WHERE c.fecha_documento >= @desde AND c.fecha_documento < @hasta AND c.codigo_estado <> '05' " &
            "GROUP BY s.sucursal, c.idalmacen, d.codigo_producto, p.producto, p.marca, p.linea, p.sublinea, p.categoria", "@desde", Desde.Date, "@hasta", Hasta.Date.AddDays(1))
    End Function

    ''' <summary>Stock per branch and product at the date, against the level asked (Valor).</summary>
    Public Shared Function NivelesStockTienda(ByVal Fecha As Object, ByVal Valor As Object) As DataTable
        Return Datos.Tabla("SELECT s.idempresa, s.idsucursal, s.sucursal AS local, s.idsucursal AS idlocal, k.idalmacen, d.codigo_producto AS sku, " &
            "SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END) AS stock, @v AS nivelstock FROM kardex k " &
            "INNER JOIN detalle_kardex d ON d.idkardex = k.idkardex INNER JOIN m_sucursales s ON s.idalmacen = k.idalmacen " &
            "WHERE k.fecha <= @f AND k.codigo_estado <> '05' GROUP BY s.idempresa, s.idsucursal, s.sucursal, k.idalmacen, d.codigo_producto",
            "@f", CDate(If(Fecha, Now)).Date.AddDays(1).AddSeconds(-1), "@v", CDec(Val(If(Valor, 0))))
    End Function

    ''' <summary>Transfers between warehouses in the dates: each exit with the entry that received it, their warehouses by name.</summary>
    Public Shared Function TransferenciaEntreAlmacenes(ByVal IdAlmacen As Integer, ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT a1.almacen AS almacen1, CAST(k1.numero_serie AS varchar(10)) || '-' || CAST(k1.numero_documento AS varchar(20)) AS doc1, k1.fecha AS fecha1, " &
            "(SELECT SUM(d.cantidad) FROM detalle_kardex d WHERE d.idkardex = k1.idkardex) AS unidades1, a2.almacen AS almacen2, " &
            "CAST(k2.numero_serie AS varchar(10)) || '-' || CAST(k2.numero_documento AS varchar(20)) AS doc2, k2.fecha AS fecha2, " &
            "(SELECT SUM(d.cantidad) FROM detalle_kardex d WHERE d.idkardex = k2.idkardex) AS unidades2, k1.idkardex AS idpartida, k1.idauditoria, k1.codigo_estado FROM kardex k1 " &
            "LEFT JOIN kardex k2 ON k2.idkardex_referencia = k1.idkardex LEFT JOIN almacen a1 ON a1.idalmacen = k1.idalmacen LEFT JOIN almacen a2 ON a2.idalmacen = k2.idalmacen " &
            "WHERE k1.tipo_movimiento = 'S' AND k1.idalmacen_destino IS NOT NULL " &
            "AND (@a = 0 OR k1.idalmacen = @a) AND k1.fecha >= @desde AND k1.fecha < @hasta ORDER BY k1.fecha",
            "@a", IdAlmacen, "@desde", CDate(If(Desde, Date.MinValue)).Date, "@hasta", CDate(If(Hasta, Now)).Date.AddDays(1))
    End Function

    ''' <summary>The Top biggest tables of the database: rows and sizes (name, cantidadRegistros, total/data/index in kb, mb, gb).</summary>
    Public Shared Function rankingTablas(ByVal Top As Integer) As DataTable
        Return Datos.Tabla("SELECT c.relname AS name, CAST(array_to_string(xpath('/row/c/text()', query_to_xml('SELECT COUNT(*) AS c FROM ' || quote_ident(n.nspname) || '.' || quote_ident(c.relname), FALSE, TRUE, '')), '') AS bigint) AS cantidadRegistros, pg_total_relation_size(c.oid) / 1024 AS total_kb, " &
            "pg_total_relation_size(c.oid) / 1048576.0 AS total_mb, pg_total_relation_size(c.oid) / 1073741824.0 AS total_gb, pg_relation_size(c.oid) / 1024 AS data_kb, " &
            "pg_relation_size(c.oid) / 1048576.0 AS data_mb, pg_indexes_size(c.oid) / 1024 AS index_kb, pg_indexes_size(c.oid) / 1048576.0 AS index_mb " &
            "FROM pg_class c INNER JOIN pg_namespace n ON n.oid = c.relnamespace WHERE c.relkind = 'r' AND n.nspname = current_schema() " &
            "ORDER BY pg_total_relation_size(c.oid) DESC LIMIT @top", "@top", Top)
    End Function


    ''' <summary>Annuls the exit document of a transfer (its idkardex).</summary>
    Public Shared Function Anula(ByVal IdKardex As Object, ByVal IdAuditoria As Object) As Boolean
        Return Kardex_BL.Anula(IdKardex, IdAuditoria)
    End Function

    Public Shared Function eliminar(ByVal IdKardex As Object) As Boolean
        Return Kardex_BL.eliminar(IdKardex)
    End Function

End Class
