''' <summary>Liquidations of consigned goods (liquidacion_consignacion): a period of a consignee's sales of the company's
''' goods (liquidacion_consignacion_detalle) to be invoiced at the agreed share (porc_acuerdo).</summary>
Public Class Liquidaciones_BL

    Public Function traerTodos(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        Return Datos.Tabla("SELECT a.idliquidacion, a.numero, a.descripcion, a.abreviado, a.fecha_inicio, a.fecha_fin, a.idpersona, p.persona, a.codigo_estado, e.estado, a.idauditoria " &
            "FROM liquidacion_consignacion a LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1" &
            Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_inicio") & " ORDER BY a.idliquidacion DESC", "@ini", FechaIni, "@fin", FechaFin)
    End Function

    ''' <summary>The liquidation period with that id (LiquidacionesEdit); an empty entity when there is none.</summary>
    Public Function traerPorId(ByVal IdLiquidacion As Object) As Liquidaciones_BE
        ' A null id becomes 0 through Val and finds no row. Only these columns are loaded, so
        ' numero, idpersona and porc_acuerdo stay at their defaults in the returned entity.
        Return If(Datos.Obtener(Of Liquidaciones_BE)("SELECT idliquidacion, descripcion, abreviado, fecha_inicio, fecha_fin, codigo_estado, idauditoria FROM liquidacion_consignacion " &
                  "WHERE idliquidacion = @id", "@id", CInt(Val(If(IdLiquidacion, 0)))), New Liquidaciones_BE)
    End Function

    ''' <summary>The clearance prices in force today at the branch (the quick sale's TBLiquidaciones): the products of each period not annulled
    ''' (liquidacion_producto) at their price or discount, with the period's abbreviation for the line's gloss.</summary>
    Public Function traerProductosVigentes(ByVal IdSucursal As Object) As DataTable
        ' Both ends of the period are cut to their day and BETWEEN includes them, so a period
        ' whose fecha_fin is today at any hour still applies. A product listed in two overlapping
        ' periods at the branch comes back twice.
        Return Datos.Tabla("SELECT p.codigo_producto, p.idsucursal, p.precio, p.porc_descuento, a.abreviado, a.idliquidacion FROM liquidacion_producto p " &
            "JOIN liquidacion_consignacion a ON a.idliquidacion = p.idliquidacion WHERE p.idsucursal = @s AND a.codigo_estado <> '05' " &
            "AND @dia BETWEEN CAST(a.fecha_inicio AS date) AND CAST(a.fecha_fin AS date)", "@s", CInt(Val(If(IdSucursal, 0))), "@dia", Date.Today)
    End Function

    ''' <summary>Inserts the period (numbered after the company's last one); returns its id.</summary>
    Public Function nuevo(ByVal BE As Liquidaciones_BE) As Integer
        ' The audit entry is created first so that the insert can store its id through
        ' @idauditoria.
        BE.idauditoria = Datos.Auditar(0, "CREACION")
        ' The number is the company's highest plus one, worked out inside the insert: with 41 as
        ' the last it gets 42, and the company's first gets 1 through COALESCE. A new period is
        ' always active (01).
        BE.idliquidacion = Datos.Insertar("INSERT INTO liquidacion_consignacion (numero, descripcion, abreviado, fecha_inicio, fecha_fin, idempresa, codigo_estado, idauditoria) " &
            "VALUES ((SELECT COALESCE(MAX(numero), 0) + 1 FROM liquidacion_consignacion WHERE idempresa = @e), @descripcion, @abreviado, @fecha_inicio, @fecha_fin, @e, '01', @idauditoria)",
            Datos.DeBE(BE, "@e", Datos.IdEmpresa()))
        Return BE.idliquidacion
    End Function

    ''' <summary>Updates a period not yet invoiced.</summary>
    Public Function actualizar(ByVal BE As Liquidaciones_BE) As Boolean
        Using l As New Datos.Lote()
            BE.idauditoria = l.Auditar(BE.idauditoria, "MODIFICACION")
            ' The flag_facturado = 'N' condition makes an invoiced period match no row, so the
            ' method returns False before Confirmar. The number, consignee and share are never
            ' changed here.
            If l.Ejecutar("UPDATE liquidacion_consignacion SET descripcion = @descripcion, abreviado = @abreviado, fecha_inicio = @fecha_inicio, fecha_fin = @fecha_fin, " &
                          "idauditoria = @idauditoria WHERE idliquidacion = @idliquidacion AND flag_facturado = 'N'", Datos.DeBE(BE)) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>The company's liquidations of the period, of a consignee (0: all), with their totals.</summary>
    Public Function listarLiquidaciones(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal IdEmpresa As Object, ByVal IdPersona As Object) As DataTable
        ' Sale prices include 18% tax. For sales of 1180 at a 50% share, TOTAL_LIQUI is 590,
        ' SUB_TOTAL_LIQUI is 590 / 1.18 = 500, and IGV_LIQUI is 90. A liquidation with no lines
        ' gets null totals from the LEFT JOIN. A consignee of 0 lists all of them.
        Return Datos.Tabla("SELECT a.idliquidacion AS ""IDLIQUIDACION"", 'LIQ-' || CAST(a.numero AS varchar(10)) AS ""DOCUMENTO"", a.fecha_inicio AS ""FECHA"", a.fecha_inicio AS ""FECHAINICIO"", " &
            "a.fecha_fin AS ""FECHAFIN"", p.persona AS ""PERSONA"", a.codigo_estado AS ""CODIGO_ESTADO"", e.estado AS ""ESTADO"", a.porc_acuerdo AS ""%_ACUERDO"", " &
            "ROUND(t.venta * a.porc_acuerdo / 100 / 1.18, 2) AS ""SUB_TOTAL_LIQUI"", ROUND(t.venta * a.porc_acuerdo / 100 - t.venta * a.porc_acuerdo / 100 / 1.18, 2) AS ""IGV_LIQUI"", " &
            "ROUND(t.venta * a.porc_acuerdo / 100, 2) AS ""TOTAL_LIQUI"", a.idauditoria FROM liquidacion_consignacion a LEFT JOIN persona p ON p.idpersona = a.idpersona " &
            "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado LEFT JOIN (SELECT idliquidacion, SUM(valor_venta) AS venta FROM liquidacion_consignacion_detalle GROUP BY idliquidacion) t " &
            "ON t.idliquidacion = a.idliquidacion WHERE a.idempresa = @e AND (@p = 0 OR a.idpersona = @p)" & Pedidos_BL.Periodo(FechaIni, FechaFin, "a.fecha_inicio") &
            " ORDER BY a.fecha_inicio DESC", "@e", CInt(Val(If(IdEmpresa, 0))), "@p", CInt(Val(If(IdPersona, 0))), "@ini", FechaIni, "@fin", FechaFin)
    End Function

    Public Function listarLiquidacionesDetalles(ByVal IdLiquidacion As Object) As DataTable
        ' PVP adds the discount back to the net sale. Credit note lines are negative, so they
        ' subtract from the totals. In each line, IGV_LIQUI is the rounded total minus the rounded
        ' subtotal, so the three columns add up exactly: 118 at 40% gives 47.20 = 40.00 + 7.20.
        ' Lines come in the secuencia order set when the liquidation was created.
        Return Datos.Tabla("SELECT d.fecha AS ""FECHA"", d.sucursal AS ""SUCURSAL"", d.codigo_producto AS ""CODIGO_PRODUCTO"", COALESCE(pr.producto, d.descripcion) AS ""PRODUCTO"", " &
            "d.cantidad AS ""CANTIDAD"", d.valor_venta + d.dscto_total AS ""PVP"", d.dscto_total AS ""DESCUENTO"", ROUND(d.valor_venta / 1.18, 2) AS ""SUB_TOTAL"", " &
            "d.valor_venta - ROUND(d.valor_venta / 1.18, 2) AS ""IGV"", d.valor_venta AS ""IMPORTE_TOTAL"", a.porc_acuerdo AS ""%_ACUERDO"", CAST(d.tipodoc AS varchar(5)) AS ""TIPO"", " &
            "d.ticket AS ""DOCUMENTO"", ROUND(d.valor_venta * a.porc_acuerdo / 100 / 1.18, 2) AS ""SUB_TOTAL_LIQUI"", " &
            "ROUND(d.valor_venta * a.porc_acuerdo / 100, 2) - ROUND(d.valor_venta * a.porc_acuerdo / 100 / 1.18, 2) AS ""IGV_LIQUI"", ROUND(d.valor_venta * a.porc_acuerdo / 100, 2) AS ""TOTAL_LIQUI"" " &
            "FROM liquidacion_consignacion_detalle d JOIN liquidacion_consignacion a ON a.idliquidacion = d.idliquidacion LEFT JOIN producto pr ON pr.codigo_producto = d.codigo_producto " &
            "WHERE d.idliquidacion = @id ORDER BY d.secuencia", "@id", CInt(Val(If(IdLiquidacion, 0))))
    End Function

    ''' <summary>A new liquidation of the consignee for the period at the agreed share: its lines are the sales of the period (not annulled)
    ''' made from the consignee's warehouses (configuracion_consignacion), a credit note's lines subtracting. Returns its id.</summary>
    Public Function nuevo(ByVal IdPersona As Object, ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal PorcAcuerdo As Object, ByVal Descripcion As Object) As Integer
        Using l As New Datos.Lote()
            ' The next number is read inside the batch, from the same per-company maximum that the
            ' other nuevo uses.
            Dim numero = CInt(l.Escalar("SELECT COALESCE(MAX(numero), 0) + 1 FROM liquidacion_consignacion WHERE idempresa = @e", "@e", Datos.IdEmpresa()))
            ' Both dates are cut to their day, and a share that is missing or not numeric becomes
            ' 0.
            Dim id = l.Insertar("INSERT INTO liquidacion_consignacion (numero, descripcion, idempresa, idpersona, fecha_inicio, fecha_fin, porc_acuerdo, idauditoria) " &
                "VALUES (@n, @d, @e, @p, @fi, @ff, @porc, @aud)", "@n", numero, "@d", CStr(If(Descripcion, "")), "@e", Datos.IdEmpresa(), "@p", CInt(Val(If(IdPersona, 0))),
                "@fi", CDate(FechaIni).Date, "@ff", CDate(FechaFin).Date, "@porc", CDec(Val(If(PorcAcuerdo, 0))), "@aud", l.Auditar(0, "CREACION"))
            ' Copies each sale line of the period from the consignee's active warehouses, skipping
            ' annulled documents. ROW_NUMBER numbers the lines by date, then transaction, then
            ' item. For credit notes, -ABS makes quantity, amount and discount negative whatever
            ' sign they were stored with. ticket is series-number, and sucursal holds the branch
            ' id as text. A period with no sales still gets its header.
            l.Ejecutar("INSERT INTO liquidacion_consignacion_detalle (idliquidacion, secuencia, fecha, idsucursal, codigo_producto, descripcion, cantidad, valor_venta, " &
                "dscto_total, ticket, sucursal) SELECT @id, ROW_NUMBER() OVER (ORDER BY c.fecha_documento, d.idtransaccion, d.secuencia), c.fecha_documento, c.idsucursal, " &
                "d.codigo_producto, d.producto, CASE WHEN c.flag_notacredito = 'S' THEN -ABS(d.cantidad) ELSE d.cantidad END, CASE WHEN c.flag_notacredito = 'S' THEN -ABS(d.importe_total) ELSE d.importe_total END, " &
                "CASE WHEN c.flag_notacredito = 'S' THEN -ABS(d.importe_descuento) ELSE d.importe_descuento END, CAST(c.numero_serie AS varchar(10)) || '-' || CAST(c.numero_documento AS varchar(20)), " &
                "CAST(c.idsucursal AS varchar(10)) FROM detalle_documento d JOIN cabecera_documento c ON c.idtransaccion = d.idtransaccion " &
                "WHERE c.idalmacen IN (SELECT idalmacen FROM configuracion_consignacion WHERE idpersona = @p AND codigo_estado = '01') AND c.codigo_estado <> '05' " &
                "AND CAST(c.fecha_documento AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date)",
                "@id", id, "@p", CInt(Val(If(IdPersona, 0))), "@fi", CDate(FechaIni).Date, "@ff", CDate(FechaFin).Date)
            l.Confirmar()
            Return id
        End Using
    End Function

    ''' <summary>Annuls a liquidation not yet invoiced.</summary>
    Public Function anula(ByVal IdLiquidacion As Object, Optional ByVal IdAuditoria As Object = Nothing) As Boolean
        Dim id = CInt(Val(If(IdLiquidacion, 0)))
        ' When no audit id is given, the liquidation's own one is read so that the annulment is
        ' added to its trail.
        If IdAuditoria Is Nothing OrElse IsDBNull(IdAuditoria) Then IdAuditoria = Datos.Escalar("SELECT idauditoria FROM liquidacion_consignacion WHERE idliquidacion = @id", "@id", id)
        Dim aud = Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULACION")
        ' Liquidations already invoiced match no row, so they stay unchanged and the method
        ' returns False.
        Return Datos.Ejecutar("UPDATE liquidacion_consignacion SET codigo_estado = '05', idauditoria = @aud WHERE idliquidacion = @id AND flag_facturado = 'N'", "@aud", aud, "@id", id) > 0
    End Function

    Public Function eliminar(ByVal IdLiquidacion As Object) As Boolean
        Using l As New Datos.Lote()
            Dim id = CInt(Val(If(IdLiquidacion, 0)))
            ' The EXISTS condition deletes the lines only while the header is not invoiced. This
            ' deletes the lines before the header, and an invoiced liquidation keeps both.
            l.Ejecutar("DELETE FROM liquidacion_consignacion_detalle WHERE idliquidacion = @id AND EXISTS (SELECT 1 FROM liquidacion_consignacion a WHERE a.idliquidacion = @id AND a.flag_facturado = 'N')", "@id", id)
            Dim n = l.Ejecutar("DELETE FROM liquidacion_consignacion WHERE idliquidacion = @id AND flag_facturado = 'N'", "@id", id)
            l.Confirmar()
            ' True only when the header itself was deleted.
            Return n > 0
        End Using
    End Function

End Class
