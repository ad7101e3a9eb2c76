''' <summary>Replenishment transfers (reposicion_cabecera / reposicion_detalle): what a warehouse sends to a store's warehouse
''' (almacen of group 2, products of group 3), their states ('29' predistributed to approve, '01' open, '05' annulled,
''' '06' sent to the queue, '09' dispatched, '12' closed), the automatic parameters per store and product, and the
''' queue rows of the transfers sent (torberio_queue QUEUE_MQ, idqueue '2'). Filters are given SQL over alias a (the header).</summary>
Public Class Reposiciones_BL

    ''' <summary>
    ''' Shared header query. The five quantity columns are summed per transfer by correlated
    ''' subqueries over its lines, giving null for a transfer with no lines. The CAST(NULL ...)
    ''' columns only supply the columns and types the screens read. The trailing WHERE 1 = 1 lets
    ''' callers append conditions that start with AND.
    ''' </summary>
    Private Const Cabecera As String = "SELECT a.idreposicion, a.idtipo, t.tipo, a.idlocal, l.local, a.idalmacen_origen, ao.almacen AS almacen_origen, a.idalmacen_destino, " &
        "ad.almacen AS almacen_destino, a.fecha_emision, a.fecha_vence, a.fecha_creacion, a.usuario_creacion, a.glosa, a.codigo_estado, e.estado, a.flag_automatico, " &
        "a.flag_enviado, a.secuencia, a.idreposicion_origen, a.idinterface, a.idkardex_origen, a.idempresa, a.idauditoria, l.rol_pedido, " &
        "CAST(NULL AS varchar(30)) AS oc, CAST(NULL AS varchar(30)) AS pe_referencia, CAST(NULL AS varchar(30)) AS trf_referencia, 'N' AS nuevo_despacho, " &
        "a.flag_automatico AS FLAG_REPO_AUTOMATICA, CAST(NULL AS varchar(30)) AS estado_gr, CAST(NULL AS timestamp) AS fecha_creacion_gr, " &
        "CAST(a.idreposicion_origen AS varchar(20)) AS ""documentoReq"", " &
        "(SELECT SUM(d.cantidad) FROM reposicion_detalle d WHERE d.idreposicion = a.idreposicion) AS cantidad_solicitada, " &
        "(SELECT SUM(d.cantidad_asignada) FROM reposicion_detalle d WHERE d.idreposicion = a.idreposicion) AS cantidad_asignada, " &
        "(SELECT SUM(d.cantidad_atendida) FROM reposicion_detalle d WHERE d.idreposicion = a.idreposicion) AS cantidad_atendida, " &
        "(SELECT SUM(d.cantidad_entregada) FROM reposicion_detalle d WHERE d.idreposicion = a.idreposicion) AS cantidad_entregada, " &
        "(SELECT SUM(d.cantidad_despachada) FROM reposicion_detalle d WHERE d.idreposicion = a.idreposicion) AS cantidad_despachada " &
        "FROM reposicion_cabecera a LEFT JOIN reposicion_tipo t ON t.idtipo = a.idtipo LEFT JOIN reposicion_local l ON l.idlocal = a.idlocal " &
        "LEFT JOIN almacen ao ON ao.idalmacen = a.idalmacen_origen LEFT JOIN almacen ad ON ad.idalmacen = a.idalmacen_destino " &
        "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE 1 = 1"

    ''' <summary>One row per product line with its header (the lists of transfers by store, central and follow-up).</summary>
    Private Const Lineas As String = "SELECT a.idreposicion, a.fecha_emision, a.fecha_vence, t.tipo, ao.almacen AS almacen_origen, ad.almacen AS almacen_destino, a.glosa, " &
        "a.codigo_estado, e.estado, COALESCE(a.estado_envio_cola, '') AS CODIGO_ESTADO_COLA, ec.estado AS ESTADO_COLA, d.iditem, d.codigo_producto, p.producto, " &
        "d.codigo_producto AS codigo_producto_conversion, p.codigo_unimed AS unidad_medida, d.cantidad AS cantidad_solicitada, d.cantidad_atendida AS cantidad, " &
        "d.cantidad_despachada, d.cantidad_entregada, a.idalmacen_origen, a.idalmacen_destino, ad.idsucursal AS idsucursal_destino, a.idtipo, " &
        "COALESCE(l.idpersona, 0) AS idpersona, a.idkardex_origen AS idkardex, a.idauditoria, 'TRF-' || CAST(a.idreposicion AS varchar(10)) AS documento " &
        "FROM reposicion_cabecera a JOIN reposicion_detalle d ON d.idreposicion = a.idreposicion LEFT JOIN reposicion_local l ON l.idlocal = a.idlocal " &
        "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto LEFT JOIN reposicion_tipo t ON t.idtipo = a.idtipo " &
        "LEFT JOIN almacen ao ON ao.idalmacen = a.idalmacen_origen LEFT JOIN almacen ad ON ad.idalmacen = a.idalmacen_destino " &
        "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado LEFT JOIN estado ec ON ec.codigo_estado = a.estado_envio_cola " &
        "WHERE CAST(a.fecha_emision AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date)"

    ''' <summary>
    ''' Stamps a new audit via Datos.Auditar(0, "CREACION") and inserts the header. COALESCE fills
    ''' unset state, creator, creation time and automatic flag with '01', Datos.Usuario(), now and
    ''' 'N'. The id is written back to BE.IdReposicion and returned, because the lines need it.
    ''' </summary>
    Public Shared Function Nuevo_Cabecera(ByVal BE As ReposicionesCabecera_BE) As Integer
        Dim aud = Datos.Auditar(0, "CREACION")
        BE.IdReposicion = Datos.Insertar("INSERT INTO reposicion_cabecera (idalmacen_origen, idalmacen_destino, codigo_estado, fecha_emision, fecha_vence, usuario_creacion, " &
            "usuario_maquina, fecha_creacion, idlocal, idtipo, idempresa, glosa, secuencia, flag_automatico, idreposicion_origen, ubigeo_torbetor, idkardex_origen, idauditoria) " &
            "VALUES (@IdAlmacen_Origen, @IdAlmacen_Destino, COALESCE(@Codigo_Estado, '01'), @Fecha_Emision, @Fecha_Vence, COALESCE(@Usuario_Creacion, @usuario), @Usuario_Maquina, " &
            "COALESCE(@Fecha_Creacion, CURRENT_TIMESTAMP), @IdLocal, @IdTipo, @IdEmpresa, @Glosa, @Secuencia, COALESCE(@Flag_Automatico, 'N'), @idreposicion_origen, " &
            "@Ubigeo_Torbetor, @IdKardex_Origen, @aud)", Datos.DeBE(BE, "@aud", aud, "@usuario", Datos.Usuario()))
        Return BE.IdReposicion
    End Function

    ''' <summary>
    ''' A single line is inserted in its own batch, which is confirmed before the insert's result is
    ''' returned.
    ''' </summary>
    Public Shared Function Nuevo_Detalle(ByVal BE As ReposicionesDetalle_BE) As Boolean
        Using l As New Datos.Lote()
            Dim r = InsertarDetalle(l, BE)
            l.Confirmar()
            Return r
        End Using
    End Function

    ''' <summary>The lines of one transfer in one transaction, numbered by their place in the list.</summary>
    Public Shared Function Nuevo_Detalle(ByVal Lista As List(Of ReposicionesDetalle_BE)) As Boolean
        ' Any IdItem the caller set is replaced, so three lines become 1, 2 and 3 whatever they
        ' held. All inserts share one batch that is confirmed at the end.
        Using l As New Datos.Lote()
            For i = 0 To Lista.Count - 1
                Lista(i).IdItem = i + 1
                InsertarDetalle(l, Lista(i))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Runs inside the caller's batch and confirms nothing itself. It returns True when the insert
    ''' affected a row.
    ''' </summary>
    Private Shared Function InsertarDetalle(ByVal l As Datos.Lote, ByVal BE As ReposicionesDetalle_BE) As Boolean
        Return l.Ejecutar("INSERT INTO reposicion_detalle (idreposicion, iditem, codigo_producto, cantidad, cantidad_asignada, cantidad_entregada, cantidad_atendida, cantidad_despachada) " &
                          "VALUES (@IdReposicion, @IdItem, @Codigo_Producto, @Cantidad, @Cantidad_Asignada, @Cantidad_Entregada, @Cantidad_Atendida, @Cantidad_Despachada)", Datos.DeBE(BE)) > 0
    End Function

    Public Shared Function traerReposicionesCabeceraPorID(ByVal IdReposicion As Object) As ReposicionesCabecera_BE
        ' The id goes through Val, so Nothing becomes 0 and "15" becomes 15. When no header
        ' matches, an empty ReposicionesCabecera_BE comes back instead of Nothing.
        Return If(Datos.Obtener(Of ReposicionesCabecera_BE)("SELECT a.*, l.local FROM reposicion_cabecera a LEFT JOIN reposicion_local l ON l.idlocal = a.idlocal WHERE a.idreposicion = @id", "@id", CInt(Val(If(IdReposicion, 0)))),
                  New ReposicionesCabecera_BE)
    End Function

    ''' <summary>Lines of the transfer with their product.</summary>
    Public Shared Function Listar_Todos_Detalle(ByVal IdReposicion As Object) As DataTable
        ' codigo_producto and cantidad are repeated under the alias names the other lists use, so
        ' the same grid columns fit. Lines come in iditem order.
        Return Datos.Tabla("SELECT d.idreposicion, d.iditem, d.codigo_producto, p.producto, p.codigo_unimed AS unidad_medida, d.codigo_producto AS codigo_producto_conversion, " &
                           "d.cantidad, d.cantidad AS cantidad_solicitada, d.cantidad_asignada, d.cantidad_atendida, d.cantidad_entregada, d.cantidad_despachada, d.box " &
                           "FROM reposicion_detalle d LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE d.idreposicion = @id ORDER BY d.iditem",
                           "@id", CInt(Val(If(IdReposicion, 0))))
    End Function

    Public Shared Function Listar_Todos_Cabecera(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Both range ends are compared as dates, so a transfer emitted at any time on FechaFin is
        ' included. The newest ids come first.
        Return Datos.Tabla(Cabecera & " AND CAST(a.fecha_emision AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date)" & Datos.Filtro(Filtro) & " ORDER BY a.idreposicion DESC",
                           "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
    End Function

    ''' <summary>The same list for fabric and supplies transfers (the filter names their interface).</summary>
    Public Shared Function Listar_Todos_Cabecera_tela(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Delegates unchanged; only the caller's Filtro text differs.
        Return Listar_Todos_Cabecera(FechaInicio, FechaFin, Filtro)
    End Function

    ''' <summary>Lines of the transfers whose origin or destination is a warehouse of the branch.</summary>
    Public Shared Function transferenciaPorTienda(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal IdSucursal As Object, ByVal Filtro As String) As DataTable
        ' One @s parameter serves both origin and destination, so a transfer between two
        ' warehouses of the branch still gives one row per line.
        Return Datos.Tabla(Lineas & " AND (ao.idsucursal = @s OR ad.idsucursal = @s)" & Datos.Filtro(Filtro) & " ORDER BY a.idreposicion DESC, d.iditem",
                           "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin), "@s", CInt(Val(If(IdSucursal, 0))))
    End Function

    ''' <summary>Lines of every transfer of the dates (the central's view).</summary>
    Public Shared Function transferenciaPorCentral(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Lineas already carries the date condition, so only the caller's filter is added, with no
        ' branch restriction.
        Return Datos.Tabla(Lineas & Datos.Filtro(Filtro) & " ORDER BY a.idreposicion DESC, d.iditem", "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin))
    End Function

    ''' <summary>Transfers between stores that the branch sent.</summary>
    Public Shared Function SeguimientoTransferenciaEntreTienda(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal IdSucursal As Object, ByVal Filtro As String) As DataTable
        ' Only the origin warehouse's branch is tested, so transfers the branch received are left
        ' out.
        Return Datos.Tabla(Lineas & " AND ao.idsucursal = @s" & Datos.Filtro(Filtro) & " ORDER BY a.idreposicion DESC, d.iditem",
                           "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin), "@s", CInt(Val(If(IdSucursal, 0))))
    End Function

    ''' <summary>Analysis of the transfers of the dates, line by line with product family, store and client; Ubigeo "" or "0" is any.</summary>
    Public Shared Function analisisTRF(ByVal FechaInicio As Object, ByVal FechaFin As Object, ByVal Ubigeo As Object) As DataTable
        ' FLAG_PREDISTRIBUIDA is 'S' exactly for state '29'. Category and line are joined on the
        ' product's codigo_categoria and codigo_linea together, and the NULL and 0 columns only
        ' fill the report layout. An Ubigeo of Nothing becomes "", which, like "0", turns the
        ' filter off; any other value must equal a.ubigeo_torbetor.
        Return Datos.Tabla("SELECT a.idreposicion, a.fecha_emision, a.fecha_vence, a.fecha_creacion, a.usuario_creacion, t.tipo, a.glosa, a.codigo_estado AS CODIGO_ESTADO, e.estado, " &
            "a.flag_automatico, a.flag_enviado AS FLAG_ENVIADO, CASE WHEN a.codigo_estado = '29' THEN 'S' ELSE 'N' END AS FLAG_PREDISTRIBUIDA, ao.almacen AS ""almacenOrigen"", " &
            "ad.almacen AS ""AlmacenDestino"", l.local AS ""LocalDestino"", l.local, l.rol_pedido AS ROL_PEDIDO, m2.marca AS marca_tienda, emp.empresa, l.idpersona, pe.persona, " &
            "pe.direccion AS direccion_cliente, a.ubigeo_torbetor AS ubigeo, d.codigo_producto, p.producto, m.marca, c.categoria AS CATEGORIA, li.linea AS LINEA, " &
            "CAST(NULL AS varchar(100)) AS SUBCATEGORIA, CAST(NULL AS varchar(100)) AS SUBLINEA, CAST(NULL AS varchar(100)) AS TEMPORADA, CAST(NULL AS varchar(100)) AS COLECCION, " &
            "CAST(NULL AS varchar(250)) AS proveedor, CAST(NULL AS varchar(30)) AS numero_orden, CAST(NULL AS varchar(30)) AS pe, 0 AS cantidad_pe, " &
            "CAST(NULL AS varchar(30)) AS ""Guia"", CAST(NULL AS varchar(30)) AS estado_gr, CAST(NULL AS timestamp) AS fecha_creacion_gr, CAST(NULL AS timestamp) AS fecha_atentido, " &
            "d.cantidad, d.cantidad_asignada, d.cantidad_atendida, d.cantidad_entregada, d.cantidad_despachada " &
            "FROM reposicion_cabecera a JOIN reposicion_detalle d ON d.idreposicion = a.idreposicion LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "LEFT JOIN marca m ON m.codigo_marca = p.codigo_marca LEFT JOIN familia_categoria c ON c.idcategoria = p.codigo_categoria " &
            "LEFT JOIN familia_linea li ON li.idcategoria = p.codigo_categoria AND li.idlinea = p.codigo_linea LEFT JOIN reposicion_tipo t ON t.idtipo = a.idtipo " &
            "LEFT JOIN reposicion_local l ON l.idlocal = a.idlocal LEFT JOIN marca m2 ON m2.codigo_marca = l.codigo_marca LEFT JOIN empresa emp ON emp.idempresa = a.idempresa " &
            "LEFT JOIN persona pe ON pe.idpersona = l.idpersona LEFT JOIN almacen ao ON ao.idalmacen = a.idalmacen_origen LEFT JOIN almacen ad ON ad.idalmacen = a.idalmacen_destino " &
            "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado WHERE CAST(a.fecha_emision AS date) BETWEEN CAST(@fi AS date) AND CAST(@ff AS date) " &
            "AND (@u = '' OR @u = '0' OR a.ubigeo_torbetor = @u) ORDER BY a.idreposicion, d.iditem",
            "@fi", CDate(FechaInicio), "@ff", CDate(FechaFin), "@u", CStr(If(Ubigeo, "")))
    End Function

    ''' <summary>Quantities already returned against the transfer: the transfers made from it (idreposicion_origen), summed by product.</summary>
    Public Shared Function Cantidades_Atendidas_Devolucion(ByVal IdReposicion As Object) As DataTable
        ' Annulled ('05') returns are excluded. A product not yet returned has no row, so an
        ' absent product means nothing has been returned.
        Return Datos.Tabla("SELECT d.codigo_producto, SUM(d.cantidad) AS cantidad FROM reposicion_cabecera a JOIN reposicion_detalle d ON d.idreposicion = a.idreposicion " &
                           "WHERE a.idreposicion_origen = @id AND a.codigo_estado <> '05' GROUP BY d.codigo_producto", "@id", CInt(Val(If(IdReposicion, 0))))
    End Function

    ''' <summary>Lines of the transfers made for the purchase order (predistribution).</summary>
    Public Shared Function ObtenerPorOrden(ByVal IdOrden As Object) As DataTable
        ' Annulled transfers are skipped. The order id goes through Val, so Nothing searches for
        ' order 0.
        Return Datos.Tabla("SELECT a.idreposicion, a.idlocal AS idlocal_destino, ao.almacen AS almacen_origen, ad.almacen AS almacen_destino, d.box, d.codigo_producto AS sku, " &
                           "d.cantidad, d.cantidad_despachada, CAST(a.idreposicion AS varchar(20)) AS documento_referencia FROM reposicion_cabecera a " &
                           "JOIN reposicion_detalle d ON d.idreposicion = a.idreposicion LEFT JOIN almacen ao ON ao.idalmacen = a.idalmacen_origen " &
                           "LEFT JOIN almacen ad ON ad.idalmacen = a.idalmacen_destino WHERE a.idorden = @o AND a.codigo_estado <> '05' ORDER BY a.idreposicion, d.iditem",
                           "@o", CInt(Val(If(IdOrden, 0))))
    End Function

    Public Shared Function anular(ByVal IdReposicion As Object, ByVal IdAuditoria As Object) As Boolean
        ' Sets state '05' with the movement "ANULACION". The current state is not checked before
        ' the change.
        Return CambiarEstado(IdReposicion, IdAuditoria, "05", "ANULACION")
    End Function

    Public Shared Function cerrar(ByVal IdReposicion As Object, ByVal IdAuditoria As Object) As Boolean
        ' Sets state '12' with the movement "CIERRE" through the same state change.
        Return CambiarEstado(IdReposicion, IdAuditoria, "12", "CIERRE")
    End Function

    ''' <summary>The same annulment, as the transfer lists of the stores call it.</summary>
    Public Shared Function Anula(ByVal IdReposicion As Object, ByVal IdAuditoria As Object) As Boolean
        Return anular(IdReposicion, IdAuditoria)
    End Function

    ''' <summary>Deletes a transfer still open and not sent, with its lines.</summary>
    Public Shared Function eliminar(ByVal IdReposicion As Object) As Boolean
        ' Both deletes repeat the same guard (state '01' and flag_enviado 'N' or null), so lines
        ' go only with a deletable header. If the header delete finds nothing, the method returns
        ' False before Confirmar and the batch stays unconfirmed.
        Using l As New Datos.Lote()
            Dim id = CInt(Val(If(IdReposicion, 0)))
            l.Ejecutar("DELETE FROM reposicion_detalle WHERE idreposicion IN (SELECT idreposicion FROM reposicion_cabecera WHERE idreposicion = @id AND codigo_estado = '01' " &
                       "AND COALESCE(flag_enviado, 'N') = 'N')", "@id", id)
            If l.Ejecutar("DELETE FROM reposicion_cabecera WHERE idreposicion = @id AND codigo_estado = '01' AND COALESCE(flag_enviado, 'N') = 'N'", "@id", id) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Function CambiarEstado(ByVal IdReposicion As Object, ByVal IdAuditoria As Object, ByVal Estado As String, ByVal Movimiento As String) As Boolean
        ' Stores the new state and the value Datos.Auditar returns for the previous audit id and
        ' the movement name. Returns True when the id matched a header.
        Return Datos.Ejecutar("UPDATE reposicion_cabecera SET codigo_estado = @e, idauditoria = @aud WHERE idreposicion = @id",
                              "@e", Estado, "@aud", Datos.Auditar(CInt(Val(If(IdAuditoria, 0))), Movimiento), "@id", CInt(Val(If(IdReposicion, 0)))) > 0
    End Function

    ''' <summary>Approves the predistributed transfers ('29' to '01') of the comma-separated ids.</summary>
    Public Shared Sub ApruebaTransferencia(ByVal Ids As String)
        ' Each comma-separated piece is read with Val and skipped unless it is positive, so
        ' "12,abc,15" approves 12 and 15. The '29' guard means approving twice changes nothing,
        ' and all updates share one confirmed batch.
        Using l As New Datos.Lote()
            For Each id In Ids.Split(","c)
                If Val(id) > 0 Then l.Ejecutar("UPDATE reposicion_cabecera SET codigo_estado = '01', flag_aprobar = 'S' WHERE idreposicion = @id AND codigo_estado = '29'", "@id", CInt(Val(id)))
            Next
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>Records the queue state of the transfer ('06' sent).</summary>
    Public Shared Function ActualizaEstadoEnvioCola(ByVal IdReposicion As Object, ByVal Estado As String) As Boolean
        ' flag_enviado becomes 'S' whatever state is passed. From then on eliminar no longer
        ' deletes the transfer.
        Return Datos.Ejecutar("UPDATE reposicion_cabecera SET estado_envio_cola = @e, flag_enviado = 'S' WHERE idreposicion = @id",
                              "@e", Estado, "@id", CInt(Val(If(IdReposicion, 0)))) > 0
    End Function

    ''' <summary>Dispatch of an open transfer ('01' to '09' dispatched): each line's por_despachar (TB of the dispatch screens,
    ''' by iditem) is added to its cantidad_despachada. False when the transfer is not open.</summary>
    Public Shared Function Despachar(ByVal IdReposicion As Object, ByVal TB As DataTable) As Boolean
        ' The new audit is derived from the header's current idauditoria, inside the same batch
        ' and before the state changes.
        Dim id = CInt(Val(If(IdReposicion, 0)))
        Using l As New Datos.Lote()
            Dim aud = l.Auditar(Kardex_BL.Id(l.Escalar("SELECT idauditoria FROM reposicion_cabecera WHERE idreposicion = @id", "@id", id)), "DESPACHO")
            ' Only an open transfer moves to '09'. Otherwise the method returns False before any
            ' line is updated and before Confirmar.
            If l.Ejecutar("UPDATE reposicion_cabecera SET codigo_estado = '09', idauditoria = @aud WHERE idreposicion = @id AND codigo_estado = '01'", "@aud", aud, "@id", id) = 0 Then Return False
            For Each r As DataRow In TB.Rows
                ' Lines whose por_despachar is null or not positive are skipped. Quantities add
                ' up: dispatching 3 on a line that had 4 leaves 7, and a null cantidad_despachada
                ' counts as 0.
                If IsDBNull(r("por_despachar")) OrElse CDec(r("por_despachar")) <= 0 Then Continue For
                l.Ejecutar("UPDATE reposicion_detalle SET cantidad_despachada = COALESCE(cantidad_despachada, 0) + @c WHERE idreposicion = @id AND iditem = @i",
                           "@c", CDec(r("por_despachar")), "@id", id, "@i", Kardex_BL.Id(r("iditem")))
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>The transfer types with the most lines a transfer of the type takes (NRO_ITEMS) and the days it stays due (dias_vencimiento).</summary>
    Public Shared Function Lista_CB_Tipo_Transferencias() As DataTable
        Return Datos.Tabla("SELECT idtipo, tipo, nro_items AS NRO_ITEMS, dias_vencimiento FROM reposicion_tipo ORDER BY idtipo")
    End Function

    Public Shared Function Lista_CB_Tipo_Transferencias_ReporteAnalisis() As DataTable
        ' Lists only the types flagged 'S' for reports.
        Return Datos.Tabla("SELECT idtipo, tipo FROM reposicion_tipo WHERE flag_reporte = 'S' ORDER BY idtipo")
    End Function

    ''' <summary>The states a transfer goes through (codigo_estado, estado).</summary>
    Public Shared Function Lista_CB_Estados_Transferencias_ReporteAnalisis() As DataTable
        ' Combines the states any header uses with the fixed transfer states, so the report offers
        ' those states before any transfer reaches them.
        Return Datos.Tabla("SELECT codigo_estado, estado FROM estado WHERE codigo_estado IN (SELECT DISTINCT codigo_estado FROM reposicion_cabecera) " &
                           "OR codigo_estado IN ('01', '05', '06', '09', '12', '29') ORDER BY codigo_estado")
    End Function

    ''' <summary>Removes every automatic parameter (the import replaces the whole set).</summary>
    Public Shared Function EliminarParametrosAuto() As Boolean
        ' The row count is not used, so the result is always True, including when the table was
        ' already empty.
        Datos.Ejecutar("DELETE FROM reposicion_parametro_auto")
        Return True
    End Function

    Public Shared Function Nuevo_Parametro_Auto(ByVal BE As ReposicionesParametrosAuto_BE) As Boolean
        ' The new id is written back to BE.IdParametro_Auto, and success means it is above zero.
        BE.IdParametro_Auto = Datos.Insertar("INSERT INTO reposicion_parametro_auto (idlocal, codigo, codigo_producto, metodo, min, max, observaciones) " &
                                             "VALUES (@IdLocal, @Codigo, @Codigo_Producto, @Metodo, @Min, @Max, @Observaciones)", Datos.DeBE(BE))
        Return BE.IdParametro_Auto > 0
    End Function

    ''' <summary>Transfer messages sent (QUEUE_MQ idqueue '2') whose validado is one of the values given ("OK','NO").</summary>
    Public Shared Function TraerDataSqlCompact(ByVal Validados As String) As DataTable
        ' Splits on the text ',' so "OK','NO" gives OK and NO, with quotes trimmed from each end.
        ' Each value becomes its own parameter @v0, @v1, ... in the IN list rather than text
        ' pasted into the SQL.
        Dim valores = Validados.Split(New String() {"','"}, StringSplitOptions.None)
        Dim p As New List(Of Object), nombres As New List(Of String)
        For i = 0 To valores.Length - 1
            nombres.Add("@v" & i) : p.Add("@v" & i) : p.Add(valores(i).Trim("'"c))
        Next
        ' A null validado counts as 'NO' in both the filter and the output, so asking for NO also
        ' finds messages never marked. The newest secuencial comes first.
        Return Datos.Tabla("SELECT a.secuencial AS ""Id"", a.queue, a.fecha, a.txt, a.estado, a.IDECOMMERCE, a.IDORDER, a.""group"", a.MAQUINA, COALESCE(a.validado, 'NO') AS validado " &
                           "FROM torberio_queue.dbo.QUEUE_MQ a WHERE a.idqueue = '2' AND COALESCE(a.validado, 'NO') IN (" & String.Join(", ", nombres) & ") ORDER BY a.secuencial DESC", p.ToArray())
    End Function

    ''' <summary>"OK" when the message "queue-IDORDER-group" reached the central (a downloaded row, idqueue '1', with the same keys), else "NO".</summary>
    Public Shared Function VerificarCola(ByVal Clave As String) As String
        ' The last dash part is the group, the one before it is the order, and the rest is
        ' rejoined as the queue, so queue names containing dashes survive. For example,
        ' "TRF-A-77-3" gives queue "TRF-A", order "77" and group "3". A key with fewer than three
        ' parts returns "NO" without a query.
        Dim partes = Clave.Split("-"c)
        If partes.Length < 3 Then Return "NO"
        Dim grupo = partes(partes.Length - 1), orden = partes(partes.Length - 2)
        Dim cola = String.Join("-", partes, 0, partes.Length - 2)
        Return If(Datos.Escalar("SELECT COUNT(*) FROM torberio_queue.dbo.QUEUE_MQ WHERE idqueue = '1' AND queue = @q AND IDORDER = @o AND COALESCE(""group"", '') = @g",
                                "@q", cola, "@o", orden, "@g", grupo) > 0, "OK", "NO")
    End Function

    ''' <summary>Marks the sent message as confirmed (validado 'OK').</summary>
    Public Shared Sub ActualizaSqlCompact(ByVal Queue As Object, ByVal IdOrder As Object, ByVal Grupo As Object)
        ' Stored null groups are compared as "", so a DBNull or Nothing Grupo is sent as "" to
        ' reach them. fechaproceso records the confirmation time.
        Datos.Ejecutar("UPDATE torberio_queue.dbo.QUEUE_MQ SET validado = 'OK', fechaproceso = CURRENT_TIMESTAMP WHERE idqueue = '2' AND queue = @q AND IDORDER = @o AND COALESCE(""group"", '') = @g",
                       "@q", CStr(Queue), "@o", CStr(IdOrder), "@g", If(IsDBNull(Grupo), "", CStr(If(Grupo, ""))))
    End Sub

    ''' <summary>Puts the sent messages of the order back to pending ('09'), so the tray sends them again.</summary>
    Public Shared Sub ReenviarSqlCompact(ByVal IdOrder As Object)
        ' Every sent message of the order is reset, whatever its queue or group. validado goes
        ' back to 'NO', so TraerDataSqlCompact lists them as unconfirmed again.
        Datos.Ejecutar("UPDATE torberio_queue.dbo.QUEUE_MQ SET estado = '09', validado = 'NO' WHERE idqueue = '2' AND IDORDER = @o", "@o", CStr(IdOrder))
    End Sub

End Class
