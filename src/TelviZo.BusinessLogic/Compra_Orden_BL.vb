' Reads and writes purchase and service orders and drives their approval. Nuevo and Actualiza use
' Fijados to choose the header columns the entity sets, then GrabarDetalles writes the lines and
' their distributions, all in one Datos.Lote confirmed at the end. Most state changes go through
' Estado, which records an audit movement and runs one UPDATE. Approval works through trays:
' envioAprobacion and envioAprobacionMultiple create a compras_bandeja with one
' compras_bandeja_detalle row per approver. aprobacionPorUsuarioOC, aprobarOC and desaprobarOC
' update those rows and trays alongside the order's state. The lists come from the Lista, Detalle
' and Distribucion SELECT constants, plus date conditions from Fechas and caller filters through
' Datos.Filtro.
Imports System.Collections.Generic

''' <summary>Purchase (013) and service (023) orders: header compras_orden_cabecera (alias a in the filters the screens
''' give), lines compras_orden_detalle, cost-centre distributions, unit distributions, progress, and the approval trays
''' (compras_bandeja) the orders are sent to.</summary>
Public Class Compra_Orden_BL

    ' The columns the order trays bind (Tran_Orden_Compra, Tran_Orden_Compra_List, bandejaAprobacion*); am is the
    ' creation movement of the order's audit trail (the filters use am.usuario); the order's area is the cost centre
    ' its screen's finder (Centro_Costo) gives.
    Friend Const Lista As String = "SELECT a.idorden, a.numero_orden, a.codigo_documento, d.abreviado AS tipo_documento, " &
        "d.abreviado || '-' || CAST(a.numero_orden AS varchar(10)) AS documento, a.fecha_emision, a.fecha_entrega, a.fecha_vencimiento, a.titulo_uso, " &
        "at.descripcion AS area_trabajo, pr.proyecto, a.idproyecto, a.idpersona, p.persona, a.idauditoria, a.codigo_moneda, m.abreviado AS mon, m.moneda, a.tipo_cambio, " &
        "(SELECT SUM(x.cantidad) FROM compras_orden_detalle x WHERE x.idorden = a.idorden) AS cantidad, " &
        "(SELECT SUM(x.cantidad_atendida) FROM compras_orden_detalle x WHERE x.idorden = a.idorden) AS cantidad_atendida, " &
        "a.importe_total - a.importe_impuesto AS importe_sin_igv, " &
        "CASE WHEN a.codigo_moneda = '01' THEN a.importe_total ELSE a.importe_total * a.tipo_cambio END AS importe_soles, " &
        "CASE WHEN a.codigo_moneda = '02' THEN a.importe_total ELSE a.importe_total / NULLIF(a.tipo_cambio, 0) END AS importe_dolares, " &
        "CASE WHEN a.codigo_moneda = '01' THEN a.importe_impuesto ELSE a.importe_impuesto * a.tipo_cambio END AS impuesto_soles, " &
        "CASE WHEN a.codigo_moneda = '02' THEN a.importe_impuesto ELSE a.importe_impuesto / NULLIF(a.tipo_cambio, 0) END AS impuesto_dolares, " &
        "a.flag_aprobado, a.codigo_estado, e.estado, am.usuario, am.usuario AS idusuario, a.usuario_aprobador AS aprobador, a.usuario_aprobador_ppto, " &
        "a.flag_ppto, DATEDIFF(day, GETDATE(), a.fecha_entrega) AS dias_restantes, a.obs_atendido, a.obs_cerrado, a.obs_rechazado, " &
        "a.flag_complementaria, COALESCE(a.nroordenorigen, '') AS NroOrdenOrigen, a.flag_sin_interface, a.mes_gasto AS mes_ppto, COALESCE(a.flag_comparativo, 'N') AS flag_comparativo, COALESCE(a.observacion, '') AS observacion, " &
        "a.flag_predistribuida, a.local_exterior, a.idbandeja, a.importe_total, a.importe_impuesto, a.idempresa, a.idtipo_costeo_importacion, a.porcentaje, " &
        "(SELECT MIN(al.almacen) FROM compras_orden_detalle x JOIN almacen al ON al.idalmacen = x.idalmacen WHERE x.idorden = a.idorden) AS almacen " &
        "FROM compras_orden_cabecera a LEFT JOIN documento d ON d.codigo_documento = a.codigo_documento LEFT JOIN persona p ON p.idpersona = a.idpersona " &
        "LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
        "LEFT JOIN centro_costo at ON CAST(at.idcc AS varchar(10)) = a.area_trabajo LEFT JOIN proyecto pr ON pr.idproyecto = a.idproyecto " &
        "LEFT JOIN auditoria_movimiento am ON am.idauditoria = a.idauditoria AND am.secuencia = 1 WHERE 1 = 1"

    Friend Const Detalle As String = "SELECT b.idorden, b.secuencia, b.codigo_producto, b.descripcion_articulo AS producto, b.descripcion_articulo, b.marca, b.flag_inafecto, " &
        "b.flag_acuerdo, b.flag_complementarios, b.flag_inventario, b.cantidad, b.precio_unitario, b.porc_descuento, b.importe_total, b.cantidad_atendida, " &
        "b.cantidad - b.cantidad_atendida AS cantidad_pendiente, b.importe_ajuste, b.obs, b.codigo_unimed, b.codigo_estado, b.idsolicitud, b.numero_solicitud, b.idproforma, " &
        "b.idalmacen, b.fecha_entrega, b.centro_costo, b.partida, b.cuenta, b.idmaquinaria, b.idproyecto, " &
        "(SELECT SUM(z.cantidad_solicitada) FROM compras_orden_detalle_distribucion z WHERE z.idorden = b.idorden AND z.codigo_producto = b.codigo_producto) AS cantidad_distribuida, " &
        "sd.cantidad_solicitada, sd.cantidad_atendida AS cantidad_atendida_solicitud, sc.idauditoria AS idauditoria_solicitud, al.abreviado, pr.codigo_barras, " &
        "(SELECT MAX(u.abreviado) FROM unidad_medida u WHERE u.codigo_unimed = b.codigo_unimed) AS abreviadoUM, " &
        "pr.categoria, pr.linea, pr.precio AS pvp, (SELECT MIN(c.codigo_compra) FROM producto_compra c WHERE c.codigo_producto = b.codigo_producto) AS codigo_compra, " &
        "(SELECT MAX(pa.descripcion) FROM partida pa WHERE pa.partida = b.partida) AS nombre_partida, CAST(NULL AS varchar(250)) AS titulo_uso, 0 AS idauditoria_proforma, " &
        "CAST(0 AS numeric(18,4)) AS cantidad_proforma, CAST(0 AS numeric(18,4)) AS cantidad_atendida_proforma, CAST(0 AS numeric(18,4)) AS cantidad_oc_solicitada, " &
        "CAST(0 AS numeric(18,4)) AS cantidad_oc_proformada, CAST(0 AS numeric(18,4)) AS gm, (SELECT o.codigo_moneda FROM compras_orden_cabecera o WHERE o.idorden = b.idorden) AS codigo_moneda FROM compras_orden_detalle b LEFT JOIN almacen al ON al.idalmacen = b.idalmacen " &
        "LEFT JOIN producto pr ON pr.codigo_producto = b.codigo_producto LEFT JOIN compras_solicitud_detalle sd ON sd.idsolicitud = b.idsolicitud AND sd.codigo_producto = b.codigo_producto AND sd.idalmacen = b.idalmacen " &
        "LEFT JOIN compras_solicitud_cabecera sc ON sc.idsolicitud = b.idsolicitud"

    Friend Const Distribucion As String = "SELECT z.idorden, z.codigo_producto, z.secuencia, z.partida, z.idalmacen, z.cantidad_solicitada, z.centro_costo, z.idproyecto, " &
        "z.fecha_entrega, z.idcentrogestion, z.porcentaje, z.importe FROM compras_orden_detalle_distribucion z WHERE z.idorden = @id"

    ''' <summary>Orders emitted between the dates (no date: all) that meet the given SQL filter over alias a.</summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String) As DataTable
        ' Fechas adds a condition only for each date given, but @ini and @fin are always bound, as
        ' Nothing when missing. The caller's filter is on alias a. Rows are sorted newest first,
        ' then by highest id.
        Return Datos.Tabla(Lista & Fechas("a.fecha_emision", FechaIni, FechaFin) & Datos.Filtro(Filtro) & " ORDER BY a.fecha_emision DESC, a.idorden DESC",
                           "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>The same list without the orders already in the import's table of purchases (column idorden); documento is the
    ''' order's number, as the import screen reads it (ImportacionesEdit.ClickOrden).</summary>
    Public Shared Function Listar_Todos_Cabecera_Impo(ByVal FechaIni As Object, ByVal FechaFin As Object, ByVal Filtro As String, ByVal Compras As DataTable) As DataTable
        ' The normal list is reused. documento is overwritten with the bare order number, so the
        ' document abbreviation is dropped.
        Dim dt = Listar_Todos_Cabecera(FechaIni, FechaFin, Filtro)
        For Each r As DataRow In dt.Rows
            r("documento") = CStr(r("numero_orden"))
        Next
        ' The edits are accepted here so the returned table carries no pending changes.
        dt.AcceptChanges()
        If Compras IsNot Nothing AndAlso Compras.Columns.Contains("idorden") Then
            ' dt.Select() returns an array, so rows can be deleted while looping. Each order whose
            ' idorden appears in Compras is marked deleted, and the next AcceptChanges removes it.
            ' Without an idorden column in Compras, every order stays.
            For Each r As DataRow In dt.Select()
                If Compras.Select("idorden = " & CInt(r("idorden"))).Length > 0 Then r.Delete()
            Next
            dt.AcceptChanges()
        End If
        Return dt
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdOrden As Object) As DataTable
        ' Detalle is filtered to the order inside subquery c and then joined to its header for the
        ' rate, supplier and tax data. A null incluye_impuesto reads 'N'. The payment method and
        ' the warehouse address come from scalar subqueries.
        Return Datos.Tabla("SELECT c.*, o.numero_orden, o.tipo_cambio, o.idpersona, COALESCE(o.incluye_impuesto, 'N') AS incluye_impuesto, o.porc_impuesto, o.nroordenorigen AS oc_origen, o.condicion_pago, " &
                           "(SELECT f.forma_pago FROM forma_pago f WHERE f.codigo_forpag = o.codigo_forpag) AS forma_pago, (SELECT COALESCE(a.direccion, '') FROM almacen a WHERE a.idalmacen = c.idalmacen) AS direccion_almacen FROM (" & Detalle & " WHERE b.idorden = @id) c JOIN compras_orden_cabecera o ON o.idorden = c.idorden ORDER BY c.secuencia", "@id", FilasCompras.Id(IdOrden))
    End Function

    ''' <summary>Lines of the order with that number; Filtro is given SQL over b (the header).</summary>
    Public Shared Function Listar_Todos_Detalles3(ByVal Numero_Orden As Object, ByVal Filtro As String) As DataTable
        ' The match is on numero_orden alone. Nuevo numbers each document type separately, so a
        ' 013 and a 023 order with the same number both return their lines.
        Return Datos.Tabla("SELECT c.*, b.codigo_estado AS estado_orden, b.idpersona FROM compras_orden_cabecera b JOIN (" & Detalle & ") c ON c.idorden = b.idorden " &
                           "WHERE b.numero_orden = @n" & Datos.Filtro(Filtro) & " ORDER BY c.secuencia", "@n", FilasCompras.Id(Numero_Orden))
    End Function

    ''' <summary>Lines of every order that meets the given filter over g (the header), with the order's data.</summary>
    Public Shared Function ListarDetalles(ByVal Filtro As String) As DataTable
        ' No parameters are bound, so Filtro must be literal SQL over g. Rows are sorted by order,
        ' then by line.
        Return Datos.Tabla("SELECT c.*, g.numero_orden, g.codigo_documento, g.fecha_emision, g.codigo_moneda, p.persona FROM compras_orden_cabecera g " &
                           "JOIN (" & Detalle & ") c ON c.idorden = g.idorden LEFT JOIN persona p ON p.idpersona = g.idpersona WHERE 1 = 1" & Datos.Filtro(Filtro) &
                           " ORDER BY g.idorden, c.secuencia")
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones(ByVal IdOrden As Object, ByVal Filtro As String) As DataTable
        ' The caller's filter is appended after Distribucion's @id condition. Rows are sorted by
        ' product, then by secuencia.
        Return Datos.Tabla(Distribucion & Datos.Filtro(Filtro) & " ORDER BY z.codigo_producto, z.secuencia", "@id", FilasCompras.Id(IdOrden))
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones_centrocosto(ByVal IdOrden As Object) As DataTable
        ' An empty filter returns every distribution of the order.
        Return Listar_Todos_Detalles_Distribuciones(IdOrden, "")
    End Function

    ''' <summary>The order's foreign-purchase criteria (idcriterio, criterio, observacion, flag_impresion), as CriteriosExteriorOC leaves them.</summary>
    Public Shared Function Listar_Criterios(ByVal IdOrden As Object) As DataTable
        ' The LEFT JOIN keeps criteria with no matching criterios_exterior row; their criterio is
        ' null.
        Return Datos.Tabla("SELECT c.idcriterio, x.criterio, c.observacion, c.flag_impresion FROM compras_orden_criterio c LEFT JOIN criterios_exterior x ON x.idcriterio = c.idcriterio " &
                           "WHERE c.idorden = @id ORDER BY x.criterio", "@id", FilasCompras.Id(IdOrden))
    End Function

    ''' <summary>The order with its lines (and their distributions), criteria and progress; an empty entity when none.</summary>
    Public Shared Function Obtener_Cabecera(ByVal IdOrden As Object) As Compra_Orden_BE
        ' The entity is built first, so a missing order returns an empty entity with defaults
        ' rather than Nothing.
        Dim BE As New Compra_Orden_BE
        Dim dt = Datos.Tabla("SELECT * FROM compras_orden_cabecera WHERE idorden = @id", "@id", FilasCompras.Id(IdOrden))
        If dt.Rows.Count = 0 Then Return BE
        Datos.Llenar(dt.Rows(0), BE)
        ' All distributions are read once and matched to lines in memory below, instead of one
        ' query per line.
        Dim dist = Listar_Todos_Detalles_Distribuciones(BE.IdOrden, "")
        BE.Detalles = New List(Of Compra_Orden_BE.DetalleBE)
        For Each r As DataRow In Listar_Todos_Detalles(BE.IdOrden).Rows
            Dim d = Datos.Llenar(r, New Compra_Orden_BE.DetalleBE)
            ' These three are set by hand because the property names differ from the columns:
            ' importe_total goes to Precio_Total, flag_complementarios to Flag_complementario, and
            ' idmaquinaria to Idmquinaria. DBNull becomes Nothing or 0.
            d.Precio_Total = CDec(r("importe_total"))
            d.Flag_complementario = If(IsDBNull(r("flag_complementarios")), Nothing, CStr(r("flag_complementarios")))
            d.Idmquinaria = If(IsDBNull(r("idmaquinaria")), 0, CInt(r("idmaquinaria")))
            d.Distribuciones = New List(Of Compra_Orden_BE.DetalleBE.DetalleDistribucionBE)
            ' A line's distributions are the rows with its product and warehouse. Quotes in the
            ' code are doubled for the DataTable filter, so O'K becomes O''K. idalmacen is added
            ' as a number.
            For Each z In dist.Select("codigo_producto = '" & d.Codigo_Producto.Replace("'", "''") & "' AND idalmacen = " & d.idalmacen)
                d.Distribuciones.Add(Datos.Llenar(z, New Compra_Orden_BE.DetalleBE.DetalleDistribucionBE))
            Next
            BE.Detalles.Add(d)
        Next
        ' Criteria and progress are read straight into entity lists, with progress sorted by date.
        BE.criterios = Datos.Lista(Of Compra_Orden_BE.CriteriosExterior_BE)("SELECT idorden, idcriterio, observacion, flag_impresion FROM compras_orden_criterio WHERE idorden = @id", "@id", BE.IdOrden)
        BE.avances = Datos.Lista(Of Compra_Orden_BE.Avance_BE)("SELECT idorden, fecha, porcentaje, importe_total, obs FROM compras_orden_avance WHERE idorden = @id ORDER BY fecha", "@id", BE.IdOrden)
        Return BE
    End Function

    ''' <summary>Units per shop (branch) of each product of the order (pre-distribution).</summary>
    Public Shared Function Obtener_Dist_Tienda(ByVal IdOrden As Object) As DataTable
        ' sku repeats codigo_producto under a second name. Rows are sorted by product, then by
        ' branch.
        Return Datos.Tabla("SELECT t.idorden, t.codigo_producto, t.codigo_producto AS sku, t.idsucursal, s.sucursal, s.abreviado, t.cantidad FROM compras_orden_dist_tienda t " &
                           "LEFT JOIN m_sucursales s ON s.idsucursal = t.idsucursal WHERE t.idorden = @id ORDER BY t.codigo_producto, t.idsucursal", "@id", FilasCompras.Id(IdOrden))
    End Function

    ''' <summary>Inserts the order (numbered next in its document type) with its lines and distributions; returns its id.
    ''' Lines without their own distributions take the rows of TBDist with their product and warehouse.</summary>
    Public Shared Function Nuevo(ByVal BE As Compra_Orden_BE, ByVal TBDist As DataTable, ByVal BE_ADJ As Adjuntar_BE) As Integer
        Using l As New Datos.Lote()
            ' The returned audit id replaces the entity's, so the INSERT's @IdAuditoria binds it.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "CREACION")
            ' An order with no document type is stored as '013'.
            If BE.Codigo_documento Is Nothing Then BE.Codigo_documento = "013"
            If BE_ADJ IsNot Nothing Then BE.idadjuntar = BE_ADJ.IdAdjuntar
            ' The number is the highest numero_orden of that document type plus one: 013 orders up
            ' to 120 give 121, and 023 orders count separately. It is always recomputed, whatever
            ' the entity held.
            BE.Numero_Orden = CInt(l.Escalar("SELECT COALESCE(MAX(numero_orden), 0) + 1 FROM compras_orden_cabecera WHERE codigo_documento = @d", "@d", BE.Codigo_documento))
            ' Only the columns the entity sets are written, so unset fields take the table's
            ' defaults.
            Dim cols = Fijados(BE)
            ' The column list and the parameter list come from the same cols: [idpersona,
            ' fecha_emision] gives "(idpersona, fecha_emision, ...) VALUES (@idpersona,
            ' @fecha_emision, ...)". The creator and the company come from Datos, not from the
            ' entity.
            BE.IdOrden = l.Insertar("INSERT INTO compras_orden_cabecera (" & String.Join(", ", cols) & ", numero_orden, codigo_documento, usuario_creador, idempresa, idauditoria) VALUES (" &
                                    String.Join(", ", cols.Select(Function(c) "@" & c)) & ", @Numero_Orden, @Codigo_documento, @usuario, @empresa, @IdAuditoria)",
                                    Datos.DeBE(BE, "@usuario", Datos.Usuario(), "@empresa", Datos.IdEmpresa()))
            ' Lines follow the header because they need BE.IdOrden.
            GrabarDetalles(l, BE, TBDist)
            l.Confirmar()
        End Using
        Return BE.IdOrden
    End Function

    Public Shared Function Actualiza(ByVal BE As Compra_Orden_BE, ByVal TBDist As DataTable, ByVal BE_ADJ As Adjuntar_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' An attachment replaces the stored one only when its id is above 0.
            If BE_ADJ IsNot Nothing AndAlso BE_ADJ.IdAdjuntar > 0 Then BE.idadjuntar = BE_ADJ.IdAdjuntar
            Dim sets As New List(Of String)
            ' Columns are chosen as in Nuevo: a field left Nothing is not in the SET, so its
            ' stored value stays.
            For Each c In Fijados(BE)
                sets.Add(c & " = @" & c)
            Next
            ' When no row is updated, false is returned before Confirmar, and the lines are not
            ' touched.
            If l.Ejecutar("UPDATE compras_orden_cabecera SET " & String.Join(", ", sets) & ", idauditoria = @IdAuditoria WHERE idorden = @IdOrden", Datos.DeBE(BE)) = 0 Then Return False
            ' Lines are replaced only when the entity carries a list. Nothing keeps the stored
            ' lines and distributions; an empty list deletes them all.
            If BE.Detalles IsNot Nothing Then
                ' Distributions are deleted first, then lines, so GrabarDetalles numbers
                ' distributions from an empty table.
                l.Ejecutar("DELETE FROM compras_orden_detalle_distribucion WHERE idorden = @id", "@id", BE.IdOrden)
                l.Ejecutar("DELETE FROM compras_orden_detalle WHERE idorden = @id", "@id", BE.IdOrden)
                GrabarDetalles(l, BE, TBDist)
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    ' Header columns written from the entity's properties of the same name.
    Private Const Campos As String = "idpersona, tipo_persona, fecha_emision, fecha_entrega, fecha_vencimiento, codigo_forpag, codigo_moneda, condicion_pago, direccion_entrega, " &
        "tipo_cambio, porc_impuesto, importe_subtotal, importe_inafecto, importe_descuento, importe_impuesto, importe_total, importe_ajuste, importe_descuento_global, " &
        "porc_retencion, importe_retencion, importe_percepcion, observacion, incluye_impuesto, local_exterior, nroordenorigen, idorden_origen, titulo_uso, area_trabajo, " &
        "idproyecto, mes_gasto, codigo_estado, flag_sin_interface, flag_comparativo, flag_complementaria, flag_predistribuida, porcentaje, idtipo_costeo_importacion, " &
        "idtipo_embarque, idadjuntar, referencia, solicitante"

    ' The header columns whose field the entity sets: one left Nothing (or an unset date) keeps the column's default or stored value
    ' (the order's flags, which the trays read as 'S'/'N').
    Private Shared Function Fijados(ByVal BE As Compra_Orden_BE) As List(Of String)
        ' DeBE gives name/value pairs such as {"@idpersona", 12, "@fecha_entrega", <default Date>,
        ' ...}. The loop reads each name at even index i and its value at i + 1.
        Dim p = Datos.DeBE(BE)
        Dim nulos As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To p.Length - 2 Step 2
            ' A Nothing value, or a date whose year is under 1753, marks the property as unset.
            ' Substring(1) drops the @ so the name can be compared with a column name. The
            ' HashSet's comparer ignores case.
            If p(i + 1) Is Nothing OrElse (TypeOf p(i + 1) Is Date AndAlso CDate(p(i + 1)).Year < 1753) Then nulos.Add(CStr(p(i)).Substring(1))
        Next
        ' The result keeps Campos's order. A column whose property DeBE does not yield at all is
        ' still kept, so each name in Campos needs a matching property.
        Return Campos.Split(","c).Select(Function(c) c.Trim()).Where(Function(c) Not nulos.Contains(c)).ToList()
    End Function

    Private Shared Sub GrabarDetalles(ByVal l As Datos.Lote, ByVal BE As Compra_Orden_BE, ByVal TBDist As DataTable)
        If BE.Detalles Is Nothing Then Return
        ' secuencia restarts at 1 on every save and follows the list's order.
        Dim sec = 0
        For Each d In BE.Detalles
            sec += 1
            ' In SQL, null flags default: inafecto, acuerdo and complementario to 'N', inventario
            ' to 'S', and the line state to '03'. Precio_Total fills importe_total and Idmquinaria
            ' fills idmaquinaria.
            l.Ejecutar("INSERT INTO compras_orden_detalle (idorden, secuencia, codigo_producto, descripcion_articulo, marca, flag_inafecto, flag_acuerdo, flag_complementarios, " &
                       "flag_inventario, cantidad, precio_unitario, porc_descuento, importe_total, cantidad_atendida, importe_ajuste, obs, codigo_unimed, codigo_estado, idsolicitud, " &
                       "numero_solicitud, idproforma, idalmacen, fecha_entrega, centro_costo, partida, cuenta, idmaquinaria, idproyecto) VALUES (@orden, @sec, @Codigo_Producto, " &
                       "@Descripcion_Articulo, @Marca, COALESCE(@Flag_Inafecto, 'N'), COALESCE(@Flag_acuerdo, 'N'), COALESCE(@Flag_complementario, 'N'), COALESCE(@flag_inventario, 'S'), " &
                       "@Cantidad, @Precio_Unitario, @Porc_Descuento, @Precio_Total, @Cantidad_Atendida, @Importe_Ajuste, @Obs, @Codigo_UniMed, COALESCE(@Codigo_Estado, '03'), " &
                       "@IdSolicitud, @Numero_solicitud, @IdProforma, @idalmacen, @fecha_entrega, @Centro_costo, @Partida, @Cuenta, @Idmquinaria, @idproyecto)",
                       Datos.DeBE(d, "@orden", BE.IdOrden, "@sec", sec))
            Dim dist As New List(Of Compra_Orden_BE.DetalleBE.DetalleDistribucionBE)
            ' The distributions are copied into a new list, so rows added from TBDist do not
            ' change the entity's own list.
            If d.Distribuciones IsNot Nothing Then dist.AddRange(d.Distribuciones)
            ' TBDist is used only for a line with no distributions of its own, and only when it
            ' has both the codigo_producto and the idalmacen columns.
            If dist.Count = 0 AndAlso TBDist IsNot Nothing AndAlso TBDist.Columns.Contains("codigo_producto") AndAlso TBDist.Columns.Contains("idalmacen") Then
                For Each r In TBDist.Select("codigo_producto = '" & d.Codigo_Producto.Replace("'", "''") & "' AND idalmacen = " & d.idalmacen)
                    dist.Add(Datos.Llenar(r, New Compra_Orden_BE.DetalleBE.DetalleDistribucionBE))
                Next
            End If
            ' Distribution numbering continues after the rows already stored for this order and
            ' product. Two lines with the same product in different warehouses therefore share one
            ' sequence: two rows already stored make the next one 3.
            Dim n = CInt(l.Escalar("SELECT COUNT(*) FROM compras_orden_detalle_distribucion WHERE idorden = @id AND codigo_producto = @p", "@id", BE.IdOrden, "@p", d.Codigo_Producto))
            For Each z In dist
                n += 1
                ' idalmacen is always the line's warehouse (@alm), not a value taken from the
                ' distribution.
                l.Ejecutar("INSERT INTO compras_orden_detalle_distribucion (idorden, codigo_producto, secuencia, partida, idalmacen, cantidad_solicitada, centro_costo, idproyecto, " &
                           "fecha_entrega, idcentrogestion, porcentaje, importe) VALUES (@orden, @prod, @n, @Partida, @alm, @Cantidad_Solicitada, @Centro_Costo, @IdProyecto, " &
                           "@Fecha_Entrega, @IdCentroGestion, @Porcentaje, @Importe)", Datos.DeBE(z, "@orden", BE.IdOrden, "@prod", d.Codigo_Producto, "@n", n, "@alm", d.idalmacen))
            Next
        Next
    End Sub

    ''' <summary>Changes the order's state; CamposAdicionales is given SQL (e.g. "obs_atendido='...'") set on the same row.</summary>
    Public Shared Function cambiaEstadoOC(ByVal IdOrden As Object, ByVal IdAuditoria As Object, ByVal Codigo_Estado As String, ByVal Glosa As String, ByVal CamposAdicionales As String) As Boolean
        ' Adicionales adds the extra SET text after ", ", so "obs_atendido='X'" becomes ",
        ' obs_atendido='X'". Estado binds @id and @aud and records Glosa as the audit movement.
        Return Estado("UPDATE compras_orden_cabecera SET codigo_estado = @e" & Adicionales(CamposAdicionales) & ", idauditoria = @aud WHERE idorden = @id", IdOrden, IdAuditoria, Glosa, "@e", Codigo_Estado)
    End Function

    ''' <summary>Annuls the order and its lines (state 05).</summary>
    Public Shared Function Anula(ByVal IdOrden As Object, ByVal IdAuditoria As Object, ByVal Documento As Object) As Boolean
        Using l As New Datos.Lote()
            ' The audit movement is written before the update, with text naming the document.
            Dim aud = l.Auditar(FilasCompras.Id(IdAuditoria), "ANULACION", "ANULACION DE " & CStr(If(Documento, "")))
            ' Only an order not yet in state '05' is annulled. An order already annulled returns
            ' false, and Confirmar is not reached.
            If l.Ejecutar("UPDATE compras_orden_cabecera SET codigo_estado = '05', idauditoria = @aud WHERE idorden = @id AND codigo_estado <> '05'", "@aud", aud, "@id", FilasCompras.Id(IdOrden)) = 0 Then Return False
            ' All of the order's lines take state '05' along with the header.
            l.Ejecutar("UPDATE compras_orden_detalle SET codigo_estado = '05' WHERE idorden = @id", "@id", FilasCompras.Id(IdOrden))
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Annulled from an approval tray: the order and its open trays.</summary>
    Public Shared Function anularOC(ByVal IdOrden As Object, ByVal IdAuditoria As Object) As Boolean
        ' The order's open trays ('03'), under either order type, go to '05' in a separate
        ' statement before Anula opens its batch.
        Datos.Ejecutar("UPDATE compras_bandeja SET codigo_estado = '05' WHERE iddocumento = @id AND codigo_documento IN ('013', '023') AND codigo_estado = '03'", "@id", FilasCompras.Id(IdOrden))
        Return Anula(IdOrden, IdAuditoria, "BANDEJA DE APROBACION")
    End Function

    ''' <summary>Approves the order (flag_aprobado S, state 25, who approved and the note).</summary>
    Public Shared Function Aprueba(ByVal IdOrden As Object, ByVal IdAuditoria As Object, ByVal Referencia As String) As Boolean
        ' Estado records the APROBACION movement. Annulled orders are not matched, which gives
        ' false. The approver recorded is Datos.Usuario().
        Return Estado("UPDATE compras_orden_cabecera SET flag_aprobado = 'S', codigo_estado = '25', obs_aprobado = @ref, usuario_aprobacion = @u, idauditoria = @aud " &
                      "WHERE idorden = @id AND codigo_estado <> '05'", IdOrden, IdAuditoria, "APROBACION", "@ref", Referencia, "@u", Datos.Usuario())
    End Function

    Public Shared Function aprobarOC(ByVal IdOrden As Object, ByVal IdAuditoria As Object) As Boolean
        ' Trays move to '25' only after the order itself is approved.
        If Not Aprueba(IdOrden, IdAuditoria, "APROBADO DESDE LA BANDEJA") Then Return False
        Datos.Ejecutar("UPDATE compras_bandeja SET codigo_estado = '25' WHERE iddocumento = @id AND codigo_documento IN ('013', '023') AND codigo_estado = '03'", "@id", FilasCompras.Id(IdOrden))
        Return True
    End Function

    ''' <summary>Budget approval: flag_ppto S and the order's budget tray closed.</summary>
    Public Shared Function aprobarOCPPTO(ByVal IdOrden As Object, ByVal IdAuditoria As Object) As Boolean
        ' Only flag_ppto and the audit id change; the order's codigo_estado stays.
        If Not Estado("UPDATE compras_orden_cabecera SET flag_ppto = 'S', idauditoria = @aud WHERE idorden = @id", IdOrden, IdAuditoria, "APROBACION PPTO") Then Return False
        ' The current user's row is marked approved in every 'PP' tray of this order, and the open
        ' 'PP' trays then move to '25'. The order's 013/023 trays are not touched.
        Datos.Ejecutar("UPDATE compras_bandeja_detalle SET flag_aprobado = 'S', fecha_aprobacion = CURRENT_TIMESTAMP WHERE codigo_usuario = @u AND idbandeja IN " &
                       "(SELECT idbandeja FROM compras_bandeja WHERE iddocumento = @id AND codigo_documento = 'PP')", "@u", Datos.Usuario(), "@id", FilasCompras.Id(IdOrden))
        Datos.Ejecutar("UPDATE compras_bandeja SET codigo_estado = '25' WHERE iddocumento = @id AND codigo_documento = 'PP' AND codigo_estado = '03'", "@id", FilasCompras.Id(IdOrden))
        Return True
    End Function

    ''' <summary>Rejected from a tray: back to state 03 (generated), not approved, with the reason; its trays are closed.</summary>
    Public Shared Function desaprobarOC(ByVal IdOrden As Object, ByVal IdAuditoria As Object, ByVal Referencia As String) As Boolean
        ' Rejection clears flag_aprobado, sets flag_rechazado, stores the reason and returns the
        ' order to '03'. Annulled orders are not matched.
        If Not Estado("UPDATE compras_orden_cabecera SET flag_aprobado = 'N', flag_rechazado = 'S', obs_rechazado = @ref, codigo_estado = '03', idauditoria = @aud " &
                      "WHERE idorden = @id AND codigo_estado <> '05'", IdOrden, IdAuditoria, "DESAPROBACION", "@ref", Referencia) Then Return False
        ' Open ('03') and approved ('25') trays of the order both go to '30'.
        Datos.Ejecutar("UPDATE compras_bandeja SET codigo_estado = '30' WHERE iddocumento = @id AND codigo_documento IN ('013', '023') AND codigo_estado IN ('03', '25')", "@id", FilasCompras.Id(IdOrden))
        Return True
    End Function

    ''' <summary>Sends the order to one approver: a tray with that user, the order waits (29) for them.</summary>
    Public Shared Sub envioAprobacion(ByVal IdOrden As Object, ByVal Codigo_Usuario As String, ByVal IdAuditoria As Object)
        ' The tray, its single approver row, the audit movement and the header update are all
        ' written in one batch.
        Dim id = FilasCompras.Id(IdOrden)
        Using l As New Datos.Lote()
            ' The tray carries the order's own document type, or '013' when the lookup returns
            ' nothing.
            Dim doc = CStr(If(l.Escalar("SELECT codigo_documento FROM compras_orden_cabecera WHERE idorden = @id", "@id", id), "013"))
            ' The sender is the current user. The new tray id b links the detail row and the
            ' header.
            Dim b = l.Insertar("INSERT INTO compras_bandeja (codigo_documento, iddocumento, usuario_envio) VALUES (@d, @id, @u)", "@d", doc, "@id", id, "@u", Datos.Usuario())
            ' There is a single approver, at level 1 and required 'S'.
            l.Ejecutar("INSERT INTO compras_bandeja_detalle (idbandeja, codigo_usuario, nivel, requerido) VALUES (@b, @u, 1, 'S')", "@b", b, "@u", Codigo_Usuario)
            Dim aud = l.Auditar(FilasCompras.Id(IdAuditoria), "ENVIO A APROBACION", Codigo_Usuario)
            ' The header records this approver, the tray, aprobador_multiple 'N' and state '29',
            ' which is what aprobacionesPedientesPorUsuario lists.
            l.Ejecutar("UPDATE compras_orden_cabecera SET usuario_aprobador = @u, idbandeja = @b, aprobador_multiple = 'N', codigo_estado = '29', idauditoria = @aud WHERE idorden = @id",
                       "@u", Codigo_Usuario, "@b", b, "@aud", aud, "@id", id)
            l.Confirmar()
        End Using
    End Sub

    ''' <summary>Sends the order's budget to a user for approval (tray PP).</summary>
    Public Shared Function envioAprobacionPPTO(ByVal IdOrden As Object, ByVal Codigo_Usuario As String) As Boolean
        Dim id = FilasCompras.Id(IdOrden)
        Using l As New Datos.Lote()
            ' Budget trays use codigo_documento 'PP' instead of the order's type.
            Dim b = l.Insertar("INSERT INTO compras_bandeja (codigo_documento, iddocumento, usuario_envio) VALUES ('PP', @id, @u)", "@id", id, "@u", Datos.Usuario())
            l.Ejecutar("INSERT INTO compras_bandeja_detalle (idbandeja, codigo_usuario, nivel, requerido) VALUES (@b, @u, 1, 'S')", "@b", b, "@u", Codigo_Usuario)
            ' flag_ppto returns to 'N', so aprobacionesPedientesPorUsuarioPPTO lists the order for
            ' that user. When no order matches, false is returned before Confirmar. No audit
            ' movement is recorded here.
            If l.Ejecutar("UPDATE compras_orden_cabecera SET usuario_aprobador_ppto = @u, flag_ppto = 'N' WHERE idorden = @id", "@u", Codigo_Usuario, "@id", id) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Sends the document to the approvers chosen (table with codigo_usuario, requerido, nivel) under the rule
    ''' Idaprobacion: a new tray with one row per approver.</summary>
    Public Shared Function envioAprobacionMultiple(ByVal Codigo_Documento As String, ByVal IdOrden As Object, ByVal IdAprobacion As Object, ByVal IdAuditoria As Object, ByVal Usuarios As DataTable) As Boolean
        Dim id = FilasCompras.Id(IdOrden)
        ' With no approvers, nothing is created and false is returned.
        If Usuarios Is Nothing OrElse Usuarios.Rows.Count = 0 Then Return False
        Using l As New Datos.Lote()
            ' The tray stores the approval rule IdAprobacion and the sender.
            Dim b = l.Insertar("INSERT INTO compras_bandeja (codigo_documento, iddocumento, idaprobacion, usuario_envio) VALUES (@d, @id, @a, @u)",
                               "@d", Codigo_Documento, "@id", id, "@a", FilasCompras.Id(IdAprobacion), "@u", Datos.Usuario())
            For Each r As DataRow In Usuarios.Rows
                ' nivel is 1 when the table has no such column, and Val reads an empty value as 0.
                ' requerido takes the first character of its value, so "SI" gives "S"; it is 'S'
                ' when the column is missing or null.
                l.Ejecutar("INSERT INTO compras_bandeja_detalle (idbandeja, codigo_usuario, nivel, requerido) VALUES (@b, @u, @n, @r)", "@b", b, "@u", r("codigo_usuario"),
                           "@n", If(Usuarios.Columns.Contains("nivel"), CInt(Val(r("nivel").ToString())), 1),
                           "@r", If(Usuarios.Columns.Contains("requerido") AndAlso Not IsDBNull(r("requerido")), Left(CStr(r("requerido")), 1), "S"))
            Next
            Dim aud = l.Auditar(FilasCompras.Id(IdAuditoria), "ENVIO A APROBACION MULTIPLE")
            ' Only the two order types point their header at the new tray. Other document types
            ' get the tray and its approvers but no header update.
            If Codigo_Documento = "013" OrElse Codigo_Documento = "023" Then
                l.Ejecutar("UPDATE compras_orden_cabecera SET idbandeja = @b, aprobador_multiple = 'S', idauditoria = @aud WHERE idorden = @id", "@b", b, "@aud", aud, "@id", id)
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>The approvers of the tray by level: who, whether required, whether and when they approved.</summary>
    Public Shared Function rutaAprobacion(ByVal IdBandeja As Object) As DataTable
        ' Levels ascend, with users sorted by code within a level. secuencia repeats nivel.
        Return Datos.Tabla("SELECT d.idbandeja, d.nivel, d.nivel AS secuencia, d.codigo_usuario, u.nombre AS usuario, u.nombre, d.requerido, d.flag_aprobado, d.fecha_aprobacion, d.obs FROM compras_bandeja_detalle d " &
                           "LEFT JOIN usuario u ON u.codigo_usuario = d.codigo_usuario WHERE d.idbandeja = @b ORDER BY d.nivel, d.codigo_usuario", "@b", FilasCompras.Id(IdBandeja))
    End Function

    ''' <summary>The approvers (user -> level) of the next level above Nivel that still has to approve; Nothing when none.</summary>
    Public Shared Function buscaAprobadorSuperior(ByVal IdBandeja As Object, ByVal Nivel As Object, ByVal Incluir_Aprobados As Boolean) As Hashtable
        ' The lowest level above Nivel is chosen, and all its approvers are returned. When
        ' Incluir_Aprobados is false, flag_aprobado limits only the choice of level, and approved
        ' users at that level are still returned. With levels 1 to 3, level 2 fully approved and
        ' Nivel 1, the result is level 3 when approved rows are excluded and level 2 otherwise.
        Dim dt = Datos.Tabla("SELECT codigo_usuario, nivel FROM compras_bandeja_detalle WHERE idbandeja = @b AND nivel = (SELECT MIN(nivel) FROM compras_bandeja_detalle " &
                             "WHERE idbandeja = @b AND nivel > @n" & If(Incluir_Aprobados, "", " AND flag_aprobado = 'N'") & ")", "@b", FilasCompras.Id(IdBandeja), "@n", FilasCompras.Id(Nivel))
        ' When no higher level exists, the result is Nothing rather than an empty Hashtable.
        If dt.Rows.Count = 0 Then Return Nothing
        Dim h As New Hashtable
        For Each r As DataRow In dt.Rows
            ' Keys are user codes, so a user listed twice at the level keeps one entry.
            h(CStr(r("codigo_usuario"))) = CInt(r("nivel"))
        Next
        Return h
    End Function

    ''' <summary>The current user approves their step of the tray; when Requeridos is given (no level above is left) and every
    ''' required approver has approved, the order is approved.</summary>
    Public Shared Sub aprobacionPorUsuarioOC(ByVal IdBandeja As Object, ByVal IdOrden As Object, ByVal IdAuditoria As Object, ByVal Requeridos As Object)
        Dim b = FilasCompras.Id(IdBandeja)
        ' Every row of the current user in this tray is marked approved, whatever its level.
        Datos.Ejecutar("UPDATE compras_bandeja_detalle SET flag_aprobado = 'S', fecha_aprobacion = CURRENT_TIMESTAMP WHERE idbandeja = @b AND codigo_usuario = @u", "@b", b, "@u", Datos.Usuario())
        ' Without Requeridos (Nothing or DBNull), only the user's own step is recorded.
        If Requeridos Is Nothing OrElse IsDBNull(Requeridos) Then Return
        ' The order is approved only when no required row is left unapproved; rows whose requerido
        ' is not 'S' don't block it. aprobarOC then moves the open trays to '25'.
        Dim faltan = CInt(Datos.Escalar("SELECT COUNT(*) FROM compras_bandeja_detalle WHERE idbandeja = @b AND requerido = 'S' AND flag_aprobado = 'N'", "@b", b))
        If faltan = 0 Then aprobarOC(IdOrden, IdAuditoria)
    End Sub

    ''' <summary>Orders waiting in a tray for this user (their step not yet approved), with the tray's data (idbandeja,
    ''' idaprobacion, nivel, requerido).</summary>
    Public Shared Function aprobacionesMultiplesPorUsuario(ByVal Codigo_Usuario As String, ByVal Codigo_Documento As String, ByVal Corporativo As Boolean) As DataTable
        ' The tray must be the order's current one (o.idbandeja) and still open ('03'). Code '013'
        ' covers both order types; any other code matches exactly. @d is bound in both cases.
        Return Datos.Tabla("SELECT o.*, bd.nivel, bd.requerido, b.idaprobacion, b.idbandeja AS bandeja FROM (" & Lista & ") o " &
                           "JOIN compras_bandeja b ON b.iddocumento = o.idorden AND b.idbandeja = o.idbandeja JOIN compras_bandeja_detalle bd ON bd.idbandeja = b.idbandeja " &
                           "WHERE b.codigo_estado = '03' AND bd.codigo_usuario = @u AND bd.flag_aprobado = 'N' AND o.codigo_estado <> '05'" &
                           If(Codigo_Documento = "013", " AND o.codigo_documento IN ('013', '023')", " AND o.codigo_documento = @d") & " ORDER BY o.fecha_emision",
                           "@u", Codigo_Usuario, "@d", Codigo_Documento)
    End Function

    ''' <summary>Orders this user approved in a tray between the dates (to take the approval back).</summary>
    Public Shared Function desaprobacionesMultiplesPorUsuario(ByVal Codigo_Usuario As String, ByVal Codigo_Documento As String, ByVal FechaIni As Date, ByVal FechaFin As Date) As DataTable
        ' The same join, over the user's approved rows. The end date is moved one day later and
        ' compared with <, so the whole last day counts.
        Return Datos.Tabla("SELECT o.*, bd.nivel, bd.requerido, bd.fecha_aprobacion, b.idaprobacion FROM (" & Lista & ") o " &
                           "JOIN compras_bandeja b ON b.iddocumento = o.idorden AND b.idbandeja = o.idbandeja JOIN compras_bandeja_detalle bd ON bd.idbandeja = b.idbandeja " &
                           "WHERE bd.codigo_usuario = @u AND bd.flag_aprobado = 'S' AND bd.fecha_aprobacion >= @ini AND bd.fecha_aprobacion < @fin AND o.codigo_estado <> '05'" &
                           If(Codigo_Documento = "013", " AND o.codigo_documento IN ('013', '023')", " AND o.codigo_documento = @d") & " ORDER BY bd.fecha_aprobacion",
                           "@u", Codigo_Usuario, "@d", Codigo_Documento, "@ini", FechaIni.Date, "@fin", FechaFin.Date.AddDays(1))
    End Function

    ''' <summary>Orders sent to this user alone and waiting for approval (29).</summary>
    Public Shared Function aprobacionesPedientesPorUsuario(ByVal Codigo_Usuario As String) As DataTable
        ' Only single-approver sends are listed: state '29', set by envioAprobacion, and not yet
        ' approved.
        Return Datos.Tabla(Lista & " AND a.usuario_aprobador = @u AND a.codigo_estado = '29' AND a.flag_aprobado = 'N' ORDER BY a.fecha_emision", "@u", Codigo_Usuario)
    End Function

    Public Shared Function aprobacionesPedientesPorUsuarioPPTO(ByVal Codigo_Usuario As String) As DataTable
        ' Budget sends do not depend on the order's state: any order not annulled whose flag_ppto
        ' is 'N' for that user is listed.
        Return Datos.Tabla(Lista & " AND a.usuario_aprobador_ppto = @u AND a.flag_ppto = 'N' AND a.codigo_estado <> '05' ORDER BY a.fecha_emision", "@u", Codigo_Usuario)
    End Function

    ''' <summary>The budget approvers the order was sent to, and whether they approved.</summary>
    Public Shared Function buscaAprobadorPPTO(ByVal IdOrden As Object) As DataTable
        ' Every 'PP' tray of the order is listed, newest tray first, so the approvers of earlier
        ' sends follow those of the latest.
        Return Datos.Tabla("SELECT d.codigo_usuario, u.nombre AS usuario, u.nombre, d.nivel, d.nivel AS secuencia, d.requerido, d.flag_aprobado, d.fecha_aprobacion FROM compras_bandeja b JOIN compras_bandeja_detalle d ON d.idbandeja = b.idbandeja " &
                           "LEFT JOIN usuario u ON u.codigo_usuario = d.codigo_usuario WHERE b.codigo_documento = 'PP' AND b.iddocumento = @id ORDER BY b.idbandeja DESC", "@id", FilasCompras.Id(IdOrden))
    End Function

    ''' <summary>Every line of the order taken as fully received (state 10).</summary>
    Public Shared Function atenderDetalleOC(ByVal IdOrden As Object, ByVal IdAuditoria As Object) As Boolean
        ' The audit movement and the update run as separate statements, not in one batch. The
        ' result is true when any line was updated.
        Datos.Auditar(FilasCompras.Id(IdAuditoria), "ATENCION DE ITEMS")
        Return Datos.Ejecutar("UPDATE compras_orden_detalle SET cantidad_atendida = cantidad, codigo_estado = '10' WHERE idorden = @id", "@id", FilasCompras.Id(IdOrden)) > 0
    End Function

    Public Shared Function glosaCerrado(ByVal IdOrden As Object, ByVal Referencia As String) As Boolean
        ' Only the note changes: no audit movement and no state change.
        Return Datos.Ejecutar("UPDATE compras_orden_cabecera SET obs_cerrado = @r WHERE idorden = @id", "@r", Referencia, "@id", FilasCompras.Id(IdOrden)) > 0
    End Function

    ''' <summary>One line of the order settled (state 40).</summary>
    Public Shared Function liquidarItem(ByVal IdOrden As Object, ByVal IdAuditoria As Object, ByVal Codigo_Producto As Object, ByVal Glosa As String) As Boolean
        ' The match is by product, so every line of that product in the order takes '40', whatever
        ' its warehouse.
        Datos.Auditar(FilasCompras.Id(IdAuditoria), "LIQUIDACION DE ITEM", Glosa)
        Return Datos.Ejecutar("UPDATE compras_orden_detalle SET codigo_estado = '40' WHERE idorden = @id AND codigo_producto = @p", "@id", FilasCompras.Id(IdOrden), "@p", CStr(Codigo_Producto)) > 0
    End Function

    ''' <summary>Quick edit from the tray: the delivery date, and the order taken out of the interface when flag is S.</summary>
    Public Shared Function ActualizaOC_EdicionRapida(ByVal IdOrden As Object, ByVal IdAuditoria As Object, ByVal Fecha_Entrega As Date, ByVal Flag As Object) As Boolean
        ' A Nothing Flag keeps flag_sin_interface through COALESCE, and a given value replaces it.
        ' Estado records the movement as EDICION RAPIDA.
        Return Estado("UPDATE compras_orden_cabecera SET fecha_entrega = @f, flag_sin_interface = COALESCE(@flag, flag_sin_interface), idauditoria = @aud WHERE idorden = @id",
                      IdOrden, IdAuditoria, "EDICION RAPIDA", "@f", Fecha_Entrega, "@flag", If(Flag Is Nothing, Nothing, CStr(Flag)))
    End Function

    ''' <summary>Replaces the order's progress records with BE.avances.</summary>
    Public Shared Function actualizaAvance(ByVal BE As Compra_Orden_BE) As Boolean
        Using l As New Datos.Lote()
            ' Progress is deleted and reinserted in one batch, so a null avances list clears all
            ' progress. Each inserted row records the current user.
            l.Ejecutar("DELETE FROM compras_orden_avance WHERE idorden = @id", "@id", BE.IdOrden)
            If BE.avances IsNot Nothing Then
                For Each a In BE.avances
                    l.Ejecutar("INSERT INTO compras_orden_avance (idorden, fecha, porcentaje, importe_total, obs, usuario) VALUES (@id, @fecha, @porcentaje, @importe_total, @obs, @u)",
                               Datos.DeBE(a, "@id", BE.IdOrden, "@u", Datos.Usuario()))
                Next
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Shared Function traerAvances(ByVal IdOrden As Object) As DataTable
        Return Datos.Tabla("SELECT idavance, idorden, fecha, porcentaje, importe_total, obs, usuario FROM compras_orden_avance WHERE idorden = @id ORDER BY fecha", "@id", FilasCompras.Id(IdOrden))
    End Function

    ''' <summary>The stock of a product: its kardex movements (header kardex k, lines detalle_kardex d), exits (S) subtracting.</summary>
    Friend Const Stock As String = "SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END) FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex"

    ''' <summary>Stock of the product in the warehouse at today's date (kardex: entries less exits).</summary>
    Public Shared Function Get_Stock_Fecha(ByVal Codigo_Producto As Object, ByVal IdAlmacen As Object, ByVal IdEmpresa As Object) As Integer
        ' Exits ('S') subtract, and annulled kardex ('05') and future-dated movements are left
        ' out. A null sum (no movements) becomes 0. CInt rounds the value Val reads, so 7.6 gives
        ' 8.
        Return CInt(Val(If(Datos.Escalar("SELECT " & Stock & " WHERE d.codigo_producto = @p AND k.idalmacen = @a AND k.codigo_estado <> '05' AND k.fecha <= CURRENT_TIMESTAMP",
                                         "@p", CStr(Codigo_Producto), "@a", FilasCompras.Id(IdAlmacen)), 0).ToString()))
    End Function

    ''' <summary>The product's distribution rows with the names that DistribucionUnidades shows (empresa, marca, categoria, linea) and
    ''' its cantatendida and stockfecha, which the screen stamps on each row.</summary>
    Public Shared Function Listar_compras_orden_detalle_dist_unidades(ByVal IdOrden As Object, ByVal Codigo_Producto As Object) As DataTable
        ' cantatendida and stockfecha are typed zero columns that the screen fills. The line's
        ' name is found only when both the category and the line match.
        Return Datos.Tabla("SELECT d.idorden, d.codigo_producto, d.secuencia, d.idempresa, e.empresa, d.codigo_marca, m.marca, d.idcategoria, c.categoria, d.idlinea, l.linea, " &
                           "d.cantidad, d.porcentaje, d.responsable, CAST(0 AS numeric(18,4)) AS cantatendida, 0 AS stockfecha FROM compras_orden_detalle_dist_unidades d " &
                           "LEFT JOIN empresa e ON e.idempresa = d.idempresa LEFT JOIN marca m ON m.codigo_marca = d.codigo_marca " &
                           "LEFT JOIN familia_categoria c ON c.idcategoria = d.idcategoria LEFT JOIN familia_linea l ON l.idcategoria = d.idcategoria AND l.idlinea = d.idlinea " &
                           "WHERE d.idorden = @id AND d.codigo_producto = @p ORDER BY d.secuencia", "@id", FilasCompras.Id(IdOrden), "@p", CStr(Codigo_Producto))
    End Function

    Public Shared Function Eliminar_Compras_Orden_Detalle_Dist_Unidades(ByVal IdOrden As Object, ByVal Codigo_Producto As Object) As Boolean
        ' Returns true whether or not any rows existed.
        Datos.Ejecutar("DELETE FROM compras_orden_detalle_dist_unidades WHERE idorden = @id AND codigo_producto = @p", "@id", FilasCompras.Id(IdOrden), "@p", CStr(Codigo_Producto))
        Return True
    End Function

    Public Shared Function Nuevo_Compras_Orden_Detalle_Dist_Unidades(ByVal BE As Compras_Orden_Detalle_Dist_Unidades_BE) As Boolean
        ' True when a row was inserted. Each parameter is bound from the entity property of the
        ' same name.
        Return Datos.Ejecutar("INSERT INTO compras_orden_detalle_dist_unidades (idorden, codigo_producto, secuencia, idempresa, codigo_marca, idcategoria, idlinea, cantidad, porcentaje, responsable) " &
                              "VALUES (@idorden, @codigo_producto, @secuencia, @idempresa, @codigo_marca, @IDCATEGORIA, @idlinea, @cantidad, @porcentaje, @responsable)", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>The orders that carry the request's product.</summary>
    Public Shared Function listaCabeceraPorSC(ByVal IdSolicitud As Object, ByVal Codigo_Producto As Object) As DataTable
        ' Includes any order with at least one line from that request and product. Annulled orders
        ' are not excluded here.
        Return Datos.Tabla(Lista & " AND a.idorden IN (SELECT x.idorden FROM compras_orden_detalle x WHERE x.idsolicitud = @s AND x.codigo_producto = @p) ORDER BY a.fecha_emision",
                           "@s", FilasCompras.Id(IdSolicitud), "@p", CStr(Codigo_Producto))
    End Function

    ''' <summary>Order lines whose product code or description holds the text (TipoFiltro 1 code, else description), of the
    ''' supplier when given (0 any), of the category/line when given.</summary>
    Public Shared Function busquedaProductoEnOC(ByVal Texto As Object, ByVal TipoFiltro As Object, ByVal Categoria As Object, ByVal Linea As Object, ByVal IdProveedor As Integer) As DataTable
        ' @prov = 0 turns off the supplier condition in SQL. Annulled orders are excluded.
        Dim sql = "SELECT c.*, g.numero_orden, g.codigo_documento, g.fecha_emision, g.codigo_moneda, g.idpersona, p.persona, g.codigo_estado AS estado_orden FROM compras_orden_cabecera g " &
                  "JOIN (" & Detalle & ") c ON c.idorden = g.idorden LEFT JOIN persona p ON p.idpersona = g.idpersona WHERE g.codigo_estado <> '05' AND (@prov = 0 OR g.idpersona = @prov)"
        ' TipoFiltro '1' searches the product code; anything else searches producto, Detalle's
        ' alias for the line description.
        sql &= If(CStr(If(TipoFiltro, "")) = "1", " AND c.codigo_producto LIKE @t", " AND c.producto LIKE @t")
        ' Category and line restrict through product subqueries only when given as non-empty text.
        ' @cat and @lin are bound either way.
        If Categoria IsNot Nothing AndAlso CStr(Categoria) <> "" Then sql &= " AND c.codigo_producto IN (SELECT pr.codigo_producto FROM producto pr WHERE pr.codigo_categoria = @cat)"
        If Linea IsNot Nothing AndAlso CStr(Linea) <> "" Then sql &= " AND c.codigo_producto IN (SELECT pr.codigo_producto FROM producto pr WHERE pr.codigo_linea = @lin)"
        ' The text is wrapped in % on both sides, so it matches anywhere: "TUB" matches "PVC
        ' TUBE". A null text matches every line.
        Return Datos.Tabla(sql & " ORDER BY g.fecha_emision DESC", "@prov", IdProveedor, "@t", "%" & CStr(If(Texto, "")) & "%", "@cat", Categoria, "@lin", Linea)
    End Function

    ''' <summary>The supplier's bank accounts in the order's currency (none: the order can't be approved).</summary>
    Public Shared Function ObtenerProveedor(ByVal IdPersona As Object, ByVal Codigo_Moneda As Object) As DataTable
        ' A null currency is compared as empty text.
        Return Datos.Tabla("SELECT c.* FROM persona_cuenta_banco c WHERE c.idpersona = @p AND c.codigo_moneda = @m", "@p", FilasCompras.Id(IdPersona), "@m", CStr(If(Codigo_Moneda, "")))
    End Function

    ''' <summary>What the receptions of the order cost, in soles and dollars.</summary>
    Public Shared Function ObtenerCostoRecepcionadoSolesyDolaresPorOC(ByVal IdOrden As Object) As DataTable
        ' Receptions count when their flag_anulado is null or 'N'. The result has one row, or none
        ' when nothing was received.
        Return Datos.Tabla("SELECT d.idorden, SUM(d.importe_soles) AS total_soles_recepcionado, SUM(d.importe_dolares) AS total_dolares_recepcionado " &
                           "FROM documentos_recepcion_detalle d JOIN documentos_recepcion_cabecera c ON c.codigo_recepcion = d.codigo_recepcion " &
                           "WHERE d.idorden = @id AND COALESCE(c.flag_anulado, 'N') = 'N' GROUP BY d.idorden", "@id", FilasCompras.Id(IdOrden))
    End Function

    ''' <summary>Request lines against the order lines made from them, for requests of the period.</summary>
    Public Shared Function procesamientoSCOC(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Each request line joins to order lines by request and product, so it repeats once per
        ' order line and stays, with nulls, when there is none. An annulled order nulls only the
        ' order columns; the line's columns remain. dias_proceso counts days from request to
        ' order. The approval dates are the latest APROBACION movements in each audit trail.
        Return Datos.Tabla("SELECT s.idsolicitud, s.numero_solicitud, s.fecha_solicitud, s.area_trabajo, s.usuario_creacion, sd.codigo_producto, sd.descripcion_articulo, sd.codigo_unimed, " &
                           "sd.cantidad_solicitada, sd.cantidad_atendida, sd.codigo_estado, o.idorden, o.numero_orden, o.fecha_emision, o.codigo_estado AS estado_orden, od.cantidad AS cantidad_oc, " &
                           "od.cantidad_atendida AS cantidad_recibida, DATEDIFF(day, s.fecha_solicitud, o.fecha_emision) AS dias_proceso, s.fecha_solicitud AS fecha_sc, o.fecha_emision AS fecha_oc, " &
                           "(SELECT MAX(m.fecha) FROM auditoria_movimiento m WHERE m.idauditoria = s.idauditoria AND m.estado = 'APROBACION') AS aprobacion_sc, " &
                           "(SELECT MAX(m.fecha) FROM auditoria_movimiento m WHERE m.idauditoria = o.idauditoria AND m.estado = 'APROBACION') AS aprobacion_oc, " &
                           "COALESCE(od.fecha_entrega, o.fecha_entrega) AS fecha_entrega, eo.estado AS estado_oc, od.importe_total, s.usuario_creacion AS usuario, pr.proyecto " &
                           "FROM compras_solicitud_cabecera s " &
                           "JOIN compras_solicitud_detalle sd ON sd.idsolicitud = s.idsolicitud LEFT JOIN compras_orden_detalle od ON od.idsolicitud = sd.idsolicitud AND od.codigo_producto = sd.codigo_producto " &
                           "LEFT JOIN compras_orden_cabecera o ON o.idorden = od.idorden AND o.codigo_estado <> '05' LEFT JOIN estado eo ON eo.codigo_estado = o.codigo_estado " &
                           "LEFT JOIN proyecto pr ON pr.idproyecto = s.idproyecto WHERE s.codigo_estado <> '05'" & Fechas("s.fecha_solicitud", FechaIni, FechaFin) &
                           " ORDER BY s.idsolicitud, sd.codigo_producto", "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>Purchases of the period per product family and supplier: lines (not annulled) of approved orders issued between
    ''' the dates, quantity and amount in soles (dollar orders at the order's rate), by category, line, subline and supplier.</summary>
    Public Shared Function ComprasPorFamilia(ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Only lines not annulled, on approved orders not annulled, are summed. Family names fall
        ' back to the product's own text. ORDER BY 9 is the ninth column, importe, so the largest
        ' groups come first.
        Return Datos.Tabla("SELECT COALESCE(fc.categoria, pr.categoria, '') AS categoria, COALESCE(fl.linea, pr.linea, '') AS linea, COALESCE(fs.sublinea, pr.sublinea, '') AS sublinea, " &
            "COALESCE(pr.codigo_categoria, 0) AS idcategoria, COALESCE(pr.codigo_linea, 0) AS idlinea, COALESCE(pr.codigo_sublinea, 0) AS idsublinea, p.persona, " &
            "SUM(b.cantidad) AS cantidad, SUM(CASE WHEN a.codigo_moneda = '02' THEN b.importe_total * a.tipo_cambio ELSE b.importe_total END) AS importe " &
            "FROM compras_orden_cabecera a INNER JOIN compras_orden_detalle b ON b.idorden = a.idorden LEFT JOIN producto pr ON pr.codigo_producto = b.codigo_producto " &
            "LEFT JOIN familia_categoria fc ON fc.idcategoria = pr.codigo_categoria LEFT JOIN familia_linea fl ON fl.idcategoria = pr.codigo_categoria AND fl.idlinea = pr.codigo_linea " &
            "LEFT JOIN familia_sublinea fs ON fs.idcategoria = pr.codigo_categoria AND fs.idlinea = pr.codigo_linea AND fs.idsublinea = pr.codigo_sublinea " &
            "LEFT JOIN persona p ON p.idpersona = a.idpersona WHERE a.flag_aprobado = 'S' AND a.codigo_estado <> '05' AND b.codigo_estado <> '05'" &
            Fechas("a.fecha_emision", FechaIni, FechaFin) & " GROUP BY COALESCE(fc.categoria, pr.categoria, ''), COALESCE(fl.linea, pr.linea, ''), COALESCE(fs.sublinea, pr.sublinea, ''), " &
            "COALESCE(pr.codigo_categoria, 0), COALESCE(pr.codigo_linea, 0), COALESCE(pr.codigo_sublinea, 0), p.persona ORDER BY 9 DESC",
            "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>Purchases of the period of a supplier (0 all): one row per line of the orders (not annulled) issued between the dates,
    ''' with the order's supplier and payment term (ResumenCompras reads them row by row).</summary>
    Public Shared Function resumenCompras(ByVal IdProveedor As Integer, ByVal FechaIni As Object, ByVal FechaFin As Object) As DataTable
        ' Unlike ComprasPorFamilia, approval is not required and amounts stay in the order's
        ' currency. @p = 0 takes every supplier.
        Return Datos.Tabla("SELECT b.idorden, a.idpersona, b.codigo_producto, b.descripcion_articulo AS producto, b.codigo_unimed, b.cantidad, pr.categoria, pr.linea, " &
                           "fp.forma_pago, b.precio_unitario, b.porc_descuento, b.importe_total FROM compras_orden_cabecera a INNER JOIN compras_orden_detalle b ON b.idorden = a.idorden " &
                           "LEFT JOIN producto pr ON pr.codigo_producto = b.codigo_producto LEFT JOIN forma_pago fp ON fp.codigo_forpag = a.codigo_forpag " &
                           "WHERE a.codigo_estado <> '05' AND (@p = 0 OR a.idpersona = @p)" & Fechas("a.fecha_emision", FechaIni, FechaFin) & " ORDER BY a.fecha_emision, b.idorden, b.secuencia",
                           "@p", IdProveedor, "@ini", Compra_Orden_BL.Fecha(FechaIni), "@fin", Compra_Orden_BL.Fecha(FechaFin))
    End Function

    ''' <summary>The last-level accounts of the latest chart of accounts, that purchases are charged to (cuenta, descripcion).</summary>
    Public Shared Function listaCuentas() As DataTable
        ' The latest chart is the highest idplancontable. A null flag_ultimonivel counts as last
        ' level.
        Return Datos.Tabla("SELECT p.cuenta, p.descripcion, p.cuenta || ' - ' || p.descripcion AS cuenta_descripcion FROM plan_contable p " &
                           "WHERE p.idplancontable = (SELECT MAX(x.idplancontable) FROM plan_contable x) AND COALESCE(p.flag_ultimonivel, 'S') = 'S' ORDER BY p.cuenta")
    End Function

    ''' <summary>Cost-distribution factors (IDFACTOR, FACTOR), in a fixed order.</summary>
    Public Shared Function ListarTipoFactor() As DataTable
        ' Only rows with codigo_estado '01' are listed, under upper-case aliases.
        Return Datos.Tabla("SELECT idfactor AS IDFACTOR, factor AS FACTOR FROM compras_factor WHERE codigo_estado = '01' ORDER BY idfactor")
    End Function

    ''' <summary>Groups of cost centres (CENTRO_COSTO, DESCRIPCION), in a fixed order.</summary>
    Public Shared Function ListarGrupo() As DataTable
        Return Datos.Tabla("SELECT centro_costo AS CENTRO_COSTO, descripcion AS DESCRIPCION FROM compras_centro_costo_grupo ORDER BY centro_costo")
    End Function

    ''' <summary>The cost centres the factor spreads over, with their weight and branch (CENTRO_COSTO, DESCRIPCION, PESO, SUCURSAL, IDSUCURSAL, IDFACTOR).</summary>
    Public Shared Function ListarCentroCosto(ByVal IdFactor As Integer) As DataTable
        ' All of the factor's cost centres, sorted by centre. The branch name is null when no
        ' m_sucursales row matches.
        Return Datos.Tabla("SELECT f.centro_costo AS CENTRO_COSTO, f.descripcion AS DESCRIPCION, f.peso AS PESO, s.sucursal AS SUCURSAL, f.idsucursal AS IDSUCURSAL, f.idfactor AS IDFACTOR " &
                           "FROM compras_factor_centro_costo f LEFT JOIN m_sucursales s ON s.idsucursal = f.idsucursal WHERE f.idfactor = @f ORDER BY f.centro_costo", "@f", IdFactor)
    End Function

    ''' <summary>The factor's cost centres of one group (IDCC, CENTRO_COSTO, DESCRIPCION, PESO, SUCURSAL).</summary>
    Public Shared Function ListarCentroCostoPorGrupo(ByVal IdFactor As Integer, ByVal Grupo As Integer) As DataTable
        ' grupo is compared as text, so the integer goes in through CStr.
        Return Datos.Tabla("SELECT f.idcc AS IDCC, f.centro_costo AS CENTRO_COSTO, f.descripcion AS DESCRIPCION, f.peso AS PESO, s.sucursal AS SUCURSAL FROM compras_factor_centro_costo f " &
                           "LEFT JOIN m_sucursales s ON s.idsucursal = f.idsucursal WHERE f.idfactor = @f AND f.grupo = @g ORDER BY f.centro_costo", "@f", IdFactor, "@g", CStr(Grupo))
    End Function

    ''' <summary>", " and the given SET text (the screens send it with or without commas around), or "" when none.</summary>
    Friend Shared Function Adicionales(ByVal Campos As String) As String
        ' Spaces and commas are trimmed at both ends, so " , obs_cerrado='X' ," gives ",
        ' obs_cerrado='X'". Nothing or blank gives "", which adds nothing to the SET.
        Dim s = If(Campos, "").Trim().Trim(","c).Trim()
        Return If(s = "", "", ", " & s)
    End Function

    ' Date conditions (none when a date is not given).
    Friend Shared Function Fechas(ByVal Columna As String, ByVal FechaIni As Object, ByVal FechaFin As Object) As String
        Dim s = ""
        ' SQL casts @ini and @fin to dates, dropping any time of day. The start is inclusive, and
        ' the end adds one day and uses <, so the whole end day counts.
        If Dada(FechaIni) Then s &= " AND " & Columna & " >= CAST(@ini AS date)"
        If Dada(FechaFin) Then s &= " AND " & Columna & " < CAST(@fin AS date) + 1"
        Return s
    End Function

    ''' <summary>The date given (a Date or its text in the machine's culture, as the screens' editors give it); Nothing when none.</summary>
    Friend Shared Function Fecha(ByVal Valor As Object) As Object
        ' Anything Dada rejects becomes Nothing, so the parameter is still bound while its
        ' condition is left out.
        If Not Dada(Valor) Then Return Nothing
        Return CDate(Valor)
    End Function

    Friend Shared Function Dada(ByVal Fecha As Object) As Boolean
        ' A date counts as given only when it is not Nothing or DBNull, parses as a date and has a
        ' year after 1900, so an editor's minimum value counts as none.
        Return Fecha IsNot Nothing AndAlso Not IsDBNull(Fecha) AndAlso IsDate(Fecha) AndAlso CDate(Fecha).Year > 1900
    End Function

    ' An UPDATE with @id and @aud, after a movement Glosa in the record's audit trail.
    Private Shared Function Estado(ByVal Sql As String, ByVal Id As Object, ByVal IdAuditoria As Object, ByVal Glosa As String, ParamArray Mas() As Object) As Boolean
        Using l As New Datos.Lote()
            ' The audit label is Glosa cut to 50 characters, or MODIFICACION when Glosa is
            ' Nothing. The full Glosa goes as the movement's text.
            Dim aud = l.Auditar(FilasCompras.Id(IdAuditoria), Left(If(Glosa, "MODIFICACION"), 50), Glosa)
            ' Mas holds the extra name/value pairs. @id and @aud are appended after them.
            Dim p As New List(Of Object)(Mas)
            p.AddRange(New Object() {"@id", FilasCompras.Id(Id), "@aud", aud})
            ' When no row matches, false is returned without Confirmar.
            If l.Ejecutar(Sql, p.ToArray()) = 0 Then Return False
            l.Confirmar()
        End Using
        Return True
    End Function

End Class
