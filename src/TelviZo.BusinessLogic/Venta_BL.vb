''' <summary>Sales rankings and analyses, the manual-discount authorisations of the register and the lookup of an online sale.</summary>
Public Class Venta_BL

    ''' <summary>The authoriser with that key (NOMBRES), ready to be stamped with the sale (IDTRANSACCION, IDVENDEDOR, IDMOTOR, DESCRIPCION, COMENTARIO).</summary>
    Public Shared Function AnalizadorHD(ByVal Clave As Integer) As DataTable
        Return Datos.Tabla("SELECT idautorizador AS IDAUTORIZADOR, nombre AS NOMBRES, porc_descuento_maximo AS PORC_DESCUENTO_MAXIMO, 0 AS IDTRANSACCION, 0 AS IDVENDEDOR, 0 AS IDMOTOR, " &
                           "CAST('' AS varchar(250)) AS DESCRIPCION, CAST('' AS varchar(500)) AS COMENTARIO FROM autorizador_descuento WHERE clave = @c AND codigo_estado = '01'", "@c", Clave)
    End Function

    ''' <summary>Stores the authorisations of the sale (rows of AnalizadorHD stamped with IDTRANSACCION).</summary>
    Public Shared Sub Grabar_Autorizacion_Descuento_Manual(ByVal Tabla As DataTable)
        Using l As New Datos.Lote()
            For Each r As DataRow In Tabla.Rows
                l.Ejecutar("INSERT INTO autorizacion_descuento_manual (idtransaccion, idautorizador, idvendedor, idmotor, descripcion, comentario, usuario) VALUES (@t, @a, @v, @m, @d, @c, @u)",
                           "@t", Valor(r, "IDTRANSACCION"), "@a", Valor(r, "IDAUTORIZADOR"), "@v", Valor(r, "IDVENDEDOR"), "@m", Valor(r, "IDMOTOR"),
                           "@d", Valor(r, "DESCRIPCION"), "@c", Valor(r, "COMENTARIO"), "@u", Datos.Usuario())
            Next
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>The sale of the customer's DNI with that series and number (blank parts match any), with its lines.</summary>
    Public Shared Function BuscarVentaOnline(ByVal Dni As String, ByVal Serie As String, ByVal Numero As String) As DataTable
        Return Datos.Tabla("SELECT c.idtransaccion, c.codigo_movimiento_caja, c.codigo_documento, c.documento, c.fecha_documento, c.idpersona, c.nombre, c.identidad, c.importe_total, " &
                           "l.secuencia, l.codigo_producto, COALESCE(p.producto, l.producto) AS producto, l.cantidad, l.precio_unitario, l.importe_total AS importe_linea " &
                           "FROM cabecera_documento c INNER JOIN detalle_documento l ON l.idtransaccion = c.idtransaccion LEFT JOIN producto p ON p.codigo_producto = l.codigo_producto " &
                           "WHERE c.codigo_estado <> '05' AND (@dni = '' OR c.identidad = @dni) AND (@s = 0 OR c.numero_serie = @s) AND (@n = 0 OR c.numero_documento = @n) " &
                           "ORDER BY c.idtransaccion DESC, l.secuencia", "@dni", If(Dni, "").Trim(), "@s", CInt(Val(Serie)), "@n", CInt(Val(Numero)))
    End Function

    ''' <summary>The lines sold between the dates (where: given SQL over j, the branch) for the distribution analysis.</summary>
    Public Shared Function AnalisisDistribucion(ByVal Desde As Object, ByVal Hasta As Object, ByVal Filtro As Object) As DataTable
        Return VentasBI_BL.Ventas(Desde, Hasta, Filtro, 0, Nothing)
    End Function

    ''' <summary>The customer's lines (0: all) between the dates; Filtro is given SQL over the lines.</summary>
    Public Shared Function Listar_Analisis_Ventas(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdPersona As Integer, ByVal Filtro As Object) As DataTable
        Return VentasBI_BL.Ventas(Desde, Hasta, Filtro, IdPersona, Nothing)
    End Function

    ''' <summary>Customers ranked by what they bought between the dates in the branch (0: all).</summary>
    Public Shared Function Listar_Ranking_Clientes(ByVal Desde As Object, ByVal Hasta As Object, ByVal IdSucursal As Object) As DataTable
        Return Datos.Tabla("SELECT c.idpersona, p.persona, p.numero_identidad, p.direccion, p.telefono, p.movil, p.email1, p.cumpleanio, COUNT(*) AS tickets, SUM(c.importe_total) AS importe_total, " &
                           "SUM(c.importe_total) / COUNT(*) AS ticket_promedio, COALESCE(SUM(u.unidades), 0) AS unidades FROM cabecera_documento c INNER JOIN persona p ON p.idpersona = c.idpersona " &
                           "LEFT JOIN (SELECT idtransaccion, SUM(cantidad) AS unidades FROM detalle_documento GROUP BY idtransaccion) u ON u.idtransaccion = c.idtransaccion " &
                           "WHERE c.codigo_estado <> '05' AND c.flag_notacredito <> 'S' AND c.fecha_documento >= @d AND c.fecha_documento < @h AND (@s = 0 OR c.idsucursal = @s) " &
                           "GROUP BY c.idpersona, p.persona, p.numero_identidad, p.direccion, p.telefono, p.movil, p.email1, p.cumpleanio ORDER BY SUM(c.importe_total) DESC",
                           "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1), "@s", CInt(Val(If(IdSucursal, 0))))
    End Function

    ''' <summary>The customer's documents between the dates in the branch (0: all).</summary>
    Public Shared Function Listar_Ranking_Clientes_Detallado(ByVal IdPersona As Object, ByVal Desde As Object, ByVal Hasta As Object, ByVal IdSucursal As Object) As DataTable
        Return Datos.Tabla("SELECT c.codigo_movimiento_caja, c.documento, c.fecha_documento, c.fecha_documento AS fecha, CAST(c.fecha_creacion AS time) AS hora, s.sucursal AS punto_emision, " &
                           "m.abreviado AS mon, c.importe_subtotal, c.importe_impuesto AS importe_igv, c.importe_inafecto, c.importe_total, c.codigo_estado, e.estado, c.usuario_creacion AS usuario, " &
                           "c.maquina_creacion AS maquina, c.idauditoria FROM cabecera_documento c LEFT JOIN m_sucursales s ON s.idsucursal = c.idsucursal LEFT JOIN moneda m ON m.codigo_moneda = c.codigo_moneda " &
                           "LEFT JOIN estado e ON e.codigo_estado = c.codigo_estado WHERE c.idpersona = @p AND c.fecha_documento >= @d AND c.fecha_documento < @h AND (@s = 0 OR c.idsucursal = @s) " &
                           "ORDER BY c.fecha_documento", "@p", CInt(Val(If(IdPersona, 0))), "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1),
                           "@s", CInt(Val(If(IdSucursal, 0))))
    End Function

    ''' <summary>The top Topx products between the dates by amount ("I") or quantity, ascending ("A") or descending; company, warehouse and branch
    ''' 0 mean all; Categorias is a list of category ids ("" all); PadreHijo "P" groups by parent product.</summary>
    Public Shared Function Listar_Ranking_Ventas(ByVal Desde As Object, ByVal Hasta As Object, ByVal Topx As Object, ByVal Importe_Cantidad As Object, ByVal Asc_Desc As Object,
                                                 ByVal IdEmpresa As Object, ByVal IdAlmacen As Object, ByVal IdSucursal As Object, ByVal Categorias As Object, ByVal PadreHijo As Object) As DataTable
        Dim producto = If(CStr(If(PadreHijo, "")) = "P", "COALESCE(NULLIF(v.codigo_padre, ''), v.codigo_producto)", "v.codigo_producto")
        Dim orden = If(CStr(If(Importe_Cantidad, "I")).StartsWith("C", StringComparison.OrdinalIgnoreCase), "SUM(v.cantidad)", "SUM(v.importe_total)") &
                    If(CStr(If(Asc_Desc, "D")).StartsWith("A", StringComparison.OrdinalIgnoreCase), " ASC", " DESC")
        Dim cats = String.Join(",", CStr(If(Categorias, "")).Split(","c).Select(Function(c) CInt(Val(c))).Where(Function(c) c > 0))
        Return Datos.Tabla("SELECT " & producto & " AS codigo_producto, MAX(v.producto) AS producto, MAX(v.codigo_barras) AS codigo_barras, MAX(v.marca) AS marca, MAX(v.categoria) AS categoria, " &
                           "MAX(v.linea) AS linea, MAX(v.temporada) AS temporada, MAX(v.coleccion) AS coleccion, MAX(v.origen) AS origen, SUM(v.cantidad) AS cantidad, " &
                           "SUM(v.importe_total) AS importe_total, SUM(v.importe_descuento) AS dscto FROM (" & VentasBI_BL.Lineas &
                           " AND (@e = 0 OR a.idempresa = @e) AND (@s = 0 OR a.idsucursal = @s) AND (@a = 0 OR j.idalmacen = @a)" & If(cats = "", "", " AND a.idcategoria IN (" & cats & ")") &
                           ") v GROUP BY " & producto & " ORDER BY " & orden & " LIMIT @top", "@d", ConsultasVentasCaja_BL.Dia(Desde), "@h", ConsultasVentasCaja_BL.Dia(Hasta).AddDays(1),
                           "@e", CInt(Val(If(IdEmpresa, 0))), "@s", CInt(Val(If(IdSucursal, 0))), "@a", CInt(Val(If(IdAlmacen, 0))), "@top", Math.Max(1, CInt(Val(If(Topx, 10)))))
    End Function

    ''' <summary>Each day of the month with sales or a target, per branch (0: all): its sales (Importe: sale documents, documento.flag_venta, so a letter
    ''' of exchange is left out; a credit note less; in soles, a dollar document at its rate) against its target (meta: the quotas of the branch's stores
    ''' by date, reposicion_local_cuota); dia is the day, dia_actual today, dia_texto the day as text; importe_X the day's sales of the products whose
    ''' brand or line is named X and meta_X the quotas of the stores of brand X (0: the line has no target), for Avance de Meta's dials.</summary>
    Public Shared Function avanceMes(ByVal Anio As Object, ByVal Mes As Object, ByVal IdEmpresa As Object, ByVal IdSucursal As Object) As DataTable
        Dim d As New Date(CInt(Val(Anio)), Math.Max(1, CInt(Val(Mes))), 1)
        Dim p As New List(Of Object) From {"@d", d, "@h", d.AddMonths(1), "@hoy", Date.Today, "@e", CInt(Val(If(IdEmpresa, 0))), "@s", CInt(Val(If(IdSucursal, 0)))}
        Dim lineas = ""
        For Each n In {"MCH", "FINA", "EXIT", "MILK", "BLUES", "KORDA"}
            lineas &= ", SUM(CASE WHEN @" & n & " IN (t.marca, t.linea) THEN t.importe_linea ELSE 0 END) AS importe_" & n & ", SUM(CASE WHEN t.marca_local = @" & n & " THEN t.meta ELSE 0 END) AS meta_" & n
            p.AddRange({"@" & n, n})
        Next
        Dim ventas = " JOIN documento dv ON dv.codigo_documento = c.codigo_documento AND dv.flag_venta = 'S' " &
                     "WHERE c.codigo_estado <> '05' AND c.fecha_documento >= @d AND c.fecha_documento < @h AND c.idempresa = @e AND (@s = 0 OR c.idsucursal = @s)"
        Dim soles = " * CASE WHEN c.codigo_moneda = '02' THEN c.tipo_cambio ELSE 1 END"
        Return Datos.Tabla("SELECT s.sucursal, t.fecha AS ""Fecha"", SUM(t.importe) AS ""Importe"", SUM(t.meta) AS meta, t.fecha AS dia, CAST(@hoy AS date) AS dia_actual, " &
                           "to_char(t.fecha, 'DD/MM/YYYY') AS dia_texto" & lineas & " FROM (SELECT c.idsucursal, CAST(c.fecha_documento AS date) AS fecha, " &
                           "CASE WHEN c.flag_notacredito = 'S' THEN -ABS(c.importe_total) ELSE c.importe_total END" & soles & " AS importe, 0 AS meta, NULL AS marca, NULL AS linea, " &
                           "0 AS importe_linea, NULL AS marca_local FROM cabecera_documento c" & ventas & " UNION ALL SELECT c.idsucursal, CAST(c.fecha_documento AS date), 0, 0, g.marca, h.linea, " &
                           "CASE WHEN c.flag_notacredito = 'S' THEN -ABS(l.importe_total) ELSE l.importe_total END" & soles & ", NULL FROM detalle_documento l " &
                           "JOIN cabecera_documento c ON c.idtransaccion = l.idtransaccion LEFT JOIN producto pr ON pr.codigo_producto = l.codigo_producto " &
                           "LEFT JOIN marca g ON g.codigo_marca = pr.codigo_marca LEFT JOIN familia_linea h ON h.idcategoria = pr.codigo_categoria AND h.idlinea = pr.codigo_linea" & ventas &
                           " UNION ALL SELECT r.idsucursal, CAST(q.fecha AS date), 0, q.importe, NULL, NULL, 0, m.marca FROM reposicion_local_cuota q JOIN reposicion_local r ON r.idlocal = q.idlocal " &
                           "LEFT JOIN marca m ON m.codigo_marca = r.codigo_marca WHERE q.fecha >= @d AND q.fecha < @h AND r.idempresa = @e AND (@s = 0 OR r.idsucursal = @s)) t " &
                           "LEFT JOIN m_sucursales s ON s.idsucursal = t.idsucursal GROUP BY s.sucursal, t.idsucursal, t.fecha ORDER BY 2", p.ToArray())
    End Function

    Private Shared Function Valor(r As DataRow, c As String) As Object
        If Not r.Table.Columns.Contains(c) OrElse r.IsNull(c) Then Return Nothing
        Return r(c)
    End Function


    ''' <summary>Annuls a sale (cabecera_documento, by idtransaccion) as Documento_Transaccion_BL does.</summary>
    Public Shared Function Anula(ByVal IdTransaccion As Object, ByVal IdAuditoria As Object) As Boolean
        Return Documento_Transaccion_BL.Anula(IdTransaccion, IdAuditoria)
    End Function

    ''' <summary>Deletes a sale that has no collections.</summary>
    Public Shared Function eliminar(ByVal IdTransaccion As Object) As Boolean
        Return Documento_Transaccion_BL.eliminar(IdTransaccion)
    End Function

End Class
