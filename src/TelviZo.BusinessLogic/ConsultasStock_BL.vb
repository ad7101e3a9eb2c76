''' <summary>Stock queries over the kardex (stock by criteria and at a date, product kardex with running balance, analyses) and
''' the recalculation of exit costs (weighted average). Consultas_Stock_BL serves the point-of-sale screens.</summary>
Public Class ConsultasStock_BL

    ''' <summary>
    ''' Signed quantity of a kardex line: exits (S) count negative and every other movement type
    ''' counts positive, so its SUM over a product's lines is the stock. Every stock figure in this
    ''' class rests on it, and Valor applies the same rule to costo_movimiento.
    ''' </summary>
    Private Const Signo As String = "CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END"
    ''' <summary>The line's value with its sign: costo_movimiento is the line's total (quantity times unit cost), as the warehouse screens write it.</summary>
    Private Const Valor As String = "CASE WHEN k.tipo_movimiento = 'S' THEN -d.costo_movimiento ELSE d.costo_movimiento END"
    ''' <summary>
    ''' Average cost is the value of all entry lines over the units of only those entries whose cost
    ''' is above 0. An uncosted entry therefore adds neither value nor units: 10 units worth 50 plus
    ''' 5 units at 0 give 50 / 10 = 5, not 50 / 15. Exits never enter the average. With no costed
    ''' entry, NULLIF yields null and COALESCE returns 0. The sums cover every line the enclosing
    ''' query keeps.
    ''' </summary>
    Private Const CostoProm As String = "COALESCE(SUM(CASE WHEN k.tipo_movimiento = 'E' THEN d.costo_movimiento END) / " &
        "NULLIF(SUM(CASE WHEN k.tipo_movimiento = 'E' AND d.costo_movimiento > 0 THEN d.cantidad END), 0), 0)"
    ''' <summary>
    ''' Product columns shared by several queries. A null unidad_medida falls back to codigo_unimed.
    ''' </summary>
    Private Const Prod As String = "p.producto, p.categoria, p.linea, p.marca, COALESCE(p.unidad_medida, p.codigo_unimed) AS unidad_medida, p.codigo_barras, p.codigo_padre"
    ''' <summary>
    ''' These are the plain columns behind Prod, as the GROUP BY needs them. A column added to Prod
    ''' must be added here too, or the grouped queries fail because it is neither grouped nor
    ''' aggregated.
    ''' </summary>
    Private Const ProdGrupo As String = "p.producto, p.categoria, p.linea, p.marca, p.unidad_medida, p.codigo_unimed, p.codigo_barras, p.codigo_padre"
    ''' <summary>
    ''' Passed to Kardex_BL.Fecha as the fallback start of the date ranges below.
    ''' </summary>
    Private Const Desde0 As Date = #1/1/1900#

    ''' <summary>The value as text; a list (the ticked codes of a checked combo) as its codes joined by commas, blanks left out.</summary>
    Friend Shared Function Texto(v As Object) As String
        ' Nothing and DBNull give empty text, which every caller treats as not given.
        If v Is Nothing OrElse IsDBNull(v) Then Return ""
        ' Each element goes through Texto again, so blank ticks vanish: {"3", " ", "7"} gives
        ' "3,7", which string_to_array splits back apart in the SQL.
        If TypeOf v Is String() Then Return String.Join(",", CType(v, String()).Select(Function(x) Texto(x)).Where(Function(x) x <> ""))
        ' The value is trimmed, so " 12 " still matches code 12 in the text comparisons.
        Return v.ToString().Trim()
    End Function

    ''' <summary>Conditions on the product (alias p, line alias d): text searched by code or description, and the classification codes given (any of a list).</summary>
    Private Shared Function Criterios(Codigo_Categoria As Object, Codigo_Linea As Object, Codigo_Marca As Object, Filtro As Object, TipoBusqueda As Object) As String
        ' Builds only SQL text with the placeholders @f, @cat, @lin and @mar, which each caller
        ' binds. The host query must alias the product as p and the kardex line as d. An empty
        ' Filtro adds no text condition.
        Dim s = ""
        If Texto(Filtro) <> "" Then
            ' The search type picks the match. Code, exact-code and barcode types match the
            ' product code from its start; description matches the name from its start; any other
            ' type looks for the text anywhere in the code or the name. For example, 'ABC' as a
            ' code finds ABC12.
            Select Case Kardex_BL.Id(TipoBusqueda)
                Case eTipoBusqueda.Codigo, eTipoBusqueda.igualcodigo, eTipoBusqueda.CodigoBarra : s &= " AND d.codigo_producto LIKE @f || '%'"
                Case eTipoBusqueda.Descripcion : s &= " AND p.producto LIKE @f || '%'"
                Case Else : s &= " AND (d.codigo_producto LIKE '%' || @f || '%' OR p.producto LIKE '%' || @f || '%')"
            End Select
        End If
        ' A category of 0 means no filter, while line and brand are skipped only when empty. Lists
        ' match as text: the code is cast to varchar and compared with each comma-separated
        ' element, so "3,7" keeps categories 3 and 7.
        If Texto(Codigo_Categoria) <> "" AndAlso Texto(Codigo_Categoria) <> "0" Then s &= " AND CAST(p.codigo_categoria AS varchar(20)) = ANY(string_to_array(@cat, ','))"
        If Texto(Codigo_Linea) <> "" Then s &= " AND CAST(p.codigo_linea AS varchar(20)) = ANY(string_to_array(@lin, ','))"
        If Texto(Codigo_Marca) <> "" Then s &= " AND CAST(p.codigo_marca AS varchar(20)) = ANY(string_to_array(@mar, ','))"
        Return s
    End Function

    ''' <summary>Stock of each product (and warehouse, when PorAlmacen) at the end of the date: stock_fecha/saldo/stock, average cost, value,
    ''' quantity separated and available. Warehouse 0 means all; products without stock only when StockCero is S/True.</summary>
    Friend Shared Function Saldos(IdAlmacen As Object, Codigo_Categoria As Object, Codigo_Linea As Object, Codigo_Marca As Object, Filtro As Object, TipoBusqueda As Object,
                                  Fecha As Date, StockCero As Object, PorAlmacen As Boolean) As DataTable
        ' With PorAlmacen, the warehouse id and name enter both the SELECT and the GROUP BY,
        ' giving one row per product and warehouse. Without it, all kept warehouses add up into
        ' one row per product.
        Dim alm = If(PorAlmacen, "k.idalmacen, al.almacen, ", "")
        ' stock_fecha, saldo and stock are the same sum under three names, and costo is that stock
        ' times CostoProm. Open separations (state 01) are totalled per product before the join,
        ' so kardex lines do not multiply them; MAX only carries that single value through the
        ' GROUP BY. For example, stock 10 with 3 separated gives disponible 7. The separation
        ' total is not split by warehouse, so with warehouse 0 each warehouse row of a product
        ' subtracts the product's whole total.
        Dim sql = "SELECT " & alm & "d.codigo_producto, " & Prod & ", p.codigo_unimed, p.codigo_categoria AS idcategoria, SUM(" & Signo & ") AS stock_fecha, SUM(" & Signo & ") AS saldo, " &
            "SUM(" & Signo & ") AS stock, " & CostoProm & " AS costo_unitario, " &
            "SUM(" & Signo & ") * " & CostoProm & " AS costo, COALESCE(MAX(s.separado), 0) AS total_separado, SUM(" & Signo & ") - COALESCE(MAX(s.separado), 0) AS disponible " &
            "FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN almacen al ON al.idalmacen = k.idalmacen LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "LEFT JOIN (SELECT b.codigo_producto, SUM(b.cantidad) AS separado FROM separacion_stock a JOIN separacion_stock_detalle b ON b.idseparacion = a.idseparacion " &
            "WHERE a.codigo_estado = '01' AND (@a = 0 OR a.idalmacen IS NULL OR a.idalmacen = @a) GROUP BY b.codigo_producto) s ON s.codigo_producto = d.codigo_producto " &
            "WHERE k.codigo_estado <> '05' AND k.fecha < @h AND (@a = 0 OR k.idalmacen = @a)" & Criterios(Codigo_Categoria, Codigo_Linea, Codigo_Marca, Filtro, TipoBusqueda) &
            " GROUP BY " & alm & "d.codigo_producto, p.codigo_categoria, " & ProdGrupo
        Dim cero = Texto(StockCero)
        ' Zero-stock rows are dropped unless StockCero reads S or true in any casing; a Boolean
        ' True arrives as "True". The test is on the net sum, so a product whose entries and exits
        ' cancel out is dropped too.
        If Not (cero = "S" OrElse cero.ToLower() = "true") Then sql &= " HAVING SUM(" & Signo & ") <> 0"
        ' @h is the day after the date: Fecha 31 March at 15:00 binds @h as 1 April 00:00, so
        ' every movement of 31 March counts.
        Return Datos.Tabla(sql & " ORDER BY " & alm & "p.producto, d.codigo_producto", "@a", Kardex_BL.Id(IdAlmacen), "@h", Fecha.Date.AddDays(1), "@f", Texto(Filtro),
                           "@cat", Texto(Codigo_Categoria), "@lin", Texto(Codigo_Linea), "@mar", Texto(Codigo_Marca))
    End Function

    ''' <summary>Current stock by criteria.</summary>
    Public Shared Function Listar_Saldos_Almacen(ByVal IdAlmacen As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object, ByVal Codigo_Temporada As Object,
                                                 ByVal Codigo_Marca As Object, ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal PorAlmacen As Object, ByVal Flag_Stock_Cero As Object,
                                                 ByVal Costos As Object, ByVal Corporativo As Object) As DataTable
        ' Current stock is the stock up to the end of today. Rows split per warehouse when
        ' PorAlmacen or Corporativo is True, or when the warehouse id is 0.
        Return Saldos(IdAlmacen, Codigo_Categoria, Codigo_Linea, Codigo_Marca, Filtro, TipoBusqueda, Today, Flag_Stock_Cero,
                      CBool(If(PorAlmacen, False)) OrElse CBool(If(Corporativo, False)) OrElse Kardex_BL.Id(IdAlmacen) = 0)
    End Function

    ''' <summary>Stock by criteria at the end of the date; PorAlmacen gives one row per warehouse.</summary>
    Public Shared Function StockFecha(ByVal IdAlmacen As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object, ByVal Codigo_Temporada As Object,
                                      ByVal Codigo_Marca As Object, ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal Fecha As Object, ByVal Flag_Stock_Cero As Object,
                                      ByVal Codigo_Producto As Object, ByVal Costos As Object, ByVal PorAlmacen As Object) As DataTable
        ' A given product code replaces Filtro and forces the code search, which is a prefix
        ' match, so code 100 also brings 1001. Rows split per warehouse when asked or when the
        ' warehouse id is 0.
        Return Saldos(IdAlmacen, Codigo_Categoria, Codigo_Linea, Codigo_Marca, If(Texto(Codigo_Producto) <> "", Codigo_Producto, Filtro),
                      If(Texto(Codigo_Producto) <> "", eTipoBusqueda.Codigo, TipoBusqueda), Kardex_BL.Fecha(Fecha, Today), Flag_Stock_Cero,
                      CBool(If(PorAlmacen, False)) OrElse Kardex_BL.Id(IdAlmacen) = 0)
    End Function

    ''' <summary>Stock at the date of each product in each of the warehouses listed ("1,2,3").</summary>
    Public Shared Function StockFecha_Light(ByVal Almacenes As Object, ByVal Fecha As Object) As DataTable
        ' An item is kept only when Val reads a number above 0, and it is rewritten from that
        ' number, so only digits reach the IN list built by concatenation: "1, 2,x,0" gives 1,2.
        Dim ids = New List(Of String)
        For Each a In Texto(Almacenes).Split(","c)
            If Val(a) > 0 Then ids.Add(CInt(Val(a)).ToString())
        Next
        ' With no valid warehouse the list becomes IN (0), instead of an empty IN () that would
        ' not parse.
        If ids.Count = 0 Then ids.Add("0")
        ' Returns only net stock per warehouse and product, with no product data or separations.
        ' Zero balances are left out, and the date's own movements count.
        Return Datos.Tabla("SELECT k.idalmacen, d.codigo_producto, SUM(" & Signo & ") AS stock_final FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
                           "WHERE k.codigo_estado <> '05' AND k.fecha < @h AND k.idalmacen IN (" & String.Join(",", ids) & ") GROUP BY k.idalmacen, d.codigo_producto " &
                           "HAVING SUM(" & Signo & ") <> 0", "@h", Kardex_BL.Fecha(Fecha, Today).Date.AddDays(1))
    End Function

    ''' <summary>Stock at the date of the warehouse's products (codigo_producto, stock_fecha); Codigo "*" means every product.</summary>
    Public Shared Function stockAlafechaSP(ByVal IdEmpresa As Object, ByVal IdAlmacen As Object, ByVal Fecha As Object, ByVal Codigo_Producto As Object) As DataTable
        ' Warehouse or company id 0 means all, and an empty code becomes '*', meaning every
        ' product. Unlike StockFecha_Light, zero balances are kept.
        Return Datos.Tabla("SELECT k.idalmacen, d.codigo_producto, SUM(" & Signo & ") AS stock_final FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
                           "WHERE k.codigo_estado <> '05' AND k.fecha < @h AND (@a = 0 OR k.idalmacen = @a) AND (@e = 0 OR k.idempresa = @e) AND (@p = '*' OR d.codigo_producto = @p) " &
                           "GROUP BY k.idalmacen, d.codigo_producto", "@h", Kardex_BL.Fecha(Fecha, Today).Date.AddDays(1), "@a", Kardex_BL.Id(IdAlmacen),
                           "@e", Kardex_BL.Id(IdEmpresa), "@p", If(Texto(Codigo_Producto) = "", "*", Texto(Codigo_Producto)))
    End Function

    ''' <summary>Movements of the products in the dates with the running balance (opening balance included), the unit cost of each entry and the average cost.
    ''' Each product and warehouse with a balance before Desde opens with a row SALDO INICIAL (idkardex 0) that carries it as an entry of its units and value,
    ''' so that a running total over the rows starts from it; campo_calculado is each row's entries less exits.</summary>
    Private Shared Function Movimientos(Desde As Date, Hasta As Date, IdAlmacen As Object, Codigo_Producto As String, Moneda As Object) As DataTable
        ' Moneda 02 values the lines with costo_movimientod and any other value uses
        ' costo_movimiento. Every cost, value and average below takes that one column.
        Dim costo = If(Texto(Moneda) = "02", "d.costo_movimientod", "d.costo_movimiento")
        ' x reads all movements from the beginning up to the end of Hasta, so the running saldo
        ' and precio_promedio already include what came before Desde. precio_promedio is running
        ' value over running units, per warehouse and product, in date, document and line order.
        ' The first SELECT keeps rows from Desde on. The second folds earlier rows into one SALDO
        ' INICIAL row per warehouse and product, with ids 0, sorted first; its columns must match
        ' x's order and count. For example, 10 in worth 100 and then 4 out worth 40 give saldo 6
        ' and precio_promedio 60 / 6 = 10.
        Return Datos.Tabla("WITH x AS (SELECT k.fecha, k.idkardex, d.secuencia, al.almacen, m.movimiento_almacen, k.codigo_documento, " &
            "CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS guia, k.glosa, k.nombre AS razon_social, d.codigo_producto AS Codigo, " &
            "p.producto AS Producto, CASE WHEN k.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END AS Ingresos, CASE WHEN k.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END AS Salidas, " &
            Signo & " AS campo_calculado, SUM(" & Signo & ") OVER (PARTITION BY k.idalmacen, d.codigo_producto ORDER BY k.fecha, k.idkardex, d.secuencia) AS saldo, " & costo & " / NULLIF(d.cantidad, 0) AS Costo, " &
            "CASE WHEN k.tipo_movimiento = 'E' THEN " & costo & " / NULLIF(d.cantidad, 0) END AS COSTO_COMPRA_UNITARIO, SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -" & costo & " ELSE " & costo & " END) " &
            "OVER (PARTITION BY k.idalmacen, d.codigo_producto ORDER BY k.fecha, k.idkardex, d.secuencia) / NULLIF(SUM(" & Signo & ") OVER (PARTITION BY k.idalmacen, d.codigo_producto " &
            "ORDER BY k.fecha, k.idkardex, d.secuencia), 0) AS precio_promedio, " &
            "CASE WHEN k.tipo_movimiento = 'E' THEN " & costo & " ELSE 0 END AS cIngresos, CASE WHEN k.tipo_movimiento = 'S' THEN " & costo & " ELSE 0 END AS cSalidas, " &
            "k.idorden AS OC, k.idot AS OT, k.codigo_documento_factura || ' ' || COALESCE(k.numero_documento_factura, '') AS DocTributo, k.idtransaccion AS DocVenta, " &
            "ao.almacen AS AlmOrigen, ad.almacen AS AlmTrans, k.idalmacen FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN almacen al ON al.idalmacen = k.idalmacen " &
            "LEFT JOIN almacen ao ON ao.idalmacen = k.idalmacen_origen LEFT JOIN almacen ad ON ad.idalmacen = k.idalmacen_destino " &
            "LEFT JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "WHERE k.codigo_estado <> '05' AND k.fecha < @h AND (@a = 0 OR k.idalmacen = @a) AND (@p = '' OR d.codigo_producto = @p)) " &
            "SELECT * FROM x WHERE x.fecha >= @d UNION ALL SELECT CAST(@d AS timestamp), 0, 0, almacen, 'SALDO INICIAL', NULL, NULL, NULL, NULL, Codigo, MAX(Producto), " &
            "SUM(campo_calculado), 0, SUM(campo_calculado), SUM(campo_calculado), SUM(cIngresos - cSalidas) / NULLIF(SUM(campo_calculado), 0), NULL, " &
            "SUM(cIngresos - cSalidas) / NULLIF(SUM(campo_calculado), 0), SUM(cIngresos - cSalidas), 0, NULL, NULL, NULL, NULL, NULL, NULL, idalmacen FROM x WHERE x.fecha < @d " &
            "GROUP BY idalmacen, almacen, Codigo HAVING SUM(campo_calculado) <> 0 OR SUM(cIngresos - cSalidas) <> 0 ORDER BY Codigo, fecha, idkardex, secuencia",
            "@d", Desde.Date, "@h", Hasta.Date.AddDays(1), "@a", Kardex_BL.Id(IdAlmacen), "@p", Codigo_Producto)
    End Function

    Public Shared Function Kardex_Producto(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdAlmacen As Object, ByVal Codigo_Producto As Object, ByVal Codigo_Moneda As Object) As DataTable
        ' An empty product code binds @p as empty text, which lists every product of the
        ' warehouse.
        Return Movimientos(Kardex_BL.Fecha(Desde, Desde0), Kardex_BL.Fecha(Hasta, Today), IdAlmacen, Texto(Codigo_Producto), Codigo_Moneda)
    End Function

    Public Shared Function Kardex_Producto2(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdAlmacen As Object, ByVal Codigo_Producto As Object, ByVal Codigo_Moneda As Object) As DataTable
        ' Returns the same rows as Kardex_Producto, through the same query.
        Return Kardex_Producto(Desde, Hasta, IdAlmacen, Codigo_Producto, Codigo_Moneda)
    End Function

    ''' <summary>Opening stock, entries, exits and closing stock of each product in the dates, with their costs.</summary>
    Public Shared Function bindCard(ByVal IdAlmacen As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object, ByVal Codigo_Temporada As Object,
                                   ByVal Codigo_Marca As Object, ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal Desde As Object, ByVal Hasta As Object,
                                   ByVal Flag_Stock_Cero As Object, ByVal Codigo_Producto As Object, ByVal Costos As Object, ByVal PorAlmacen As Object) As DataTable
        ' The two conditions split each product's lines at Desde: earlier lines make the opening
        ' figures, later lines the period's entries and exits. stock_final and costo_total take
        ' both, so with only E and S movements inicial + entradas - salidas = stock_final; for
        ' example, 5 before, then 8 in and 3 out, gives 10.
        Dim ini = "k.fecha < @d", per = "k.fecha >= @d"
        Return Datos.Tabla("SELECT d.codigo_producto, " & Prod & ", SUM(CASE WHEN " & ini & " THEN " & Signo & " ELSE 0 END) AS inicial, " &
            "SUM(CASE WHEN " & per & " AND k.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END) AS entradas, SUM(CASE WHEN " & per & " AND k.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END) AS salidas, " &
            "SUM(" & Signo & ") AS stock_final, " & CostoProm & " AS costo_unitario, SUM(CASE WHEN " & ini & " THEN " & Valor & " ELSE 0 END) AS costo_inicial, " &
            "SUM(CASE WHEN " & per & " AND k.tipo_movimiento = 'E' THEN d.costo_movimiento ELSE 0 END) AS costo_entrada, " &
            "SUM(CASE WHEN " & per & " AND k.tipo_movimiento = 'S' THEN d.costo_movimiento ELSE 0 END) AS costo_salida, " &
            "SUM(" & Valor & ") AS costo_total FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "WHERE k.codigo_estado <> '05' AND k.fecha < @h AND (@a = 0 OR k.idalmacen = @a)" & Criterios(Codigo_Categoria, Codigo_Linea, Codigo_Marca, Filtro, TipoBusqueda) &
            " GROUP BY d.codigo_producto, " & ProdGrupo & " ORDER BY p.producto", "@a", Kardex_BL.Id(IdAlmacen), "@d", Kardex_BL.Fecha(Desde, Desde0).Date,
            "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1), "@f", Texto(Filtro), "@cat", Texto(Codigo_Categoria), "@lin", Texto(Codigo_Linea), "@mar", Texto(Codigo_Marca))
    End Function

    ''' <summary>Every movement line of the dates; Filtro is given SQL over the document (alias k) and line (alias d).</summary>
    Public Shared Function Analisis_Movimientos_Logistica(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        ' Filtro is raw SQL appended through Datos.Filtro and may use the aliases k, d, al, ad, m,
        ' e and p. saldo here is each line's own signed quantity, not a running balance.
        Return Datos.Tabla("SELECT k.fecha, k.idalmacen, al.almacen, ad.almacen AS almacen_destino, k.idmovimiento, m.movimiento_almacen, e.estado, " &
            "CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS doc_alm, k.idtransaccion AS doc_vta, k.glosa, k.nombre AS proveedor, " &
            "d.codigo_producto, " & Prod & ", d.partida, k.idorden AS nro_oc, CASE WHEN k.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END AS ingresos, " &
            "CASE WHEN k.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END AS salidas, " & Signo & " AS saldo, d.costo_movimiento FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
            "LEFT JOIN almacen al ON al.idalmacen = k.idalmacen LEFT JOIN almacen ad ON ad.idalmacen = k.idalmacen_destino LEFT JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento " &
            "LEFT JOIN estado e ON e.codigo_estado = k.codigo_estado LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE k.codigo_estado <> '05' AND k.fecha >= @d " &
            "AND k.fecha < @h" & Datos.Filtro(Filtro) & " ORDER BY k.fecha, k.idkardex, d.secuencia", "@d", Kardex_BL.Fecha(Desde, Desde0).Date, "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1))
    End Function

    ''' <summary>Exits charged to budget items (partida) in the dates; Filtro is given SQL (aliases k, d).</summary>
    ' The kardex is h, as the screen's warehouse filter (AnalisisPartidas) names it.
    Public Shared Function AnalisisPartidas(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        ' Only exits with a non-empty partida count, and partida_nombre just repeats the code. A
        ' Filtro has to name the kardex h, because there is no k in this query.
        Return Datos.Tabla("SELECT h.fecha, al.almacen, CAST(h.numero_serie AS varchar(10)) || '-' || CAST(h.numero_documento AS varchar(20)) AS documento, d.partida, " &
            "d.partida AS partida_nombre, d.codigo_producto, " & Prod & ", d.cantidad, d.costo_movimiento, d.costo_movimientod FROM kardex h JOIN detalle_kardex d ON d.idkardex = h.idkardex " &
            "LEFT JOIN almacen al ON al.idalmacen = h.idalmacen LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE h.codigo_estado <> '05' AND h.tipo_movimiento = 'S' " &
            "AND COALESCE(d.partida, '') <> '' AND h.fecha >= @d AND h.fecha < @h" & Datos.Filtro(Filtro) & " ORDER BY h.fecha",
            "@d", Kardex_BL.Fecha(Desde, Desde0).Date, "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1))
    End Function

    ''' <summary>Purchase entries of the product with their unit and total cost.</summary>
    Public Shared Function costoPorProducto(ByVal Codigo_Producto As Object) As DataTable
        ' Unit cost is the line total over its quantity, null for a zero quantity. Entries of
        ' every warehouse are listed, newest first.
        Return Datos.Tabla("SELECT k.fecha, al.almacen, CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS documento, d.codigo_producto, " &
            "d.cantidad AS cantidad_compra, d.costo_movimiento / NULLIF(d.cantidad, 0) AS costo_unitario_compra, d.costo_movimiento AS costo_compra FROM kardex k " &
            "JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN almacen al ON al.idalmacen = k.idalmacen WHERE k.codigo_estado <> '05' AND k.tipo_movimiento = 'E' " &
            "AND d.codigo_producto = @p ORDER BY k.fecha DESC", "@p", Texto(Codigo_Producto))
    End Function

    ''' <summary>Stock crossings with the external system (cruce_saldos) in the dates.</summary>
    Public Shared Function CruceSaldosTorbetor(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        ' idcruce is also returned as idpartida. The range covers the whole Hasta day, and
        ' annulled crossings are included.
        Return Datos.Tabla("SELECT c.idcruce, c.idcruce AS idpartida, c.fecha, c.idalmacen, al.almacen, c.glosa, c.codigo_estado FROM cruce_saldos c LEFT JOIN almacen al ON al.idalmacen = c.idalmacen " &
                           "WHERE c.fecha >= @d AND c.fecha < @h ORDER BY c.fecha DESC", "@d", Kardex_BL.Fecha(Desde, Desde0).Date, "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1))
    End Function

    Public Shared Function CruceSaldosdetalleTorbetor(ByVal IdCruce As Object) As DataTable
        ' Each line puts the external count (stock_externo, as cantidad) beside the system stock
        ' (stock_sistema, as stock_fecha). categoria and marca carry codes, not names.
        Return Datos.Tabla("SELECT x.idcruce, c.fecha, al.almacen, x.codigo_producto, p.producto, p.codigo_categoria AS categoria, p.codigo_marca AS marca, x.stock_externo AS cantidad, " &
                           "x.stock_sistema AS stock_fecha FROM cruce_saldos_detalle x JOIN cruce_saldos c ON c.idcruce = x.idcruce LEFT JOIN almacen al ON al.idalmacen = c.idalmacen " &
                           "LEFT JOIN producto p ON p.codigo_producto = x.codigo_producto WHERE x.idcruce = @id ORDER BY x.codigo_producto", "@id", Kardex_BL.Id(IdCruce))
    End Function

    ''' <summary>Current stock of the warehouse with each product's price in the price list (lista_precio_detalle of the products area): the list,
    ''' price type, price, discount and offer of the product's own code, else of its parent product (lists are priced on the parent).</summary>
    Public Shared Function stockConListaPrecios(ByVal IdAlmacen As Object, ByVal IdLista As Object) As DataTable
        ' Starts from today's stock per warehouse, with no zero stock and no product criteria,
        ' then adds prices row by row.
        Dim dt = Saldos(IdAlmacen, Nothing, Nothing, Nothing, Nothing, Nothing, Today, "N", True)
        ' Columns are added only when missing, so the assignments below always find them.
        For Each c In {"lista", "tipo_precio"}
            If Not dt.Columns.Contains(c) Then dt.Columns.Add(c, GetType(String))
        Next
        For Each c In {"precio", "porc_descuento", "precio_oferta"}
            If Not dt.Columns.Contains(c) Then dt.Columns.Add(c, GetType(Decimal))
        Next
        For Each r As DataRow In dt.Rows
            ' One query runs per stock row. Price rows of the product's own code sort before those
            ' of its parent, and among equals the lowest idprecio wins; LIMIT 1 keeps that one. A
            ' product missing from producto matches nothing through the inner JOIN and gets no
            ' price.
            Dim p = Datos.Tabla("SELECT l.lista, t.descripcion AS tipo_precio, d.precio, d.porc_descuento, d.precio_oferta FROM lista_precio_detalle d " &
                                "JOIN lista_precio l ON l.idlista = d.idlista LEFT JOIN tipo_precio t ON t.idprecio = d.idprecio JOIN producto x ON x.codigo_producto = CAST(@p AS varchar(50)) " &
                                "WHERE d.idlista = @l AND d.codigo_producto IN (x.codigo_producto, x.codigo_padre) " &
                                "ORDER BY CASE WHEN d.codigo_producto = x.codigo_producto THEN 0 ELSE 1 END, d.idprecio LIMIT 1", "@l", Kardex_BL.Id(IdLista), "@p", r("codigo_producto").ToString())
            ' With no price, the row gets precio 0 and its other price columns stay DBNull.
            If p.Rows.Count = 0 Then r("precio") = 0D : Continue For
            For Each c As DataColumn In p.Columns
                ' Copying by column name works because the query's aliases equal the columns added
                ' above.
                r(c.ColumnName) = p.Rows(0)(c)
            Next
        Next
        Return dt
    End Function

    ''' <summary>Stock of the month of the date per product: opening (anterior), purchases, other entries, exits and closing (stock_fecha).</summary>
    Public Shared Function ListarSaldosAlmacenTalratro(ByVal IdAlmacen As Object, ByVal Fecha As Object) As DataTable
        ' The month runs from day 1 to the end of the date: 17 May gives @d 1 May and @h 18 May.
        ' cajas_anterior is the stock before day 1, and stock_fecha is the stock at the date,
        ' including all earlier months.
        Dim f = Kardex_BL.Fecha(Fecha, Today).Date
        ' An entry counts as a purchase only when its movement type has flag_compra S. A null flag
        ' or a missing movement type goes to otros_ingresos.
        Return Datos.Tabla("SELECT d.codigo_producto, p.producto, SUM(CASE WHEN k.fecha < @d THEN " & Signo & " ELSE 0 END) AS cajas_anterior, " &
            "SUM(CASE WHEN k.fecha >= @d AND k.tipo_movimiento = 'E' AND m.flag_compra = 'S' THEN d.cantidad ELSE 0 END) AS ingreso_compras, " &
            "SUM(CASE WHEN k.fecha >= @d AND k.tipo_movimiento = 'E' AND COALESCE(m.flag_compra, 'N') <> 'S' THEN d.cantidad ELSE 0 END) AS otros_ingresos, " &
            "SUM(CASE WHEN k.fecha >= @d AND k.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END) AS salidas, SUM(" & Signo & ") AS stock_fecha FROM kardex k " &
            "JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "WHERE k.codigo_estado <> '05' AND k.fecha < @h AND (@a = 0 OR k.idalmacen = @a) GROUP BY d.codigo_producto, p.producto ORDER BY p.producto",
            "@d", New Date(f.Year, f.Month, 1), "@h", f.AddDays(1), "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    ''' <summary>Replenishment analysis: per product of the brand, stock in the stores listed and in the distribution centre (IdAlmacen),
    ''' the exits of sales of the last four weeks (sem1..sem4, sem0 the current one) and their average.</summary>
    Public Shared Function RPL(ByVal IdEmpresa As Object, ByVal Almacenes As Object, ByVal Empresas As Object, ByVal Lista_Almacen As Object, ByVal IdAlmacen As Object,
                               ByVal Codigo_Marca As Object) As DataTable
        Dim ids As New List(Of String)
        ' Store ids from both arguments are merged, kept only when Val reads a number above 0,
        ' deduplicated and written as integers before being concatenated into the SQL.
        For Each a In (Texto(Almacenes) & "," & Texto(Lista_Almacen)).Split(","c)
            If Val(a) > 0 AndAlso Not ids.Contains(CInt(Val(a)).ToString()) Then ids.Add(CInt(Val(a)).ToString())
        Next
        ' With no store left, the list becomes IN (0) so the SQL still parses.
        If ids.Count = 0 Then ids.Add("0")
        ' A sale is an exit whose movement type has flag_venta S, made in one of the listed
        ' stores; the distribution centre counts only if it is listed.
        Dim venta = "k.tipo_movimiento = 'S' AND m.flag_venta = 'S' AND k.idalmacen IN (" & String.Join(",", ids) & ")"
        Dim sem = ""
        ' Builds sem0 to sem4 as seven-day windows: sem i takes k.fecha >= @s(i+1) and < @s(i),
        ' where @s0 is the start of tomorrow. With today the 20th, sem0 spans the 14th to the 20th
        ' and sem1 the 7th to the 13th.
        For i = 0 To 4
            sem &= "SUM(CASE WHEN " & venta & " AND k.fecha >= @s" & (i + 1) & " AND k.fecha < @s" & i & " THEN d.cantidad ELSE 0 END) AS sem" & i & ", "
        Next
        ' sem_prom divides by 4 the sales from @s4 on, which are the weeks sem0 to sem3;
        ' unidades_vendidas has no date limit. stock sums the listed stores and stock_cd the
        ' distribution centre over every movement recorded, and disponible_cd repeats stock_cd.
        ' guias_transito counts entries in state 09. An empty brand keeps every brand.
        Return Datos.Tabla("SELECT d.codigo_producto, " & Prod & ", " & sem & "SUM(CASE WHEN " & venta & " AND k.fecha >= @s4 THEN d.cantidad ELSE 0 END) / 4.0 AS sem_prom, " &
            "SUM(CASE WHEN " & venta & " THEN d.cantidad ELSE 0 END) AS unidades_vendidas, SUM(CASE WHEN k.idalmacen IN (" & String.Join(",", ids) & ") THEN " & Signo & " ELSE 0 END) AS stock, " &
            "SUM(CASE WHEN k.idalmacen = @cd THEN " & Signo & " ELSE 0 END) AS stock_cd, SUM(CASE WHEN k.idalmacen = @cd THEN " & Signo & " ELSE 0 END) AS disponible_cd, " &
            "SUM(CASE WHEN k.codigo_estado = '09' AND k.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END) AS guias_transito FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
            "LEFT JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE k.codigo_estado <> '05' " &
            "AND (@e = 0 OR k.idempresa = @e) AND (@mar = '' OR p.codigo_marca = @mar) GROUP BY d.codigo_producto, " & ProdGrupo & " ORDER BY p.producto",
            "@s0", Today.AddDays(1), "@s1", Today.AddDays(-6), "@s2", Today.AddDays(-13), "@s3", Today.AddDays(-20), "@s4", Today.AddDays(-27), "@s5", Today.AddDays(-34),
            "@cd", Kardex_BL.Id(IdAlmacen), "@e", Kardex_BL.Id(IdEmpresa), "@mar", Texto(Codigo_Marca))
    End Function

    ''' <summary>Recalculates the product's exit costs in the warehouse from the first date on (weighted average of the entries,
    ''' opening balance included): each exit is valued at the average cost at its moment. Returns True when it ran.</summary>
    Public Shared Function Kardex_Producto_Recalculo(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object, ByVal Desde As Object, ByVal Hasta As Object) As Boolean
        ' d0 only limits which exits are rewritten. Rows are read from the start of the product's
        ' history up to the end of Hasta, so the average entering the range includes all earlier
        ' movements.
        Dim d0 = Kardex_BL.Fecha(Desde, Desde0).Date, h = Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1)
        Using l As New Datos.Lote()
            ' Entries sort before exits with the same timestamp, so an exit at the moment of a
            ' purchase is valued with that purchase; document and line then fix the order.
            Dim filas = l.Tabla("SELECT k.idkardex, d.secuencia, k.fecha, k.tipo_movimiento, d.cantidad, d.costo_movimiento, d.costo_movimientod, k.tipo_cambio_almacen " &
                                "FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.codigo_estado <> '05' AND k.idalmacen = @a AND d.codigo_producto = @p " &
                                "AND k.fecha < @h ORDER BY k.fecha, CASE WHEN k.tipo_movimiento = 'E' THEN 0 ELSE 1 END, k.idkardex, d.secuencia",
                                "@a", Kardex_BL.Id(IdAlmacen), "@p", Texto(Codigo_Producto), "@h", h)
            ' Running units, and the values in both cost columns; value over units is the average
            ' cost.
            Dim stock As Decimal = 0, valor As Decimal = 0, valorD As Decimal = 0
            For Each r As DataRow In filas.Rows
                Dim c = CDec(r("cantidad")), esEntrada = r("tipo_movimiento").ToString() = "E"
                ' The average is taken before the row is applied, so an exit is valued at the
                ' average of everything before it, and at 0 when there is no stock.
                Dim prom = If(stock > 0, valor / stock, 0D), promD = If(stock > 0, valorD / stock, 0D)
                If esEntrada Then
                    ' An entry's unit cost is its total over its quantity. An entry at cost 0, or
                    ' with quantity 0, enters at the current average so it does not dilute it: 10
                    ' units worth 100, then 5 units at 0, give 15 units worth 150, still averaging
                    ' 10. Entries themselves are never rewritten.
                    Dim cu = If(c = 0, 0D, CDec(r("costo_movimiento")) / c), cud = If(c = 0, 0D, CDec(r("costo_movimientod")) / c)
                    If cu = 0 Then cu = prom
                    If cud = 0 Then cud = promD
                    stock += c : valor += c * cu : valorD += c * cud
                Else
                    ' Exits before d0 still move the running totals but keep their stored costs.
                    If CDate(r("fecha")) >= d0 Then
                        ' For example, at 15 units worth 150, an exit of 4 is written as 40,
                        ' rounded to 6 decimals; costo_movimientod is written the same way from
                        ' its own average.
                        l.Ejecutar("UPDATE detalle_kardex SET costo_movimiento = @c, costo_movimientod = @cd WHERE idkardex = @k AND secuencia = @s",
                                   "@c", Math.Round(c * prom, 6), "@cd", Math.Round(c * promD, 6), "@k", r("idkardex"), "@s", r("secuencia"))
                    End If
                    ' An exit beyond the stock would leave negative units, so all totals reset to
                    ' zero instead. The next entry then starts the average afresh, and exits at
                    ' zero stock are written at cost 0.
                    stock -= c : valor -= c * prom : valorD -= c * promD
                    If stock <= 0 Then stock = 0 : valor = 0 : valorD = 0
                End If
            Next
            ' All updates are confirmed together after the last row; an exception before this
            ' point leaves Confirmar unreached.
            l.Confirmar()
        End Using
        ' Returns True whenever no exception escapes, even when no exit was rewritten.
        Return True
    End Function

    ''' <summary>Recalculates the product's exit costs of the year in the warehouse.</summary>
    Public Shared Sub RecalculaDetalleKardex(ByVal IdAlmacen As Object, ByVal Codigo_Producto As Object, ByVal Anio As Object)
        ' The year from Kardex_BL.Id becomes 1 January to 31 December. Earlier history still feeds
        ' the opening average, and only the year's exits are rewritten.
        Dim a = Kardex_BL.Id(Anio)
        Kardex_Producto_Recalculo(Codigo_Producto, IdAlmacen, New Date(a, 1, 1), New Date(a, 12, 31))
    End Sub


    ''' <summary>Annuls a stock reconciliation (cruce_saldos, state 05).</summary>
    Public Shared Function Anula(ByVal IdCruce As Object, ByVal IdAuditoria As Object) As Boolean
        ' The state condition makes a second annulment update no row, so it returns False.
        Return Datos.Ejecutar("UPDATE cruce_saldos SET codigo_estado = '05' WHERE idcruce = @c AND COALESCE(codigo_estado, '') <> '05'", "@c", Kardex_BL.Id(IdCruce)) > 0
    End Function

    ''' <summary>Deletes a stock reconciliation with its lines.</summary>
    Public Shared Function eliminar(ByVal IdCruce As Object) As Boolean
        Using l As New Datos.Lote()
            ' Lines are deleted before the header in one batch, and the result reports only
            ' whether the header row was deleted.
            l.Ejecutar("DELETE FROM cruce_saldos_detalle WHERE idcruce = @c", "@c", Kardex_BL.Id(IdCruce))
            Dim n = l.Ejecutar("DELETE FROM cruce_saldos WHERE idcruce = @c", "@c", Kardex_BL.Id(IdCruce))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

End Class
