''' <summary>Inventory audits over the kardex: documents without their accounting entry, cost adjustments, exits with no stock,
''' unvalued movements, closing vs opening balances, transfers without their entry, and the monthly variation of unit costs.</summary>
Public Class AuditoriaInventarios_BL

    ''' <summary>
    ''' Signed quantity of a line: exits (S) subtract and every other type adds, so summing it up to
    ''' a date gives the stock then; e.g. entries of 10 and 5 and an exit of 4 sum to 11.
    ''' </summary>
    Private Const Signo As String = "CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END"
    ''' <summary>The sign of a line's value (costo_movimiento is the line's total).</summary>
    Private Const Signo1 As String = "CASE WHEN k.tipo_movimiento = 'S' THEN -1 ELSE 1 END"
    ''' <summary>
    ''' Document label as series-number text, e.g. series 1 and number 250 give 1-250, with no
    ''' padding.
    ''' </summary>
    Private Const Doc As String = "CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20))"

    ''' <summary>Documents whose movement makes an accounting entry, with their value and whether they have it; Filtro is given SQL over the document (alias A).</summary>
    Public Function auditoriaKardexVsAsiento(ByVal Filtro As Object) As DataTable
        ' Only movement types flagged to produce a voucher or a consumption entry are listed;
        ' importe_kardex sums the document's line costs, and flag_voucher with idvoucher show
        ' whether an entry exists.
        Return Datos.Tabla("SELECT A.idkardex, A.fecha, al.almacen, m.movimiento_almacen, CAST(A.numero_serie AS varchar(10)) || '-' || CAST(A.numero_documento AS varchar(20)) AS documento, " &
            "(SELECT SUM(d.costo_movimiento) FROM detalle_kardex d WHERE d.idkardex = A.idkardex) AS importe_kardex, A.flag_voucher, A.idvoucher FROM kardex A " &
            "JOIN almacen_movimiento m ON m.idmovimiento = A.idmovimiento LEFT JOIN almacen al ON al.idalmacen = A.idalmacen WHERE A.codigo_estado <> '05' " &
            "AND (m.flag_genera_voucher_contable = 'S' OR m.flag_asiento_consumo = 'S')" & Datos.Filtro(Filtro) & " ORDER BY A.fecha")
    End Function

    ''' <summary>Lines of cost-adjustment movements (almacen_movimiento.flag_ajuste) in the dates, of the warehouse (0: all).</summary>
    Public Function codigosCostoAjuste(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdAlmacen As Object) As DataTable
        ' An IdAlmacen of 0 lists every warehouse through @a = 0; the end is Hasta's day plus one,
        ' exclusive, so Hasta 31 March includes that whole day.
        Return Datos.Tabla("SELECT k.idkardex, k.fecha, " & Doc & " AS documento, d.codigo_producto, p.producto, d.cantidad, k.idalmacen, al.almacen, d.costo_movimiento AS costo_ajuste " &
            "FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento LEFT JOIN almacen al ON al.idalmacen = k.idalmacen " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE k.codigo_estado <> '05' AND m.flag_ajuste = 'S' AND (@a = 0 OR k.idalmacen = @a) AND k.fecha >= @d AND k.fecha < @h " &
            "ORDER BY k.fecha", "@a", Kardex_BL.Id(IdAlmacen), "@d", Kardex_BL.Fecha(Desde, #1/1/1900#).Date, "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1))
    End Function

    ''' <summary>Exits of the dates that left the product's stock at zero or below (stock_fecha after the exit).</summary>
    Public Function movimientosConSaldoCero(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        ' The running stock covers every movement before the end, including those before Desde, so
        ' the balance is right when the window opens; only then are exits inside the dates kept.
        ' Example: stock 3, an exit of 3 gives stock_fecha 0 and is listed; an exit of 2 gives 1
        ' and is not.
        Return Datos.Tabla("SELECT * FROM (SELECT k.idkardex, al.almacen AS Almacen, k.fecha, d.cantidad, k.tipo_movimiento, k.idalmacen AS Idalmacen, m.movimiento_almacen AS MOVIMIENTO_ALMACEN, " &
            "d.codigo_producto, SUM(" & Signo & ") OVER (PARTITION BY k.idalmacen, d.codigo_producto ORDER BY k.fecha, k.idkardex, d.secuencia) AS stock_fecha, d.costo_movimiento / NULLIF(d.cantidad, 0) AS costo_fecha " &
            "FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN almacen al ON al.idalmacen = k.idalmacen LEFT JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento " &
            "WHERE k.codigo_estado <> '05' AND k.fecha < @h) x WHERE x.tipo_movimiento = 'S' AND x.stock_fecha <= 0 AND x.fecha >= @d ORDER BY x.fecha",
            "@d", Kardex_BL.Fecha(Desde, #1/1/1900#).Date, "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1))
    End Function

    ''' <summary>Lines of the dates without a cost; Filtro is given SQL (aliases k, d, m).</summary>
    Public Function movimientosNoValidos(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        ' A null cost counts as zero; quantities and costs are split into entry and exit columns,
        ' with zero on the side that does not apply.
        Return Datos.Tabla("SELECT d.codigo_producto, p.producto AS Producto, k.fecha, CASE WHEN k.tipo_movimiento = 'E' THEN d.cantidad ELSE 0 END AS Entradas, " &
            "CASE WHEN k.tipo_movimiento = 'S' THEN d.cantidad ELSE 0 END AS Salidas, CASE WHEN k.tipo_movimiento = 'E' THEN d.costo_movimiento ELSE 0 END AS CostoEntradas, " &
            "CASE WHEN k.tipo_movimiento = 'S' THEN d.costo_movimiento ELSE 0 END AS CostoSalidas, m.movimiento_almacen, " & Doc & " AS Documento, al.almacen AS Almacen, " &
            "k.idalmacen AS Idalmacen FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex LEFT JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento " &
            "LEFT JOIN almacen al ON al.idalmacen = k.idalmacen LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE k.codigo_estado <> '05' AND COALESCE(d.costo_movimiento, 0) = 0 " &
            "AND k.fecha >= @d AND k.fecha < @h" & Datos.Filtro(Filtro) & " ORDER BY k.fecha", "@d", Kardex_BL.Fecha(Desde, #1/1/1900#).Date, "@h", Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1))
    End Function

    ''' <summary>Closing stock of the year before against the opening balances of the year, per warehouse and product (only the differences when SoloDiferencias).</summary>
    Public Function SaldoFinalVsSaldoInicial(ByVal Anio As Object, ByVal SoloDiferencias As Object) As DataTable
        ' The year picks the saldos_iniciales rows and also builds the 1 January cut-off.
        Dim a = Kardex_BL.Id(Anio)
        ' The closing side sums non-annulled movements before 1 January per warehouse and product,
        ' in soles and dollars, signed with Signo1; the warehouse id is cast to text to meet
        ' codigo_almacen. The FULL JOIN keeps products found on one side only, with zeros for the
        ' other. With SoloDiferencias only quantity or MN cost differences select a row. Math.Max
        ' turns a year below 1900 into 1900.
        Return Datos.Tabla("SELECT * FROM (SELECT COALESCE(f.almacen, s.codigo_almacen) AS almacen, COALESCE(f.codigo_producto, s.codigo_producto) AS codigo_producto, " &
            "COALESCE(f.stock, 0) AS Stock_fecha, COALESCE(f.costo_mn, 0) AS CostoMN, COALESCE(f.costo_me, 0) AS CostoME, COALESCE(s.cantidad, 0) AS stock_inicial, " &
            "COALESCE(s.costo_mn, 0) AS costo_inicial_mn, COALESCE(s.costo_me, 0) AS costo_inicial_me, COALESCE(f.stock, 0) - COALESCE(s.cantidad, 0) AS Dif_cantidad, " &
            "COALESCE(f.costo_mn, 0) - COALESCE(s.costo_mn, 0) AS Dif_CostoMN, COALESCE(f.costo_me, 0) - COALESCE(s.costo_me, 0) AS Dif_CostoME FROM " &
            "(SELECT CAST(k.idalmacen AS varchar(20)) AS almacen, d.codigo_producto, SUM(" & Signo & ") AS stock, SUM(" & Signo1 & " * d.costo_movimiento) AS costo_mn, " &
            "SUM(" & Signo1 & " * d.costo_movimientod) AS costo_me FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.codigo_estado <> '05' AND k.fecha < @f " &
            "GROUP BY k.idalmacen, d.codigo_producto) f FULL JOIN (SELECT * FROM saldos_iniciales WHERE anio = @a) s ON s.codigo_almacen = f.almacen AND s.codigo_producto = f.codigo_producto) x " &
            "WHERE (@dif = 0 OR x.Dif_cantidad <> 0 OR x.Dif_CostoMN <> 0) ORDER BY x.almacen, x.codigo_producto",
            "@a", a, "@f", New Date(Math.Max(a, 1900), 1, 1), "@dif", If(CBool(If(SoloDiferencias, False)), 1, 0))
    End Function

    ''' <summary>Transfer exits of the months of the year whose entry in the destination is missing or has another quantity.</summary>
    Public Function transferenciasInconsistentes(ByVal Anio As Object, ByVal MesDesde As Object, ByVal MesHasta As Object) As DataTable
        ' The year is raised to at least 1900 and each month clamped to 1–12, so month 0 becomes 1
        ' and 15 becomes 12.
        Dim a = Math.Max(Kardex_BL.Id(Anio), 1900), m1 = Math.Min(Math.Max(Kardex_BL.Id(MesDesde), 1), 12), m2 = Math.Min(Math.Max(Kardex_BL.Id(MesHasta), 1), 12)
        ' Received quantity sums non-annulled documents that are the exit's idkardex_destino or
        ' reference it; a transfer is listed when that is NULL or differs. Months 3 to 5 cover 1
        ' March up to 1 June, exclusive.
        Return Datos.Tabla("SELECT * FROM (SELECT k.idkardex, k.fecha, " & Doc & " AS documento, al.almacen, ad.almacen AS almacen_destino, " &
            "(SELECT SUM(d.cantidad) FROM detalle_kardex d WHERE d.idkardex = k.idkardex) AS cantidad_salida, k.idkardex_destino, " &
            "(SELECT SUM(d.cantidad) FROM detalle_kardex d JOIN kardex e ON e.idkardex = d.idkardex WHERE e.codigo_estado <> '05' AND (e.idkardex = k.idkardex_destino OR e.idkardex_referencia = k.idkardex)) AS cantidad_ingreso " &
            "FROM kardex k JOIN almacen_movimiento m ON m.idmovimiento = k.idmovimiento LEFT JOIN almacen al ON al.idalmacen = k.idalmacen LEFT JOIN almacen ad ON ad.idalmacen = k.idalmacen_destino " &
            "WHERE k.codigo_estado <> '05' AND k.tipo_movimiento = 'S' AND m.flag_transferencia = 'S' AND k.fecha >= @d AND k.fecha < @h) x " &
            "WHERE x.cantidad_ingreso IS NULL OR x.cantidad_ingreso <> x.cantidad_salida ORDER BY x.fecha", "@d", New Date(a, m1, 1), "@h", New Date(a, m2, 1).AddMonths(1))
    End Function

    ''' <summary>Per product of the warehouse: stock and cost at the date, and the average entry cost of each of the twelve months before.</summary>
    Public Function VariacionCostoUnitario(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdAlmacen As Object) As DataTable
        ' h is the day after Hasta, the exclusive end; mes is the first day of Hasta's month, from
        ' which the twelve earlier months are counted.
        Dim h = Kardex_BL.Fecha(Hasta, Today).Date.AddDays(1), mes = New Date(h.AddDays(-1).Year, h.AddDays(-1).Month, 1)
        ' p starts with the warehouse and end-date parameters; each pass of the loop appends one
        ' pair of month bounds.
        Dim meses = "", p As New List(Of Object)({"@a", Kardex_BL.Id(IdAlmacen), "@h", h})
        For i = 1 To 12
            ' Month i's average entry cost is its entry cost over its entered quantity; a month
            ' with no entries yields NULL instead of dividing by zero.
            meses &= ", SUM(CASE WHEN k.tipo_movimiento = 'E' AND k.fecha >= @m" & i & " AND k.fecha < @n" & i & " THEN d.costo_movimiento END) / NULLIF(SUM(CASE WHEN " &
                     "k.tipo_movimiento = 'E' AND k.fecha >= @m" & i & " AND k.fecha < @n" & i & " THEN d.cantidad END), 0) AS CostoMesAnterior" & i.ToString("00")
            ' Month i runs from i months before mes to i-1 months before it: Hasta 15 June gives
            ' mes 1 June, so CostoMesAnterior01 is May and CostoMesAnterior12 the previous June.
            p.AddRange({"@m" & i, mes.AddMonths(-i), "@n" & i, mes.AddMonths(1 - i)})
        Next
        ' STOCK and COSTO are balances up to Hasta, and COSTO_UNITARIO divides them, giving NULL
        ' at zero stock; IdAlmacen 0 takes every warehouse.
        Return Datos.Tabla("SELECT k.idalmacen, al.almacen, d.codigo_producto, pr.producto AS Descripcion, SUM(" & Signo & ") AS STOCK, SUM(" & Signo1 & " * d.costo_movimiento) AS COSTO, " &
            "SUM(" & Signo1 & " * d.costo_movimiento) / NULLIF(SUM(" & Signo & "), 0) AS COSTO_UNITARIO" & meses & " FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
            "LEFT JOIN almacen al ON al.idalmacen = k.idalmacen LEFT JOIN producto pr ON pr.codigo_producto = d.codigo_producto WHERE k.codigo_estado <> '05' AND k.fecha < @h " &
            "AND (@a = 0 OR k.idalmacen = @a) GROUP BY k.idalmacen, al.almacen, d.codigo_producto, pr.producto ORDER BY al.almacen, pr.producto", p.ToArray())
    End Function

End Class
