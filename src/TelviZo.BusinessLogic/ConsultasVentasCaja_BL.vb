''' <summary>Queries of the register's sales: the closing's totals and tickets, products sold, sales per salesperson and the customer's
''' statement. Consultas_Ventas_Caja_BL serves the same queries to the screens that use that name.</summary>
Public Class ConsultasVentasCaja_BL

    Private Const Valido As String = " c.codigo_estado <> '05' AND c.fecha_documento >= @d AND c.fecha_documento < @h"
    ''' <summary>The register's (POS) documents only: the settings' account (@cta).</summary>
    Private Const DeCaja As String = " AND c.cuenta_banco = @cta AND c.flag_pos = 'S'"

    ''' <summary>The register's takings between the dates per payment form (imp_s soles, imp_d dollars): the POS sales' payments (the change given back, 000,
    ''' netted into cash, 001), the cash movements under their closing codes (001 a collection's cash, 995 fondo, 996 ingresos, 997 salidas, 998 devoluciones)
    ''' and the currency exchanges (999). A wholesale document's payments are collections, counted by the cash they leave (movimiento_caja).</summary>
    Public Shared Function Listar_Cierre_Caja(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal IdEmpresa As Object, ByVal IdSucursal As Object,
                                              ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT x.codigo_forma_pagoventa, COALESCE(f.forma_pagoventa, t.tipo_movimientocaja, 'CAMBIO DE MONEDA') AS forma_pagoventa, " &
            "SUM(x.imp_s) AS imp_s, SUM(x.imp_d) AS imp_d FROM (" &
            "SELECT CASE m.codigo_forma_pagoventa WHEN '000' THEN '001' ELSE m.codigo_forma_pagoventa END AS codigo_forma_pagoventa, CASE WHEN m.codigo_moneda = '02' THEN 0 ELSE m.importe_total END AS imp_s, CASE WHEN m.codigo_moneda = '02' THEN m.importe_me ELSE 0 END AS imp_d " &
            "FROM movimiento_caja_venta m INNER JOIN cabecera_documento c ON c.idtransaccion = m.idtransaccion WHERE" & Valido &
            " AND c.codigo_banco = @b AND c.cuenta_banco = @c AND c.idempresa = @e AND c.idsucursal = @s AND c.flag_pos = 'S' " &
            "UNION ALL SELECT t.codigo_forma_pagoventa, CASE WHEN k.codigo_moneda = '02' THEN 0 ELSE k.importe END * CASE WHEN t.tipo = 'S' THEN -1 ELSE 1 END, " &
            "CASE WHEN k.codigo_moneda = '02' THEN k.importe ELSE 0 END * CASE WHEN t.tipo = 'S' THEN -1 ELSE 1 END FROM movimiento_caja k " &
            "INNER JOIN tipo_movimiento_caja t ON t.codigo_tipo_movimientocaja = k.codigo_tipo_movimientocaja WHERE k.codigo_banco = @b AND k.cuenta_banco = @c AND k.fecha >= @d AND k.fecha < @h " &
            "UNION ALL SELECT '999', CASE WHEN z.moneda_cambio = '01' THEN z.importe_cambio ELSE 0 END - CASE WHEN z.moneda_origen = '01' THEN z.importe_origen ELSE 0 END, " &
            "CASE WHEN z.moneda_cambio = '02' THEN z.importe_cambio ELSE 0 END - CASE WHEN z.moneda_origen = '02' THEN z.importe_origen ELSE 0 END FROM cambio_dinero_caja z " &
            "WHERE z.codigo_banco = @b AND z.cuenta_banco = @c AND z.fecha >= @d AND z.fecha < @h) x LEFT JOIN forma_pago_venta f ON f.codigo_forma_pagoventa = x.codigo_forma_pagoventa " &
            "LEFT JOIN (SELECT DISTINCT ON (codigo_forma_pagoventa) codigo_forma_pagoventa, tipo_movimientocaja FROM tipo_movimiento_caja) t ON t.codigo_forma_pagoventa = x.codigo_forma_pagoventa " &
            "GROUP BY x.codigo_forma_pagoventa, f.forma_pagoventa, t.tipo_movimientocaja ORDER BY x.codigo_forma_pagoventa",
            "@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@e", CInt(Val(If(IdEmpresa, 0))), "@s", CInt(Val(If(IdSucursal, 0))), "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1))
    End Function

    ''' <summary>The register's (POS) documents of a kind between the dates: Tipo "001" invoices, "002" receipts, "003" credit notes; Manual "S" the
    ''' pre-printed ones, "N" the tickets; Anulados lists the voided ones instead; VentaPersonal only the staff sales.</summary>
    Public Shared Function Listar_Cierre_Caja_Documento(ByVal Tipo As String, ByVal Manual As String, ByVal Anulados As Boolean, ByVal VentaPersonal As Boolean,
                                                        ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Dim docs = Documentos(Tipo)
        Return Datos.Tabla("SELECT c.idtransaccion, c.codigo_movimiento_caja, c.codigo_documento, c.numero_serie, c.numero_documento, c.documento, c.fecha_documento, c.fecha_creacion, " &
            "c.idpersona, c.nombre, c.codigo_moneda, m.abreviado AS mon, c.importe_total, c.codigo_estado, c.usuario_creacion FROM cabecera_documento c LEFT JOIN moneda m ON m.codigo_moneda = c.codigo_moneda " &
            "WHERE c.codigo_documento IN (@d1, @d2) AND c.flag_docmanual = @man AND c.fecha_documento >= @d AND c.fecha_documento < @h" & DeCaja & " " &
            "AND (c.codigo_estado = '05') = @anul AND (@vp = false OR c.flag_venta_personal = 'S') ORDER BY c.numero_serie, c.numero_documento",
            "@d1", docs(0), "@d2", docs(1), "@man", If(Manual = "S", "S", "N"), "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1), "@cta", ConfigurationManager.AppSettings("cuenta_banco"),
            "@anul", Anulados, "@vp", VentaPersonal)
    End Function

    ''' <summary>The documents issued between the dates per type and series: first and last number (Min, Max) and the total (imp).</summary>
    Public Shared Function CierreCaja_DocEmitidos_Mejorado(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT c.codigo_documento, d.abreviado AS doc, c.numero_serie AS serie, MIN(c.numero_documento) AS ""Min"", MAX(c.numero_documento) AS ""Max"", " &
            "SUM(CASE WHEN c.codigo_estado = '05' THEN 0 ELSE c.importe_total END) AS imp, COUNT(*) AS cantidad FROM cabecera_documento c " &
            "LEFT JOIN documento d ON d.codigo_documento = c.codigo_documento WHERE c.fecha_documento >= @d AND c.fecha_documento < @h" & DeCaja & " " &
            "GROUP BY c.codigo_documento, d.abreviado, c.numero_serie ORDER BY c.codigo_documento, c.numero_serie",
            "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1), "@cta", ConfigurationManager.AppSettings("cuenta_banco"))
    End Function

    ''' <summary>Units sold and returned (credit notes) between the dates, in one row (cant_vend, cant_dev).</summary>
    Public Shared Function Listar_Cierre_Caja_Existencias(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT COALESCE(SUM(CASE WHEN c.flag_notacredito = 'S' THEN 0 ELSE l.cantidad END), 0) AS cant_vend, " &
            "COALESCE(SUM(CASE WHEN c.flag_notacredito = 'S' THEN l.cantidad ELSE 0 END), 0) AS cant_dev FROM detalle_documento l " &
            "INNER JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion WHERE" & Valido & DeCaja, "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1),
            "@cta", ConfigurationManager.AppSettings("cuenta_banco"))
    End Function

    ''' <summary>Credit notes between the dates paid back in cash.</summary>
    Public Shared Function Listar_Cierre_Caja_Devolucion_Dinero(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla("SELECT c.idtransaccion, c.documento, c.fecha_creacion, m.abreviado AS mon, c.importe_total, c.usuario_creacion FROM cabecera_documento c " &
            "LEFT JOIN moneda m ON m.codigo_moneda = c.codigo_moneda WHERE c.flag_notacredito = 'S' AND" & Valido & DeCaja &
            " AND EXISTS (SELECT 1 FROM movimiento_caja_venta v WHERE v.idtransaccion = c.idtransaccion AND v.codigo_forma_pagoventa = '001') ORDER BY c.fecha_creacion",
            "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1), "@cta", ConfigurationManager.AppSettings("cuenta_banco"))
    End Function

    ''' <summary>Lines sold between the dates below the list price (precio_unitario_real is the list price).</summary>
    Public Shared Function Listar_Cierre_Caja_Cambio_Precio(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla(Lineas & " AND l.precio_unitario_real > 0 AND l.precio_unitario <> l.precio_unitario_real ORDER BY c.documento", "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1),
                           "@cta", ConfigurationManager.AppSettings("cuenta_banco"))
    End Function

    ''' <summary>Lines sold between the dates with a discount, with its reason.</summary>
    Public Shared Function Listar_Cierre_Caja_Cambio_Descuento(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        Return Datos.Tabla(Lineas & " AND l.porcentaje_descuento > 0 ORDER BY c.documento", "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1),
                           "@cta", ConfigurationManager.AppSettings("cuenta_banco"))
    End Function

    ''' <summary>The customer's (0: all) documents between the dates on the register, with the columns the statement screen formats and one
    ''' column per payment form present and currency (code_S soles, code_D dollars); credit notes count negative; Filtro is given SQL over alias a.</summary>
    Public Shared Function estadoCuentaCliente(ByVal Codigo_Banco As Object, ByVal Cuenta_Banco As Object, ByVal Desde As Object, ByVal Hasta As Object,
                                               ByVal IdPersona As Object, ByVal Filtro As Object) As DataTable
        Dim par As New List(Of Object)({"@b", CStr(If(Codigo_Banco, "")), "@c", CStr(If(Cuenta_Banco, "")), "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1), "@p", CInt(Val(If(IdPersona, 0)))})
        Dim donde = " WHERE a.codigo_banco = @b AND a.cuenta_banco = @c AND a.fecha_documento >= @d AND a.fecha_documento < @h AND (@p = 0 OR a.idpersona = @p)" & Datos.Filtro(Filtro)
        Const Sg As String = "CASE WHEN a.flag_notacredito = 'S' THEN -1 ELSE 1 END * "
        Dim pagos As New Text.StringBuilder, cols As New Text.StringBuilder, i = 0
        For Each r As DataRow In Datos.Tabla("SELECT DISTINCT m.codigo_forma_pagoventa FROM movimiento_caja_venta m JOIN cabecera_documento a ON a.idtransaccion = m.idtransaccion" &
                                             donde & " ORDER BY m.codigo_forma_pagoventa", par.ToArray()).Rows
            Dim cod = CStr(r(0)).Trim()
            If Not Text.RegularExpressions.Regex.IsMatch(cod, "^\w+$") Then Continue For
            i += 1 : par.AddRange({"@f" & i, cod})
            pagos.AppendFormat(", SUM(CASE WHEN codigo_forma_pagoventa = @f{0} AND COALESCE(codigo_moneda, '01') <> '02' THEN importe_total ELSE 0 END) AS ""{1}_S"", " &
                               "SUM(CASE WHEN codigo_forma_pagoventa = @f{0} AND codigo_moneda = '02' THEN importe_me ELSE 0 END) AS ""{1}_D""", i, cod)
            cols.AppendFormat(", {0}COALESCE(g.""{1}_S"", 0) AS ""{1}_S"", {0}COALESCE(g.""{1}_D"", 0) AS ""{1}_D""", Sg, cod)
        Next
        Return Datos.Booleano(Datos.Tabla("SELECT a.codigo_movimiento_caja, a.documento AS ""Documento"", a.fecha_documento AS ""Fecha"", COALESCE(a.nombre, p.persona) AS ""Auxiliar"", " &
            "mo.abreviado AS ""Mon."", e.estado AS ""Estado"", v.persona AS ""Vendedor"", CAST(a.fecha_creacion AS time(0)) AS ""Hora"", a.usuario_creacion AS ""Creado por"", " &
            "a.motivo_anulacion AS ""Motivo Anulacion"", " & Sg & "a.importe_total AS ""Total"", " & Sg & "COALESCE(l.cantidad, 0) AS ""Cant."", " & Sg & "a.importe_afecto AS ""Afecto"", " &
            Sg & "a.importe_inafecto AS ""Inafecto"", " & Sg & "a.importe_impuesto AS ""Impuesto"", a.tipo_cambio AS ""T.C."", " &
            "CASE WHEN a.flag_docmanual = 'S' THEN 'N' ELSE 'S' END AS ""Ticket"", a.flag_venta_personal AS ""Vta.Per."", " & Sg & "a.importe_acuenta AS ""ACuenta"", " &
            "g.codigo_gift, CASE WHEN a.importe_acuenta > 0 AND a.importe_acuenta < a.importe_total THEN 'S' ELSE 'N' END AS flag_adelanto, a.idpersona AS codigo_auxiliar" & cols.ToString() &
            " FROM cabecera_documento a LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN moneda mo ON mo.codigo_moneda = a.codigo_moneda " &
            "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado LEFT JOIN (SELECT codigo_vendedor, vendedor AS persona FROM vendedor) v ON v.codigo_vendedor = a.idvendedor " &
            "LEFT JOIN (SELECT idtransaccion, SUM(cantidad) AS cantidad FROM detalle_documento GROUP BY idtransaccion) l ON l.idtransaccion = a.idtransaccion " &
            "LEFT JOIN (SELECT idtransaccion, MAX(gift_card) AS codigo_gift" & pagos.ToString() & " FROM movimiento_caja_venta GROUP BY idtransaccion) g ON g.idtransaccion = a.idtransaccion" &
            donde & " ORDER BY a.fecha_documento, a.codigo_movimiento_caja", par.ToArray()), "Ticket", "Vta.Per.")
    End Function

    ''' <summary>A line's quantity, returned (negative) on a credit note, whose amounts are stored negative.</summary>
    Private Const Signado As String = "l.cantidad * CASE WHEN c.flag_notacredito = 'S' THEN -1 ELSE 1 END"

    ''' <summary>Lines sold of the brand (0: all) between the dates and hours ("HH:mm").</summary>
    Public Shared Function ProductosVendidosDetallado(ByVal Codigo_Marca As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal HoraIni As Object, ByVal HoraFin As Object) As DataTable
        Return Datos.Tabla(Vendidos(Codigo_Marca, HoraIni, HoraFin, "c.documento, c.fecha_documento, CAST(c.fecha_creacion AS time(0)) AS fecha_hora_creacion, l.codigo_producto, p.producto, " &
                           Signado & " AS cantidad, l.precio_unitario, l.precio_unitario_real AS pre_publico, l.porcentaje_descuento, l.glosa_descuento, l.importe_total, " & Clases & ", " & StockFecha, "") &
                           " ORDER BY c.fecha_documento",
                           Horas(Codigo_Marca, Desde, Hasta, HoraIni, HoraFin))
    End Function

    ''' <summary>Products sold of the brand (0: all) between the dates and hours, summed per product.</summary>
    Public Shared Function ProductosVendidosResumen(ByVal Codigo_Marca As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal HoraIni As Object, ByVal HoraFin As Object) As DataTable
        Return Datos.Tabla(Vendidos(Codigo_Marca, HoraIni, HoraFin, "l.codigo_producto, p.producto, SUM(" & Signado & ") AS cantidad, SUM(l.importe_total) AS importe_total, " &
                           "MAX(l.precio_unitario_real) AS pre_publico, CASE WHEN SUM(" & Signado & " * l.precio_unitario_real) = 0 THEN 0 ELSE " &
                           "100 - 100 * SUM(l.importe_total) / SUM(" & Signado & " * l.precio_unitario_real) END AS porcentaje_descuento_general, SUM(l.importe_total) AS importe_total_general, " &
                           Clases & ", " & StockFecha, " GROUP BY l.codigo_producto, p.producto, p.categoria, p.linea, p.marca, p.temporada, c.idsucursal, s.sucursal") & " ORDER BY p.producto", Horas(Codigo_Marca, Desde, Hasta, HoraIni, HoraFin))
    End Function

    ''' <summary>Each line sold by the salesperson (0: all) between the dates, under the names of the Ventas por Vendedor pivot: the seller
    ''' (dni, vendedor), the document, customer and product, and the seller's tickets (trx), ticket average (tprom) and units a ticket (uticket).</summary>
    Public Shared Function VentasVendedor(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdVendedor As Object) As DataTable
        Return Datos.Tabla("SELECT vd.documento_identidad AS dni, COALESCE(vd.vendedor, 'SIN ASESOR') AS vendedor, CAST(c.fecha_documento AS date) AS fecha_documento, " &
            "l.cantidad, l.importe_total AS imp, d.documento AS tipo_documento, c.documento, COALESCE(pe.persona, c.nombre) AS cliente, f.categoria, h.linea, l.codigo_producto, " &
            "COALESCE(p.producto, l.producto) AS producto, p.codigo_unimed, g.marca AS ""Marcasucursal"", s.sucursal, t.trx, t.total / NULLIF(t.trx, 0) AS tprom, " &
            "t.unidades / NULLIF(t.trx, 0) AS uticket, 0 AS ""Potenciales"", 0 AS ""Visitantes"" FROM detalle_documento l INNER JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion " &
            "LEFT JOIN vendedor vd ON vd.codigo_vendedor = c.idvendedor LEFT JOIN documento d ON d.codigo_documento = c.codigo_documento LEFT JOIN persona pe ON pe.idpersona = c.idpersona " &
            "LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto LEFT JOIN familia_categoria f ON f.idcategoria = p.codigo_categoria " &
            "LEFT JOIN familia_linea h ON h.idcategoria = p.codigo_categoria AND h.idlinea = p.codigo_linea LEFT JOIN marca g ON g.codigo_marca = p.codigo_marca " &
            "LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal LEFT JOIN (SELECT c.idvendedor, COUNT(*) AS trx, SUM(c.importe_total) AS total, " &
            "SUM((SELECT SUM(x.cantidad) FROM detalle_documento x WHERE x.idtransaccion = c.idtransaccion)) AS unidades FROM cabecera_documento c WHERE" & Valido &
            " GROUP BY c.idvendedor) t ON t.idvendedor = c.idvendedor WHERE" & Valido & " AND (@v = 0 OR c.idvendedor = @v) ORDER BY c.fecha_documento, c.idtransaccion, l.secuencia",
            "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1), "@v", CInt(Val(If(IdVendedor, 0))))
    End Function

    ''' <summary>The same figures for every branch (the head office's view).</summary>
    Public Shared Function VentasVendedorCentral(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdVendedor As Object) As DataTable
        Return VentasVendedor(Desde, Hasta, IdVendedor)
    End Function

    ''' <summary>Each salesperson's sales of the branch (0: all) between the dates.</summary>
    Public Shared Function VentasVendedorDetalle(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdSucursal As Object) As DataTable
        Return PorVendedor(Desde, Hasta, " AND (@s = 0 OR c.idsucursal = @s)", "@s", CInt(Val(If(IdSucursal, 0))))
    End Function

    ''' <summary>The same figures accumulated from the first day of the month of Hasta.</summary>
    Public Shared Function VentasVendedorDetalleAcumulado(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdSucursal As Object) As DataTable
        Dim h = Dia(Hasta)
        Return VentasVendedorDetalle(New Date(h.Year, h.Month, 1), h, IdSucursal)
    End Function

    ''' <summary>The same figures between the hours given ("HH:mm") of each day.</summary>
    Public Shared Function VentasVendedorDetalleXhora(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdSucursal As Object, ByVal HoraIni As Object, ByVal HoraFin As Object) As DataTable
        Return PorVendedor(Desde, Hasta, " AND (@s = 0 OR c.idsucursal = @s) AND CAST(c.fecha_creacion AS time) BETWEEN CAST(@hi AS time) AND CAST(@hf AS time)",
                           "@s", CInt(Val(If(IdSucursal, 0))), "@hi", Hora(HoraIni, "00:00"), "@hf", Hora(HoraFin, "23:59"))
    End Function

    ''' <summary>Sales per branch between the dates.</summary>
    Public Shared Function VentasVendedorSucursal(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdSucursal As Object) As DataTable
        Return Datos.Tabla("SELECT c.idsucursal, s.sucursal AS ""Sucursal"", COUNT(DISTINCT c.idtransaccion) AS ""Tickets"", SUM(c.importe_subtotal) AS ""ImporteSubtotal"", " &
            "SUM(c.importe_total) AS ""ImporteTotal"", SUM(c.importe_total) / NULLIF(COUNT(DISTINCT c.idtransaccion), 0) AS ""TicketPromedio"" FROM cabecera_documento c " &
            "LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal WHERE" & Valido & " AND (@s = 0 OR c.idsucursal = @s) GROUP BY c.idsucursal, s.sucursal ORDER BY s.sucursal",
            "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1), "@s", CInt(Val(If(IdSucursal, 0))))
    End Function

    Private Const Lineas As String = "SELECT c.documento, c.fecha_documento, c.usuario_creacion, mo.abreviado AS mon, l.codigo_producto, COALESCE(p.producto, l.producto) AS producto, " &
        "l.cantidad, l.precio_unitario_real, l.precio_unitario, l.porc_descuento_real, l.porcentaje_descuento, l.glosa_descuento, l.importe_total FROM detalle_documento l " &
        "INNER JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto " &
        "LEFT JOIN moneda mo ON mo.codigo_moneda = c.codigo_moneda WHERE COALESCE(c.flag_notacredito, 'N') <> 'S' AND" & Valido & DeCaja

    Private Shared Function PorVendedor(Desde As Object, Hasta As Object, Donde As String, ParamArray p() As Object) As DataTable
        Dim par As New List(Of Object)({"@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1)})
        par.AddRange(p)
        Return Datos.Tabla("SELECT c.idvendedor AS ""CodigoAsesor"", COALESCE(v.persona, 'SIN ASESOR') AS ""Asesor"", s.sucursal AS ""Sucursal"", COUNT(DISTINCT c.idtransaccion) AS ""Tickets"", " &
            "COALESCE(SUM(u.unidades), 0) AS ""UnidadesVendidas"", SUM(c.importe_subtotal) AS ""ImporteSubtotal"", SUM(c.importe_total) AS ""ImporteTotal"", " &
            "SUM(c.importe_total) / NULLIF(COUNT(DISTINCT c.idtransaccion), 0) AS ""TicketPromedio"", COALESCE(SUM(u.unidades), 0) / NULLIF(COUNT(DISTINCT c.idtransaccion), 0) AS ""Und/Ticket"" " &
            "FROM cabecera_documento c LEFT JOIN (SELECT codigo_vendedor, vendedor AS persona FROM vendedor) v ON v.codigo_vendedor = c.idvendedor LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal " &
            "LEFT JOIN (SELECT idtransaccion, SUM(cantidad) AS unidades FROM detalle_documento GROUP BY idtransaccion) u ON u.idtransaccion = c.idtransaccion " &
            "WHERE" & Valido & Donde & " GROUP BY c.idvendedor, v.persona, s.sucursal ORDER BY SUM(c.importe_total) DESC", par.ToArray())
    End Function

    Private Shared Function Vendidos(Codigo_Marca As Object, HoraIni As Object, HoraFin As Object, Columnas As String, Agrupar As String) As String
        Return "SELECT " & Columnas & " FROM detalle_documento l INNER JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion " &
            "LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal WHERE" & Valido & " AND l.codigo_producto <> '' AND (@m = 0 OR p.codigo_marca = @m) " &
            "AND CAST(c.fecha_creacion AS time) BETWEEN CAST(@hi AS time) AND CAST(@hf AS time)" & Agrupar
    End Function

    Private Shared Function Horas(Codigo_Marca As Object, Desde As Object, Hasta As Object, HoraIni As Object, HoraFin As Object) As Object()
        Return {"@m", CInt(Val(If(Codigo_Marca, 0))), "@d", Dia(Desde), "@h", Dia(Hasta).AddDays(1), "@hi", Hora(HoraIni, "00:00"), "@hf", Hora(HoraFin, "23:59:59", ":59:59")}
    End Function

    ''' <summary>The product's classes and the sale's branch (alias s) that the screens show beside each product.</summary>
    Private Const Clases As String = "p.categoria, p.linea, p.marca, p.temporada, s.sucursal AS ""SUCURSAL"""

    ''' <summary>The product's stock now in the warehouses of the sale's branch.</summary>
    Private Const StockFecha As String = "COALESCE((SELECT SUM(x.saldo) FROM almacen_saldo x JOIN almacen w ON w.idalmacen = x.idalmacen " &
        "WHERE x.codigo_producto = l.codigo_producto AND w.idsucursal = c.idsucursal), 0) AS stock_fecha"

    ''' <summary>An hour as "HH:mm", or a bare hour ("13"), which starts that hour or, with Hasta (":59:59"), runs to its end.</summary>
    Private Shared Function Hora(v As Object, Defecto As String, Optional Hasta As String = ":00") As String
        If v Is Nothing OrElse IsDBNull(v) OrElse CStr(v).Trim() = "" Then Return Defecto
        If TypeOf v Is Date Then Return CDate(v).ToString("HH:mm")
        Return CStr(v).Trim() & If(CStr(v).Contains(":"), "", Hasta)
    End Function

    Friend Shared Function Dia(v As Object) As Date
        Return If(DocumentoVenta_BL.Fecha(v), Today).Date
    End Function

    ''' <summary>The POS document codes (ticket and pre-printed) of each kind of the closing; the tickets are those the POS issues: with
    ''' electronic invoicing on (IsFacElectronica "1") the doc_comprobante_ codes, as FacturaBoleta gives 067/068, else the doc_ticket_ ones.</summary>
    Private Shared Function Documentos(Tipo As String) As String()
        Dim ticket = If(ConfigurationManager.AppSettings("IsFacElectronica") = "1", "doc_comprobante_", "doc_ticket_")
        Select Case Tipo
            Case "001" : Return {ConfigurationManager.AppSettings(ticket & "factura"), "001"}
            Case "002" : Return {ConfigurationManager.AppSettings(ticket & "boleta"), "002"}
            Case Else : Return {ConfigurationManager.AppSettings(ticket & "notacredito"), "003"}
        End Select
    End Function

    ''' <summary>The payments (movimiento_caja_venta) of the customer's sale document (its codigo_movimiento_caja).</summary>
    Public Shared Function movimientosCliente(ByVal IdCliente As Object, ByVal Codigo_Movimiento_Caja As Object) As DataTable
        Return Datos.Tabla("SELECT m.secuencia_movimiento, m.fecha, f.forma_pagoventa, m.codigo_moneda, m.tipo_cambio, m.importe_total, m.codigo_ap, m.nc_documento, " &
            "a.documento, a.nombre FROM movimiento_caja_venta m JOIN cabecera_documento a ON a.idtransaccion = m.idtransaccion " &
            "LEFT JOIN forma_pago_venta f ON f.codigo_forma_pagoventa = m.codigo_forma_pagoventa WHERE a.codigo_movimiento_caja = @c AND (@p = 0 OR a.idpersona = @p) " &
            "ORDER BY m.fecha, m.secuencia_movimiento", "@c", CInt(Val(If(Codigo_Movimiento_Caja, 0))), "@p", CInt(Val(If(IdCliente, 0))))
    End Function

End Class
