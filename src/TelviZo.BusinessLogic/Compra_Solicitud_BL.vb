' Keeps purchase requests in the database: it lists and loads headers, lines and cost-centre
' distributions through the two shared SELECT texts, writes them in one batch and moves them
' through their states. Nuevo and Actualiza write the header from the Campos list and hand the
' lines to GrabarDetalles inside the same Datos.Lote. Nuevo then queues the request for its first
' approver with Enviar. Approval, rejection, reception, annulment and the order-driven states go
' through Estado, which adds an audit movement, updates the header and may run a statement on the
' lines before confirming. Order creation calls cambiaEstadoItemSC for the lines, then
' actualizaEstadoSC rolls the line states up to the header.
Imports System.Collections.Generic

''' <summary>Purchase requests (solicitudes de compra): header compras_solicitud_cabecera (alias a in the screens' filters),
''' lines compras_solicitud_detalle with their cost-centre distributions. States: 03 generated, 29 partly in orders,
''' 36 totally in orders, 25 approved, 10 attended, 40 settled, 05 annulled.</summary>
Public Class Compra_Solicitud_BL

    ''' <summary>
    ''' Header list shared by Listar_Todos_Cabecera and aprobacionesPedientesPorUsuario; it ends in
    ''' WHERE 1 = 1 so callers only append AND conditions. Amounts are summed from the lines.
    ''' importe_soles multiplies by the rate only for currency 02, and importe_dolares divides by it
    ''' otherwise. A 02 request of 100 at rate 3.5 gives 350 soles and 100 dollars, and a 01 request
    ''' of 350 at 3.5 gives the same pair. A zero rate makes importe_dolares NULL instead of
    ''' failing. dias_restantes and dias_atraso are the same day count with opposite signs.
    ''' </summary>
    Private Const Lista As String = "SELECT a.idsolicitud, a.numero_solicitud, 'SC-' || CAST(a.numero_solicitud AS varchar(10)) AS documento, a.fecha_solicitud, a.fecha_entrega, " &
        "a.titulo_uso, at.descripcion AS area_trabajo, a.area_trabajo AS codigo_area_trabajo, pr.proyecto, a.idproyecto, a.idpersona, p.persona, a.codigo_moneda, m.moneda, a.tipo_cambio, " &
        "(SELECT SUM(x.cantidad_solicitada) FROM compras_solicitud_detalle x WHERE x.idsolicitud = a.idsolicitud) AS cantidad, " &
        "(SELECT SUM(x.cantidad_solicitada) FROM compras_solicitud_detalle x WHERE x.idsolicitud = a.idsolicitud) AS cantidad_solicitada, " &
        "(SELECT SUM(x.cantidad_proforma) FROM compras_solicitud_detalle x WHERE x.idsolicitud = a.idsolicitud) AS cantidad_proforma, " &
        "(SELECT SUM(x.cantidad_atendida) FROM compras_solicitud_detalle x WHERE x.idsolicitud = a.idsolicitud) AS cantidad_atendida, " &
        "(SELECT SUM(x.importe_total) FROM compras_solicitud_detalle x WHERE x.idsolicitud = a.idsolicitud) AS importe_total, " &
        "(SELECT SUM(x.importe_total) FROM compras_solicitud_detalle x WHERE x.idsolicitud = a.idsolicitud) * CASE WHEN a.codigo_moneda = '02' THEN a.tipo_cambio ELSE 1 END AS importe_soles, " &
        "(SELECT SUM(x.importe_total) FROM compras_solicitud_detalle x WHERE x.idsolicitud = a.idsolicitud) / CASE WHEN a.codigo_moneda = '02' THEN 1 ELSE NULLIF(a.tipo_cambio, 0) END AS importe_dolares, " &
        "a.flag_aprobado, a.obs_aprobado, a.flag_rechazado, a.obs_rechazado, a.flag_recepcionado, a.obs_recepcionado, a.flag_enviado, a.codigo_estado, e.estado, a.observacion, a.observacion AS obs, " &
        "a.usuario_creacion AS user_creacion, a.usuario_aprobador AS user_aprobador, u.nombre AS aprobador, " &
        "(SELECT MAX(mv.fecha) FROM auditoria_movimiento mv WHERE mv.idauditoria = a.idauditoria AND mv.estado = 'APROBACION') AS fecha_aprobacion, " &
        "DATEDIFF(day, GETDATE(), a.fecha_entrega) AS dias_restantes, DATEDIFF(day, a.fecha_entrega, GETDATE()) AS dias_atraso, a.idmodulo, a.idauditoria " &
        "FROM compras_solicitud_cabecera a LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda " &
        "LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado LEFT JOIN m_area_trabajo at ON at.area_trabajo = a.area_trabajo " &
        "LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto LEFT JOIN usuario u ON u.codigo_usuario = a.usuario_aprobador WHERE 1 = 1"

    Private Const Detalle As String = "SELECT b.idsolicitud, b.codigo_producto, b.descripcion_articulo, b.descripcion_articulo AS producto, b.idalmacen, b.marca, b.flag_inafecto, " &
        "b.cantidad_solicitada, b.obs_item, b.codigo_unimed, b.codigo_presentacion, b.precio_referencial, b.idpersona_proveedor_ref, b.cantidad_proforma, b.cantidad_atendida, " &
        "b.cantidad_solicitada - b.cantidad_atendida AS cantidad_pendiente, b.centro_costo, b.importe_total, b.fecha_entrega, b.codigo_estado, e.estado, b.partida, b.cuenta, " &
        "b.tipo_compra, (SELECT MIN(c.codigo_compra) FROM producto_compra c WHERE c.codigo_producto = b.codigo_producto) AS codigo_compra, " &
        "ROW_NUMBER() OVER (PARTITION BY b.idsolicitud ORDER BY b.codigo_producto, b.idalmacen) AS secuencia, (SELECT MAX(pa.descripcion) FROM partida pa WHERE pa.partida = b.partida) AS nombre_partida, " &
        "(SELECT SUM(x.cantidad) FROM compras_orden_detalle x JOIN compras_orden_cabecera y ON y.idorden = x.idorden WHERE x.idsolicitud = b.idsolicitud AND x.codigo_producto = b.codigo_producto AND y.codigo_estado <> '05') AS cantidad_oc_solicitada, " &
        "(SELECT MAX(x.idorden) FROM compras_orden_detalle x WHERE x.idsolicitud = b.idsolicitud AND x.codigo_producto = b.codigo_producto) AS idorden, " &
        "a.numero_solicitud, a.numero_solicitud AS numero_solicitud_doc, a.idauditoria, a.idauditoria AS idauditoria_solicitud, a.area_trabajo, a.titulo_uso, a.fecha_solicitud, a.idproyecto, " &
        "a.usuario_creacion AS user_creacion, al.abreviado, pr.codigo_barras FROM compras_solicitud_detalle b JOIN compras_solicitud_cabecera a ON a.idsolicitud = b.idsolicitud " &
        "LEFT JOIN almacen al ON al.idalmacen = b.idalmacen LEFT JOIN producto pr ON pr.codigo_producto = b.codigo_producto " &
        "LEFT JOIN estado e ON e.codigo_estado = b.codigo_estado"

    ''' <summary>Requests made between the dates (none given: all) that meet the given filter over a.</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Date conditions and the free filter are appended to Lista, and @ini and @fin are passed
        ' in every case. Newest requests come first, with ties broken by the higher id.
        Return Datos.Tabla(Lista & Compra_Orden_BL.Fechas("a.fecha_solicitud", FechaIni, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY a.fecha_solicitud DESC, a.idsolicitud DESC",
                           "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdSolicitud As Object) As DataTable
        ' Lines of one request ordered by product code; Obtener_Cabecera builds its DetalleBE list
        ' from these rows.
        Return Datos.Tabla(Detalle & " WHERE b.idsolicitud = @id ORDER BY b.codigo_producto", "@id", FilasCompras.Id(IdSolicitud))
    End Function

    ''' <summary>Lines of approved, received requests still to be bought (for direct purchase and the registered list).</summary>
    Public Shared Function Listar_Todos_Detalles_Recepcionados() As DataTable
        ' Header and line must both be outside annulled (05), attended (10) and settled (40), and
        ' the line must still have quantity left. A line of 10 with 10 attended drops out even if
        ' its state was never changed.
        Return Datos.Tabla(Detalle & " WHERE a.flag_aprobado = 'S' AND a.flag_recepcionado = 'S' AND a.codigo_estado NOT IN ('05', '10', '40') " &
                           "AND b.codigo_estado NOT IN ('05', '10', '40') AND b.cantidad_atendida < b.cantidad_solicitada ORDER BY a.idsolicitud, b.codigo_producto")
    End Function

    Public Shared Function traerDetallesRecepcionados() As DataTable
        Return Listar_Todos_Detalles_Recepcionados()
    End Function

    ''' <summary>Lines of approved requests (any reception state) not annulled, made between the dates (none given: all).</summary>
    Public Shared Function listaDetalleSoliditudesAprobadas(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Only annulment excludes a line here. A line already in orders (29, 36) or attended still
        ' appears, as long as its request was approved.
        Return Datos.Tabla(Detalle & " WHERE a.flag_aprobado = 'S' AND a.codigo_estado <> '05' AND b.codigo_estado <> '05'" & Compra_Orden_BL.Fechas("a.fecha_solicitud", FechaIni, FechaFin) &
                           " ORDER BY a.idsolicitud, b.codigo_producto", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>Request lines of the product (empty: every product) made between the dates, with the request's document, project
    ''' and note; Resumen: each line with the orders it went into (number, the order's and the request's quantity).</summary>
    Public Shared Function traerSolicitudesPorCodigo(ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal Codigo_Producto As Object, ByVal Resumen As Object) As DataTable
        ' The end bound is exclusive and set to the day after FechaFin, so a FechaFin of day D at
        ' any time still takes every request of D. A Nothing or empty product code makes @p empty,
        ' and the (@p = '' OR ...) test then lets every product through. The outer join to the
        ' header adds the document text, the project name and the request's note as obs.
        Dim sql = "SELECT d.*, 'SC-' || CAST(d.numero_solicitud AS varchar(10)) AS documento, py.proyecto, s.observacion AS obs FROM (" & Detalle &
                  " WHERE a.fecha_solicitud >= @ini AND a.fecha_solicitud < @fin AND a.codigo_estado <> '05' AND (@p = '' OR b.codigo_producto = @p)) d " &
                  "JOIN compras_solicitud_cabecera s ON s.idsolicitud = d.idsolicitud LEFT JOIN proyecto py ON py.idproyecto = d.idproyecto"
        ' Nothing counts as False. With Resumen each line is joined to its lines on orders that
        ' are not annulled. A line in two orders comes out twice, one row per order. A line in no
        ' order keeps one row, with NULL numero_orden and cantidad_oc.
        If CBool(If(Resumen, False)) Then
            sql = "SELECT r.*, oc.numero_orden, oc.cantidad AS cantidad_oc, r.cantidad_solicitada AS cantidad_sc FROM (" & sql & ") r LEFT JOIN (SELECT x.idsolicitud, " &
                  "x.codigo_producto, x.cantidad, o.numero_orden FROM compras_orden_detalle x JOIN compras_orden_cabecera o ON o.idorden = x.idorden WHERE o.codigo_estado <> '05') oc " &
                  "ON oc.idsolicitud = r.idsolicitud AND oc.codigo_producto = r.codigo_producto"
        End If
        ' ORDER BY 1, 2 sorts by idsolicitud and codigo_producto in both shapes, because d.* and
        ' r.* start with Detalle's first two columns.
        Return Datos.Tabla(sql & " ORDER BY 1, 2", "@ini", FechaIni.Date, "@fin", FechaFin.Date.AddDays(1), "@p", CStr(If(Codigo_Producto, "")))
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones(ByVal IdSolicitud As Object, ByVal Filtro As String) As DataTable
        ' Filtro is appended after the id condition. Rows come grouped by product and in secuencia
        ' order, the order in which GrabarDetalles inserted them.
        Return Datos.Tabla("SELECT z.idsolicitud, z.codigo_producto, z.secuencia, z.partida, z.idalmacen, z.cantidad_solicitada, z.centro_costo, z.idproyecto, z.fecha_entrega, " &
                           "z.idcentrogestion, z.porcentaje, z.importe FROM compras_solicitud_detalle_distribucion z WHERE z.idsolicitud = @id" & Datos.Filtro(Filtro) &
                           " ORDER BY z.codigo_producto, z.secuencia", "@id", FilasCompras.Id(IdSolicitud))
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones_centrocosto(ByVal IdSolicitud As Object) As DataTable
        Return Listar_Todos_Detalles_Distribuciones(IdSolicitud, "")
    End Function

    Public Shared Function DistribucionCentroCostoPorCodigo(ByVal IdSolicitud As Object, ByVal Codigo_Producto As Object) As DataTable
        ' Doubling apostrophes keeps a product code that contains ' inside the quoted literal of
        ' the filter text.
        Return Listar_Todos_Detalles_Distribuciones(IdSolicitud, "z.codigo_producto = '" & CStr(Codigo_Producto).Replace("'", "''") & "'")
    End Function

    ''' <summary>The request with its lines and their distributions; an empty entity when none.</summary>
    Public Shared Function Obtener_Cabecera(ByVal IdSolicitud As Object) As Compra_Solicitud_BE
        ' When no header row matches, the caller gets a new, empty entity with no Detalles list
        ' instead of Nothing.
        Dim BE = Datos.Obtener(Of Compra_Solicitud_BE)("SELECT * FROM compras_solicitud_cabecera WHERE idsolicitud = @id", "@id", FilasCompras.Id(IdSolicitud))
        If BE Is Nothing Then Return New Compra_Solicitud_BE
        ' Distributions are read once for the whole request and then split per line in memory, so
        ' there is no query per line.
        Dim dist = Listar_Todos_Detalles_Distribuciones(BE.IdSolicitud, "")
        BE.Detalles = New List(Of Compra_Solicitud_BE.DetalleBE)
        For Each r As DataRow In Listar_Todos_Detalles(BE.IdSolicitud).Rows
            Dim d = Datos.Llenar(r, New Compra_Solicitud_BE.DetalleBE)
            d.Distribuciones = New List(Of Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE)
            ' Distributions belong to a line by product code alone; the apostrophe doubling keeps
            ' the Select expression well formed.
            For Each z In dist.Select("codigo_producto = '" & d.Codigo_Producto.Replace("'", "''") & "'")
                d.Distribuciones.Add(Datos.Llenar(z, New Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE))
            Next
            BE.Detalles.Add(d)
        Next
        Return BE
    End Function

    ''' <summary>The database's date and time (the screens take the working date from it).</summary>
    Public Shared Function Obtener_Fecha() As Date
        ' The value comes from the database server's clock, not the client's.
        Return CDate(Datos.Escalar("SELECT GETDATE()"))
    End Function

    ''' <summary>Inserts the request (next number; generated, 03, when no state is given) with its lines and distributions;
    ''' lines without their own distributions take the rows of TBDist with their product, and sends it to the first approver
    ''' of the rules for requests (the tray bandejaAprobacionSC), when there is one. Returns the new id.</summary>
    Public Shared Function Nuevo(ByVal BE As Compra_Solicitud_BE, ByVal TBDist As DataTable) As Integer
        ' All writes below, including the lines and the approver's tray, go through this one batch
        ' and are confirmed together at the end.
        Using l As New Datos.Lote()
            ' The audit record comes first so its id can be stored by the header insert.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' The request number is the highest existing number plus one, or 1 on an empty table.
            BE.Numero_Solicitud = CInt(l.Escalar("SELECT COALESCE(MAX(numero_solicitud), 0) + 1 FROM compras_solicitud_cabecera"))
            If String.IsNullOrEmpty(BE.Usuario_creacion) Then BE.Usuario_creacion = Datos.Usuario()
            ' A blank state becomes 03 (generated), just as a blank creator became the current
            ' user on the line above.
            If String.IsNullOrEmpty(BE.Codigo_Estado) Then BE.Codigo_Estado = "03"
            ' Valores builds the @ names from Campos, which keeps the column list and the value
            ' list in step; @empresa is added to the entity's parameters. The returned id is
            ' needed before GrabarDetalles, which keys every line on it.
            BE.IdSolicitud = l.Insertar("INSERT INTO compras_solicitud_cabecera (numero_solicitud, " & Campos & ", idempresa, idauditoria) VALUES (@Numero_Solicitud, " &
                                        Valores() & ", @empresa, @IdAuditoria)", Datos.DeBE(BE, "@empresa", Datos.IdEmpresa()))
            GrabarDetalles(l, BE, TBDist)
            ' Only the first column of the first approver row is used. With no row, the request is
            ' saved but never sent.
            Dim aprobador = New Aprobaciones_BL().traerUsuariosSolicitudes()
            If aprobador.Rows.Count > 0 Then Enviar(l, BE.IdSolicitud, CStr(aprobador.Rows(0)(0)))
            l.Confirmar()
        End Using
        Return BE.IdSolicitud
    End Function

    ''' <summary>
    ''' Updates the header from the same Campos list as Nuevo. Only when BE.Detalles is set does it
    ''' replace every line and distribution; a Nothing Detalles leaves the lines as they were.
    ''' Returns False, without reaching Confirmar, when no header has BE.IdSolicitud.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Compra_Solicitud_BE, ByVal TBDist As DataTable) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            Dim sets As New List(Of String)
            ' Example: idpersona becomes "idpersona = @idpersona"; Trim drops the space after each
            ' comma in Campos.
            For Each c In Campos.Split(","c)
                sets.Add(c.Trim() & " = @" & c.Trim())
            Next
            If l.Ejecutar("UPDATE compras_solicitud_cabecera SET " & String.Join(", ", sets) & ", idauditoria = @IdAuditoria WHERE idsolicitud = @IdSolicitud", Datos.DeBE(BE)) = 0 Then Return False
            If BE.Detalles IsNot Nothing Then
                ' Distributions are deleted before their lines, and GrabarDetalles then inserts
                ' both again, with secuencia restarting at 1.
                l.Ejecutar("DELETE FROM compras_solicitud_detalle_distribucion WHERE idsolicitud = @id", "@id", BE.IdSolicitud)
                l.Ejecutar("DELETE FROM compras_solicitud_detalle WHERE idsolicitud = @id", "@id", BE.IdSolicitud)
                GrabarDetalles(l, BE, TBDist)
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Const Campos As String = "idpersona, tipo_persona, fecha_solicitud, fecha_entrega, observacion, codigo_estado, codigo_moneda, area_trabajo, titulo_uso, tipo_cambio, " &
        "usuario_creacion, usuario_aprobador, idproyecto, idmodulo"

    Private Shared Function Valores() As String
        ' Example: "idpersona, tipo_persona" becomes "@idpersona, @tipo_persona".
        Return "@" & Campos.Replace(", ", ", @")
    End Function

    ''' <summary>
    ''' Writes each line and its distributions inside the batch of Nuevo or Actualiza, then fills
    ''' the header's delivery date when it is NULL. Does nothing when there are no lines.
    ''' </summary>
    Private Shared Sub GrabarDetalles(ByVal l As Datos.Lote, ByVal BE As Compra_Solicitud_BE, ByVal TBDist As DataTable)
        If BE.Detalles Is Nothing Then Return
        For Each d In BE.Detalles
            Dim dist As New List(Of Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE)
            If d.Distribuciones IsNot Nothing Then dist.AddRange(d.Distribuciones)
            ' A line's own distributions win. Only when it has none are the TBDist rows of the
            ' same product used, and a TBDist without a codigo_producto column is ignored.
            If dist.Count = 0 AndAlso TBDist IsNot Nothing AndAlso TBDist.Columns.Contains("codigo_producto") Then
                For Each r In TBDist.Select("codigo_producto = '" & d.Codigo_Producto.Replace("'", "''") & "'")
                    dist.Add(Datos.Llenar(r, New Compra_Solicitud_BE.DetalleBE.DetalleDistribucionBE))
                Next
            End If
            ' A screen that keeps the warehouse and delivery date on the line's distributions (Tran_Solicitud_Edit) gives the line them.
            If dist.Count > 0 AndAlso d.IdAlmacen = 0 Then d.IdAlmacen = dist(0).IdAlmacen
            ' A date before 1753, such as an unset Date (year 1), counts as missing and takes the
            ' first distribution's date.
            If dist.Count > 0 AndAlso d.Fecha_Entrega.Year < 1753 Then d.Fecha_Entrega = dist(0).Fecha_Entrega
            ' When the entity leaves them NULL, Flag_InAfecto becomes N and the line state 03;
            ' @sol carries the header id.
            l.Ejecutar("INSERT INTO compras_solicitud_detalle (idsolicitud, codigo_producto, descripcion_articulo, idalmacen, marca, flag_inafecto, cantidad_solicitada, obs_item, " &
                       "codigo_unimed, codigo_presentacion, precio_referencial, idpersona_proveedor_ref, cantidad_proforma, cantidad_atendida, centro_costo, importe_total, fecha_entrega, " &
                       "codigo_estado, partida, cuenta, tipo_compra) VALUES (@sol, @Codigo_Producto, @Descripcion_Articulo, @IdAlmacen, @Marca, COALESCE(@Flag_InAfecto, 'N'), " &
                       "@Cantidad_Solicitada, @Obs_Item, @Codigo_UniMed, @Codigo_Presentacion, @Precio_Referencial, @IdPersona_Proveedor_Ref, @Cantidad_Proforma, @Cantidad_Atendida, " &
                       "@Centro_costo, @Importe_total, @Fecha_Entrega, COALESCE(@Codigo_estado, '03'), @Partida, @Cuenta, @Tipo_compra)", Datos.DeBE(d, "@sol", BE.IdSolicitud))
            ' secuencia restarts for each line's distributions: three cost centres for one product
            ' get 1, 2 and 3.
            Dim n = 0
            For Each z In dist
                n += 1
                l.Ejecutar("INSERT INTO compras_solicitud_detalle_distribucion (idsolicitud, codigo_producto, secuencia, partida, idalmacen, cantidad_solicitada, centro_costo, idproyecto, " &
                           "fecha_entrega, idcentrogestion, porcentaje, importe) VALUES (@sol, @prod, @n, @Partida, @IdAlmacen, @Cantidad_Solicitada, @Centro_Costo, @IdProyecto, " &
                           "@Fecha_Entrega, @IdCentroGestion, @Porcentaje, @Importe)", Datos.DeBE(z, "@sol", BE.IdSolicitud, "@prod", d.Codigo_Producto, "@n", n))
            Next
        Next
        ' Only a header with no delivery date takes the latest line date; a date already set is
        ' kept. With no lines the subquery gives NULL, so the date stays NULL.
        l.Ejecutar("UPDATE compras_solicitud_cabecera SET fecha_entrega = (SELECT MAX(x.fecha_entrega) FROM compras_solicitud_detalle x WHERE x.idsolicitud = @id) " &
                   "WHERE idsolicitud = @id AND fecha_entrega IS NULL", "@id", BE.IdSolicitud)
    End Sub

    Public Shared Function Anula(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object) As Boolean
        ' Annulment sets the header and every line to 05, with both statements in Estado's batch.
        Return Estado(IdSolicitud, IdAuditoria, "ANULACION", "codigo_estado = '05'", "UPDATE compras_solicitud_detalle SET codigo_estado = '05' WHERE idsolicitud = @id")
    End Function

    ''' <summary>Sends the request to an approver (the request waits for them).</summary>
    Public Shared Sub envioAprobacion(ByVal IdSolicitud As Object, ByVal Codigo_Usuario As String)
        Using l As New Datos.Lote()
            ' Runs Enviar alone in its own batch, for a request that already exists.
            Enviar(l, FilasCompras.Id(IdSolicitud), Codigo_Usuario)
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>
    ''' Queues the request for one approver. It writes a tray row for document type 014, then a tray
    ''' detail at level 1 marked required, then marks the header as sent, not rejected, with that
    ''' approver. Nuevo calls it inside its own batch, and envioAprobacion wraps it in a new one.
    ''' </summary>
    Private Shared Sub Enviar(ByVal l As Datos.Lote, ByVal id As Integer, ByVal Codigo_Usuario As String)
        ' The tray row records the current user as sender, and its new id links the detail row
        ' below.
        Dim b = l.Insertar("INSERT INTO compras_bandeja (codigo_documento, iddocumento, usuario_envio) VALUES ('014', @id, @u)", "@id", id, "@u", Datos.Usuario())
        l.Ejecutar("INSERT INTO compras_bandeja_detalle (idbandeja, codigo_usuario, nivel, requerido) VALUES (@b, @u, 1, 'S')", "@b", b, "@u", Codigo_Usuario)
        l.Ejecutar("UPDATE compras_solicitud_cabecera SET usuario_aprobador = @u, flag_enviado = 'S', flag_rechazado = 'N' WHERE idsolicitud = @id", "@u", Codigo_Usuario, "@id", id)
    End Sub

    ''' <summary>Requests sent to this user, not yet approved nor rejected.</summary>
    Public Shared Function aprobacionesPedientesPorUsuario(ByVal Codigo_Usuario As String) As DataTable
        ' Pending for this approver means sent, neither approved nor rejected, and not annulled;
        ' oldest requests come first.
        Return Datos.Tabla(Lista & " AND a.usuario_aprobador = @u AND a.flag_enviado = 'S' AND a.flag_aprobado = 'N' AND a.flag_rechazado = 'N' AND a.codigo_estado <> '05' " &
                           "ORDER BY a.fecha_solicitud", "@u", Codigo_Usuario)
    End Function

    ''' <summary>Approved (flag_aprobado S, state 25) with the approver's note.</summary>
    Public Shared Function Aprueba(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object, ByVal Referencia As String) As Boolean
        ' COALESCE keeps an approver already set by Enviar and only falls back to the current user
        ' when there is none. Only lines still at 03 go to 25, so lines further along keep their
        ' state.
        If Not Estado(IdSolicitud, IdAuditoria, "APROBACION", "flag_aprobado = 'S', flag_rechazado = 'N', codigo_estado = '25', obs_aprobado = @ref, usuario_aprobador = COALESCE(usuario_aprobador, @u)",
                      "UPDATE compras_solicitud_detalle SET codigo_estado = '25' WHERE idsolicitud = @id AND codigo_estado = '03'", "@ref", Referencia, "@u", Datos.Usuario()) Then Return False
        ' Open tray entries (03) close as 25. This runs after the state change has been confirmed,
        ' outside its batch.
        Datos.Ejecutar("UPDATE compras_bandeja SET codigo_estado = '25' WHERE codigo_documento = '014' AND iddocumento = @id AND codigo_estado = '03'", "@id", FilasCompras.Id(IdSolicitud))
        Return True
    End Function

    Public Shared Function aprobarSC(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object) As Boolean
        Return Aprueba(IdSolicitud, IdAuditoria, "APROBADO DESDE LA BANDEJA")
    End Function

    ''' <summary>Rejected by the approver: not approved, rejected with the reason, back to 03.</summary>
    Public Shared Function desaprobarSC(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object, ByVal Observacion As String) As Boolean
        ' Lines are left untouched. flag_enviado goes back to N so the request can be sent again.
        If Not Estado(IdSolicitud, IdAuditoria, "DESAPROBACION", "flag_aprobado = 'N', flag_rechazado = 'S', flag_enviado = 'N', obs_rechazado = @obs, codigo_estado = '03'", Nothing, "@obs", Observacion) Then Return False
        ' Open tray entries (03) of this request are marked 30.
        Datos.Ejecutar("UPDATE compras_bandeja SET codigo_estado = '30' WHERE codigo_documento = '014' AND iddocumento = @id AND codigo_estado = '03'", "@id", FilasCompras.Id(IdSolicitud))
        Return True
    End Function

    ''' <summary>Received by purchasing (flag_recepcionado S) with the note.</summary>
    Public Shared Function Recepciona(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object, ByVal Referencia As String) As Boolean
        ' Only the reception flag and note change; approval and state stay as they are.
        Return Estado(IdSolicitud, IdAuditoria, "RECEPCION", "flag_recepcionado = 'S', obs_recepcionado = @ref", Nothing, "@ref", Referencia)
    End Function

    ''' <summary>Reception taken back: not received, not approved, back to 03.</summary>
    Public Shared Function Extorna(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object) As Boolean
        ' Also undoes approval: lines at 25 return to 03, and lines in any other state keep
        ' theirs.
        Return Estado(IdSolicitud, IdAuditoria, "EXTORNO", "flag_recepcionado = 'N', flag_aprobado = 'N', codigo_estado = '03'", "UPDATE compras_solicitud_detalle SET codigo_estado = '03' WHERE idsolicitud = @id AND codigo_estado = '25'")
    End Function

    ''' <summary>Sent again after a rejection, with the note.</summary>
    Public Shared Function ReEnvia(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object, ByVal Referencia As String) As Boolean
        ' Reopens the request for its current approver; unlike Enviar, it writes no tray row.
        Return Estado(IdSolicitud, IdAuditoria, "REENVIO", "flag_rechazado = 'N', flag_enviado = 'S', obs_reenviado = @ref", Nothing, "@ref", Referencia)
    End Function

    ''' <summary>Changes the state; CamposAdicionales is given SQL set on the same row, Sentencia given SQL run after it.</summary>
    Public Shared Function cambiaEstadoSC(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object, ByVal Codigo_Estado As String, ByVal Glosa As String, ByVal CamposAdicionales As String, ByVal Sentencia As String) As Boolean
        ' A blank or all-space Sentencia becomes Nothing, so Estado runs no second statement. @e
        ' is available to the set text and to Sentencia, along with @id and @aud.
        Return Estado(IdSolicitud, IdAuditoria, Glosa, "codigo_estado = @e" & Compra_Orden_BL.Adicionales(CamposAdicionales), If(String.IsNullOrEmpty(Sentencia) OrElse Sentencia.Trim() = "", Nothing, Sentencia), "@e", Codigo_Estado)
    End Function

    ''' <summary>Back to "total in orders" (or the state given) when an order made from it is reverted.</summary>
    Public Shared Function RetornarSCATotalEnOC(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object, ByVal Codigo_Estado As String, ByVal Glosa As String) As Boolean
        ' Only lines at 10 (attended) take the given state.
        Return Estado(IdSolicitud, IdAuditoria, Glosa, "codigo_estado = @e", "UPDATE compras_solicitud_detalle SET codigo_estado = @e WHERE idsolicitud = @id AND codigo_estado = '10'", "@e", Codigo_Estado)
    End Function

    ''' <summary>The request and all its lines attended (state 10).</summary>
    Public Shared Function atiendeSC(ByVal IdSolicitud As Object, ByVal Glosa As String) As Boolean
        ' Reads the header's own audit id, so callers only pass the request and the gloss.
        Dim aud = Datos.Escalar("SELECT idauditoria FROM compras_solicitud_cabecera WHERE idsolicitud = @id", "@id", FilasCompras.Id(IdSolicitud))
        ' Every line except annulled ones becomes 10.
        Return Estado(IdSolicitud, aud, Glosa, "codigo_estado = '10'", "UPDATE compras_solicitud_detalle SET codigo_estado = '10' WHERE idsolicitud = @id AND codigo_estado <> '05'")
    End Function

    Public Shared Function atenderItem(ByVal IdSolicitud As Object, ByVal Codigo_Producto As Object, ByVal Glosa As String) As Boolean
        Return Item(IdSolicitud, Codigo_Producto, Glosa, "10")
    End Function

    Public Shared Function liquidarItem(ByVal IdSolicitud As Object, ByVal Codigo_Producto As Object, ByVal Glosa As String) As Boolean
        ' Settled is state 40, set on the same path as atenderItem.
        Return Item(IdSolicitud, Codigo_Producto, Glosa, "40")
    End Function

    ''' <summary>Adds the quantities of a new order's lines (TB: idsolicitud, codigo_producto, idalmacen, cantidad) to the
    ''' request lines they come from; a line fully covered goes to 36 (total in orders), else 29.</summary>
    Public Shared Function cambiaEstadoItemSC(ByVal TB As DataTable) As Boolean
        ' Returns False without touching the database when the table or its idsolicitud column is
        ' missing.
        If TB Is Nothing OrElse Not TB.Columns.Contains("idsolicitud") Then Return False
        Dim n = 0
        Using l As New Datos.Lote()
            ' Rows with idsolicitud 0 or less are skipped.
            For Each r In TB.Select("idsolicitud > 0")
                ' The CASE sees cantidad_atendida before this update, which is why it adds @c
                ' itself. Example: requested 10 and attended 4, an order of 6 gives 10 and state
                ' 36, while an order of 3 gives 7 and state 29. The warehouse condition is added
                ' only when TB has idalmacen; otherwise every line of that product in the request
                ' is updated.
                n += l.Ejecutar("UPDATE compras_solicitud_detalle SET cantidad_atendida = cantidad_atendida + @c, codigo_estado = CASE WHEN cantidad_atendida + @c >= cantidad_solicitada " &
                                "THEN '36' ELSE '29' END WHERE idsolicitud = @id AND codigo_producto = @p" & If(TB.Columns.Contains("idalmacen"), " AND idalmacen = @alm", ""),
                                "@c", CDec(Val(r("cantidad").ToString())), "@id", CInt(r("idsolicitud")), "@p", CStr(r("codigo_producto")),
                                "@alm", If(TB.Columns.Contains("idalmacen"), CInt(Val(r("idalmacen").ToString())), 0))
            Next
            l.Confirmar()
        End Using
        ' True when at least one request line was updated.
        Return n > 0
    End Function

    ''' <summary>The request's state from its lines: every line in orders 36, some 29.</summary>
    Public Shared Function actualizaEstadoSC(ByVal IdSolicitud As Object) As Boolean
        ' Runs after cambiaEstadoItemSC. If no line is outside 36, 10, 40 or 05 the header becomes
        ' 36, else 29. Lines at 36 and 29 give 29, and lines at 36 and 05 give 36; a request with
        ' no lines also gets 36. Annulled or attended headers are not changed, and for them the
        ' result is False.
        Return Datos.Ejecutar("UPDATE compras_solicitud_cabecera SET codigo_estado = CASE WHEN NOT EXISTS (SELECT 1 FROM compras_solicitud_detalle d WHERE d.idsolicitud = @id " &
                              "AND d.codigo_estado NOT IN ('36', '10', '40', '05')) THEN '36' ELSE '29' END WHERE idsolicitud = @id AND codigo_estado NOT IN ('05', '10')",
                              "@id", FilasCompras.Id(IdSolicitud)) > 0
    End Function

    ''' <summary>
    ''' Sets the state of every line of the request with that product, whatever its warehouse, then
    ''' writes the audit movement. It returns False before auditing when no line matched, and it
    ''' runs as separate statements, without a Lote.
    ''' </summary>
    Private Shared Function Item(ByVal IdSolicitud As Object, ByVal Codigo_Producto As Object, ByVal Glosa As String, ByVal Codigo_Estado As String) As Boolean
        Dim id = FilasCompras.Id(IdSolicitud)
        Dim aud = CInt(Val(If(Datos.Escalar("SELECT idauditoria FROM compras_solicitud_cabecera WHERE idsolicitud = @id", "@id", id), 0)))
        If Datos.Ejecutar("UPDATE compras_solicitud_detalle SET codigo_estado = @e WHERE idsolicitud = @id AND codigo_producto = @p", "@e", Codigo_Estado, "@id", id, "@p", CStr(Codigo_Producto)) = 0 Then Return False
        ' The movement name is the first 50 characters of the gloss, and the full gloss goes along
        ' as its text.
        Datos.Auditar(aud, Left(Glosa, 50), Glosa)
        Return True
    End Function

    ' UPDATE of the header (Sets, with @id/@aud), then Sentencia (given or own SQL) in the same transaction, after a movement in the audit trail.
    Private Shared Function Estado(ByVal IdSolicitud As Object, ByVal IdAuditoria As Object, ByVal Glosa As String, ByVal Sets As String, ByVal Sentencia As String, ParamArray Mas() As Object) As Boolean
        Dim id = FilasCompras.Id(IdSolicitud)
        Using l As New Datos.Lote()
            ' A Nothing gloss names the movement MODIFICACION; names are trimmed and cut to 50
            ' characters. The returned id is written to the header as @aud.
            Dim aud = l.Auditar(FilasCompras.Id(IdAuditoria), Left(If(Glosa, "MODIFICACION").Trim(), 50), Glosa)
            ' Caller parameters come first and @id and @aud are appended, so Sets and Sentencia
            ' can use all of them; both statements get the same array.
            Dim p As New List(Of Object)(Mas)
            p.AddRange(New Object() {"@id", id, "@aud", aud})
            ' When no header row matches, it returns before Sentencia runs and before Confirmar is
            ' reached.
            If l.Ejecutar("UPDATE compras_solicitud_cabecera SET " & Sets & ", idauditoria = @aud WHERE idsolicitud = @id", p.ToArray()) = 0 Then Return False
            If Sentencia IsNot Nothing Then l.Ejecutar(Sentencia, p.ToArray())
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
