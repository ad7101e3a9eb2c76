''' <summary>Production orders (OT, orden_produccion) with the products they make (orden_produccion_detalle), the services
''' bought for them (orden_produccion_servicio, from purchase orders), the consumptions (kardex of group 2 with idot) and the
''' phases they go through (orden_produccion_fase, the history; the order keeps its current phase).</summary>
Public Class Produccion_BL

    ''' <summary>
    ''' Shared base of the order lists. It ends in the date-range WHERE, so callers append " AND
    ''' ..." and ORDER BY. The double-quoted aliases keep upper-case column names, which PostgreSQL
    ''' would otherwise fold to lower case. DIAS_FASE is whole days from the start of the current
    ''' phase to today: a phase started on the 3rd and seen on the 10th gives 7. auditor is an empty
    ''' placeholder column and codigo is the production code as text. The range compares date parts
    ''' only, so both end days are included whatever their time.
    ''' </summary>
    Private Const Lista As String = "SELECT o.idot, o.idot AS ""IDOT"", o.codigo_produccion AS ""CODIGO_PRODUCCION"", o.fecha_inicio AS ""FECHA_INICIO"", o.codigo_estado AS ""CODIGO_ESTADO"", " &
        "e.estado AS ""ESTADO"", f.fase AS ""FASE"", r.responsable AS ""RESPONSABLE"", o.usuario_creacion AS ""USUARIO_CREACION"", o.fecha_inicio_fase, " &
        "CAST(CURRENT_DATE - CAST(o.fecha_inicio_fase AS date) AS int) AS ""DIAS_FASE"", m.marca, p.persona AS taller, CAST(NULL AS varchar(150)) AS auditor, " &
        "CAST(o.codigo_produccion AS varchar(20)) AS codigo, o.idfase, o.idauditoria FROM orden_produccion o LEFT JOIN fase f ON f.idfase = o.idfase " &
        "LEFT JOIN fase_responsable r ON r.idresponsable = o.idresponsable LEFT JOIN marca m ON m.codigo_marca = o.codigo_marca LEFT JOIN persona p ON p.idpersona = o.idpersona " &
        "LEFT JOIN estado e ON e.codigo_estado = o.codigo_estado WHERE CAST(o.fecha_inicio AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date)"

    ''' <summary>Orders of the dates, one row each, with their current phase (their products: traerDetallePorID).</summary>
    Public Function traerTodos(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        ' State '05' (annulled) orders are left out; CDate throws when a date argument is Nothing
        ' or not a date.
        Return Datos.Tabla(Lista & " AND o.codigo_estado <> '05' ORDER BY o.idot DESC", "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
    End Function

    ''' <summary>The phases the orders of the dates went through (one row per change).</summary>
    Public Function traer_historial(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        ' The inner join with orden_produccion_fase drops orders that never changed phase. There
        ' is no state filter here, so the history of annulled orders is listed. Phase and
        ' responsible come from the history row, not from the order's current ones.
        Return Datos.Tabla("SELECT o.idot AS ""IDOT"", o.codigo_produccion AS ""CODIGO_PRODUCCION"", o.fecha_inicio AS ""FECHA_INICIO"", o.codigo_estado AS ""CODIGO_ESTADO"", " &
            "e.estado AS ""ESTADO"", f.fase AS ""FASE"", r.responsable AS ""RESPONSABLE"", h.usuario AS ""USUARIO_CREACION"", h.fecha AS fecha_inicio_fase, m.marca, " &
            "p.persona AS taller, CAST(o.codigo_produccion AS varchar(20)) AS codigo, h.secuencia FROM orden_produccion o JOIN orden_produccion_fase h ON h.idot = o.idot " &
            "LEFT JOIN fase f ON f.idfase = h.idfase LEFT JOIN fase_responsable r ON r.idresponsable = h.idresponsable LEFT JOIN marca m ON m.codigo_marca = o.codigo_marca " &
            "LEFT JOIN persona p ON p.idpersona = o.idpersona LEFT JOIN estado e ON e.codigo_estado = o.codigo_estado " &
            "WHERE CAST(o.fecha_inicio AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) ORDER BY o.idot DESC, h.secuencia", "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
    End Function

    ''' <summary>
    ''' Nothing or non-numeric ids become 0 through Val. When no row matches, an empty Produccion_BE
    ''' is returned instead of Nothing, so callers test IDOT. idfase is also read under the name
    ''' codigo_fase.
    ''' </summary>
    Public Function traerPorID(ByVal IdOT As Object) As Produccion_BE
        Return If(Datos.Obtener(Of Produccion_BE)("SELECT o.*, o.idfase AS codigo_fase FROM orden_produccion o WHERE o.idot = @id", "@id", CInt(Val(If(IdOT, 0)))), New Produccion_BE)
    End Function

    ''' <summary>The order of the production code (LiquidiacionSeparaciones keys by codigo_produccion).</summary>
    Public Function traerOPPorID(ByVal CodigoProduccion As Object) As Produccion_BE
        ' Same shape as traerPorID but keyed by codigo_produccion, which is passed as an integer.
        Return If(Datos.Obtener(Of Produccion_BE)("SELECT o.*, o.idfase AS codigo_fase FROM orden_produccion o WHERE o.codigo_produccion = @c", "@c", CInt(Val(If(CodigoProduccion, 0)))),
                  New Produccion_BE)
    End Function

    ''' <summary>Open orders (codigo_produccion, idproduccion shown).</summary>
    Public Function traerListaOP() As DataTable
        ' Only state '01' is listed. COALESCE keeps the label when glosa is null, since a null in
        ' a PostgreSQL || concatenation makes the whole result null; code 42 with no glosa gives
        ' "42 - ".
        Return Datos.Tabla("SELECT codigo_produccion, CAST(codigo_produccion AS varchar(20)) || ' - ' || COALESCE(glosa, '') AS idproduccion, idot FROM orden_produccion " &
                           "WHERE codigo_estado = '01' ORDER BY codigo_produccion DESC")
    End Function

    ''' <summary>Products of the order (codigo_producto, producto, produccion); order 0 gives the empty table.</summary>
    Public Function traerDetallePorID(ByVal IdOT As Object) As DataTable
        ' The LEFT JOIN keeps lines whose product is not in producto, with a null name.
        Return Datos.Tabla("SELECT d.codigo_producto, p.producto, d.produccion FROM orden_produccion_detalle d LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
                           "WHERE d.idot = @id ORDER BY d.codigo_producto", "@id", CInt(Val(If(IdOT, 0))))
    End Function

    ''' <summary>Purchase orders of services charged to the order, with the columns of the orders' list the screen adds them from
    ''' (idorden, tipo_documento, documento, fecha_emision, persona, moneda, codigo_moneda, importe_soles, importe_dolares, observacion); order 0 gives the empty table.</summary>
    Public Function traerServiciosPorOT(ByVal IdOT As Object) As DataTable
        ' Reuses the purchase-order list of Compra_Orden_BL (its alias a) and narrows it to the
        ' orders linked through orden_produccion_servicio; a.idorden is compared as text with the
        ' service rows' idorden.
        Return Datos.Tabla(Compra_Orden_BL.Lista & " AND CAST(a.idorden AS varchar(20)) IN (SELECT s.idorden FROM orden_produccion_servicio s WHERE s.idot = @id) ORDER BY a.idorden",
                           "@id", CInt(Val(If(IdOT, 0))))
    End Function

    ''' <summary>Warehouse documents (kardex) of consumption charged to the order.</summary>
    Public Function CabeceraConsumosPorOT(ByVal IdOT As Object) As DataTable
        ' Documents of every state are listed with their state code; documento joins series and
        ' number, so series 1 and number 250 give "1-250".
        Return Datos.Tabla("SELECT k.idkardex, k.fecha, k.codigo_documento AS tipo_documento, CAST(k.numero_serie AS varchar(10)) || '-' || CAST(k.numero_documento AS varchar(20)) AS documento, " &
                           "k.idalmacen, k.nombre AS persona, k.glosa, k.codigo_estado AS ""CODIGO_ESTADO"" FROM kardex k WHERE k.idot = @id ORDER BY k.fecha", "@id", CInt(Val(If(IdOT, 0))))
    End Function

    ''' <summary>A new order (its code is the next codigo_produccion) with its products and services.</summary>
    Public Function nuevo(ByVal BE As Produccion_BE) As Boolean
        Using l As New Datos.Lote()
            ' The audit entry is made first (0: no earlier entry) so the order row points to it.
            BE.IDAUDITORIA = l.Auditar(0, "CREACION")
            ' The code is computed inside the insert as the highest codigo_produccion plus one (41
            ' becomes 42; an empty table gives 1). The company is the BE's when positive, else
            ' Datos.IdEmpresa(). A null start date takes the current time and a null state takes
            ' '01'.
            BE.IDOT = l.Insertar("INSERT INTO orden_produccion (codigo_produccion, idempresa, codigo_marca, idpersona, fecha_inicio, fecha_cierre, glosa, codigo_estado, usuario_creacion, idauditoria) " &
                                 "VALUES ((SELECT COALESCE(MAX(codigo_produccion), 0) + 1 FROM orden_produccion), @e, @CODIGO_MARCA, @IDPERSONA, COALESCE(@FECHA_INICIO, CURRENT_TIMESTAMP), " &
                                 "@FECHA_CIERRE, @GLOSA, COALESCE(@CODIGO_ESTADO, '01'), @u, @IDAUDITORIA)", Datos.DeBE(BE, "@e", If(BE.IDEMPRESA > 0, BE.IDEMPRESA, Datos.IdEmpresa()), "@u", Datos.Usuario()))
            ' Runs after the insert because Detalles keys every child row by BE.IDOT.
            Detalles(l, BE)
            l.Confirmar()
        End Using
        Return BE.IDOT > 0
    End Function

    Public Function actualizar(ByVal BE As Produccion_BE) As Boolean
        Using l As New Datos.Lote()
            ' The current audit id is read from the stored row rather than from the BE; a missing
            ' row gives 0, so Auditar starts a fresh chain.
            Dim aud = CInt(Val(If(l.Escalar("SELECT idauditoria FROM orden_produccion WHERE idot = @id", "@id", BE.IDOT), 0)))
            ' codigo_produccion, idempresa and usuario_creacion are not touched, and a null state
            ' keeps the stored one. The result is True even when no row matched.
            l.Ejecutar("UPDATE orden_produccion SET codigo_marca = @CODIGO_MARCA, idpersona = @IDPERSONA, fecha_inicio = @FECHA_INICIO, fecha_cierre = @FECHA_CIERRE, glosa = @GLOSA, " &
                       "codigo_estado = COALESCE(@CODIGO_ESTADO, codigo_estado), idauditoria = @aud WHERE idot = @IDOT", Datos.DeBE(BE, "@aud", l.Auditar(aud, "MODIFICACION")))
            Detalles(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Replaces the services charged to the order.</summary>
    Public Function actualizarConsumo(ByVal BE As Produccion_BE) As Boolean
        Using l As New Datos.Lote()
            ' An empty list makes Detalles delete every service row of the order. BE.DETALLES is
            ' passed through too, so when it is not Nothing the products are replaced as well.
            If BE.Servicios Is Nothing Then BE.Servicios = New List(Of Produccion_BE.DetalleOS)
            Detalles(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Both lists work alike: Nothing leaves their rows as they are, while a list, even an empty
    ''' one, deletes the order's rows and inserts the list. The service secuencia is renumbered 1,
    ''' 2, 3 ... on every save.
    ''' </summary>
    Private Shared Sub Detalles(ByVal l As Datos.Lote, ByVal BE As Produccion_BE)
        If BE.DETALLES IsNot Nothing Then
            l.Ejecutar("DELETE FROM orden_produccion_detalle WHERE idot = @id", "@id", BE.IDOT)
            For Each d In BE.DETALLES
                l.Ejecutar("INSERT INTO orden_produccion_detalle (idot, codigo_producto, produccion) VALUES (@id, @CODIGO_PRODUCTO, @PRODUCCION)", Datos.DeBE(d, "@id", BE.IDOT))
            Next
        End If
        If BE.Servicios IsNot Nothing Then
            l.Ejecutar("DELETE FROM orden_produccion_servicio WHERE idot = @id", "@id", BE.IDOT)
            Dim i = 0
            For Each s In BE.Servicios
                i += 1
                l.Ejecutar("INSERT INTO orden_produccion_servicio (idot, secuencia, idorden, codigo_producto, cantidad, precio_unitario, fecha, tipo_cambio, codigo_moneda, codigo_estado) " &
                           "VALUES (@id, @sec, @idorden, @codigo_producto, @cantidad, @precio_unitario, @fecha, @tipo_Cambio, @codigo_moneda, COALESCE(@codigo_estado, '01'))",
                           Datos.DeBE(s, "@id", BE.IDOT, "@sec", i))
            Next
        End If
    End Sub

    ''' <summary>Moves the order to a phase with its responsible person, keeping the change in its history.</summary>
    Public Function Actualizar_Fase(ByVal IdOT As Integer, ByVal IdAuditoria As Integer, ByVal IdFase As Integer, ByVal IdResponsable As Integer, ByVal IdFaseAnterior As Integer) As Boolean
        Using l As New Datos.Lote()
            ' When no order matches, the function returns False from inside the Using, before
            ' Confirmar, and no history row is written.
            If l.Ejecutar("UPDATE orden_produccion SET idfase = @f, idfase_anterior = @fa, idresponsable = @r, fecha_inicio_fase = CURRENT_TIMESTAMP, idauditoria = @aud WHERE idot = @id",
                          "@f", IdFase, "@fa", IdFaseAnterior, "@r", IdResponsable, "@aud", l.Auditar(IdAuditoria, "CAMBIO DE FASE"), "@id", IdOT) = 0 Then Return False
            ' INSERT ... SELECT with an aggregate yields one row even with no history, so COALESCE
            ' gives secuencia 1; with rows 1 to 3 it gives 4. The CAST fixes the type of @id in
            ' the select list.
            l.Ejecutar("INSERT INTO orden_produccion_fase (idot, secuencia, idfase, idfase_anterior, idresponsable, fecha, usuario) SELECT CAST(@id AS int), COALESCE(MAX(secuencia), 0) + 1, " &
                       "@f, @fa, @r, CURRENT_TIMESTAMP, @u FROM orden_produccion_fase WHERE idot = @id", "@id", IdOT, "@f", IdFase, "@fa", IdFaseAnterior, "@r", IdResponsable, "@u", Datos.Usuario())
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Budget against actual cost of the orders started in the dates: services bought and materials consumed (kardex).</summary>
    Public Shared Function Presupuestado_Ejecutado(ByVal FechaInicio As Object, ByVal FechaFin As Object) As DataTable
        ' The sums run per order. Unidades stays null for an order without products, while both
        ' costs fall back to 0. GastoFabril, Presupuesto, Ejecutado and DIF come back as zero
        ' columns, filled in below. Orders of every state are included.
        Dim dt = Datos.Tabla("SELECT o.idot, o.codigo_produccion, o.fecha_creacion, o.fecha_inicio, o.usuario_creacion, o.glosa AS obs, m.marca AS ""Marca"", e.estado AS ""Estado"", " &
            "(SELECT SUM(d.produccion) FROM orden_produccion_detalle d WHERE d.idot = o.idot) AS ""Unidades"", " &
            "COALESCE((SELECT SUM(s.cantidad * s.precio_unitario) FROM orden_produccion_servicio s WHERE s.idot = o.idot), 0) AS ""CostoServicios"", " &
            "COALESCE((SELECT SUM(dk.costo_movimiento) FROM kardex k JOIN detalle_kardex dk ON dk.idkardex = k.idkardex WHERE k.idot = o.idot AND k.codigo_estado <> '05'), 0) AS ""CostoMaterial"", " &
            "CAST(0 AS numeric(18,2)) AS ""GastoFabril"", CAST(0 AS numeric(18,2)) AS ""Presupuesto"", CAST(0 AS numeric(18,2)) AS ""Ejecutado"", CAST(0 AS numeric(18,2)) AS ""DIF"" " &
            "FROM orden_produccion o LEFT JOIN marca m ON m.codigo_marca = o.codigo_marca LEFT JOIN estado e ON e.codigo_estado = o.codigo_estado " &
            "WHERE CAST(o.fecha_inicio AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) ORDER BY o.idot", "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
        For Each r As DataRow In dt.Rows
            ' Ejecutado adds the three costs and DIF is Presupuesto minus it. With services 1500
            ' and material 820.50, Ejecutado is 2320.50; Presupuesto is 0 here, so DIF is
            ' -2320.50.
            r("Ejecutado") = CDec(r("CostoServicios")) + CDec(r("CostoMaterial")) + CDec(r("GastoFabril"))
            r("DIF") = CDec(r("Presupuesto")) - CDec(r("Ejecutado"))
        Next
        ' Marks the computed values as unchanged so the table reports no pending changes.
        dt.AcceptChanges()
        Return dt
    End Function

    ''' <summary>Per finished product ("*" all): the orders that make it, one row per material consumed for the order (its code, codigo_producto,
    ''' and name), beside the order's finished products and their production (the consumption is the order's, not one product line's).</summary>
    Public Shared Function Presupuestado_Ejecutado_Textil(ByVal CodigoProducto As String) As DataTable
        ' The inner query folds each order's products into one row: codes and names are joined in
        ' code order and production is summed. HAVING keeps all orders for "*", or only those with
        ' a line of the product; Nothing counts as "*". The left joins keep an order without
        ' consumption as one row with null material values, and annulled kardex documents are left
        ' out. The planned columns are zeros, so Diferencia is minus the real cost, and
        ' costounit_real is null on a zero quantity.
        Return Datos.Tabla("SELECT o.idot, o.idot AS ""OT"", COALESCE(dk.codigo_producto, '') AS codigo_producto, d.producto_terminado, d.produccion, o.codigo_estado, e.estado, k.idkardex, k.idalmacen, " &
            "a.almacen, k.fecha AS fecha_real, o.fecha_inicio AS fecha_presu, mp.producto AS ""descripcionMP"", d.producto AS ""descripcionPT"", " &
            "CAST(0 AS numeric(18,4)) AS cantidad_presu, dk.cantidad AS cantidad_real, CAST(0 AS numeric(18,4)) AS costounit_presu, dk.costo_movimiento / NULLIF(dk.cantidad, 0) AS costounit_real, " &
            "CAST(0 AS numeric(18,4)) AS costo_presu, dk.costo_movimiento AS costo_real, -dk.costo_movimiento AS ""Diferencia"" " &
            "FROM orden_produccion o JOIN (SELECT d.idot, string_agg(d.codigo_producto, ', ' ORDER BY d.codigo_producto) AS producto_terminado, " &
            "string_agg(p.producto, ', ' ORDER BY d.codigo_producto) AS producto, SUM(d.produccion) AS produccion FROM orden_produccion_detalle d " &
            "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto GROUP BY d.idot HAVING @c = '*' OR COUNT(CASE WHEN d.codigo_producto = @c THEN 1 END) > 0) d ON d.idot = o.idot " &
            "LEFT JOIN kardex k ON k.idot = o.idot AND k.codigo_estado <> '05' LEFT JOIN detalle_kardex dk ON dk.idkardex = k.idkardex LEFT JOIN producto mp ON mp.codigo_producto = dk.codigo_producto " &
            "LEFT JOIN almacen a ON a.idalmacen = k.idalmacen LEFT JOIN estado e ON e.codigo_estado = o.codigo_estado ORDER BY o.idot", "@c", If(CodigoProducto, "*"))
    End Function

End Class
