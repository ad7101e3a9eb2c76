''' <summary>Purchase planning (plan): a brand's plan for a season in phases (plan_fase), its buy lines ("BA", plan_ba),
''' their summary, budget and follow-up against the purchase orders.</summary>
Public Class Planeamiento_BL

    Private Const Lineas As String = "SELECT a.*, a.descripcion AS descripcion_ba, a.fase AS idfase, c.canal, m.marca, p.persona AS ""Cliente"", e.estado, t.item AS temporada, fc.categoria, li.linea, FALSE AS ok, " &
        "a.costo_unit_local_plan * a.unidades AS costoplanificado, a.costo_unit_local_neg * a.unidades AS costonegociado, sc.item AS subcategoria, sl.sublinea, mt.item AS material, " &
        "pr.persona AS proveedor, tp.item AS tipo, co.item AS color, al.almacen FROM plan_ba a LEFT JOIN canal c ON c.idcanal = a.idcanal " &
        "LEFT JOIN marca m ON m.codigo_marca = a.codigo_marca LEFT JOIN persona p ON p.idpersona = a.idcliente LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
        "LEFT JOIN caracteristica_item t ON t.iditem = a.idtemporada LEFT JOIN familia_categoria fc ON fc.idcategoria = a.idcategoria " &
        "LEFT JOIN familia_linea li ON li.idcategoria = a.idcategoria AND li.idlinea = a.idlinea LEFT JOIN caracteristica_item sc ON sc.iditem = a.idsubcategoria " &
        "LEFT JOIN familia_sublinea sl ON sl.idcategoria = a.idcategoria AND sl.idlinea = a.idlinea AND sl.idsublinea = a.idsublinea LEFT JOIN caracteristica_item mt ON mt.iditem = a.idmaterial " &
        "LEFT JOIN persona pr ON pr.idpersona = a.idproveedor LEFT JOIN caracteristica_item tp ON tp.iditem = a.idtipotrabajo LEFT JOIN caracteristica_item co ON co.iditem = a.idcolor " &
        "LEFT JOIN almacen al ON al.idalmacen = a.idalmacen WHERE a.codigo_estado <> '05'"

    ''' <summary>A line's adjusted unit cost, local and FOB (foreign): the negotiated one where there is one, else the planned one.</summary>
    Private Const LocalAjustado As String = "COALESCE(NULLIF(a.costo_unit_local_neg, 0), a.costo_unit_local_plan)"
    Private Const FobAjustado As String = "COALESCE(NULLIF(a.costo_fob_me_neg, 0), a.costo_fob_me_plan)"

    ''' <summary>The month a line's goods reach the stores (idmes_activacion), named as Planeamiento_BA's month editor names it.</summary>
    Private Const Meses As String = " LEFT JOIN (VALUES (1, 'ENERO'), (2, 'FEBRERO'), (3, 'MARZO'), (4, 'ABRIL'), (5, 'MAYO'), (6, 'JUNIO'), (7, 'JULIO'), (8, 'AGOSTO'), " &
        "(9, 'SETIEMBRE'), (10, 'OCTUBRE'), (11, 'NOVIEMBRE'), (12, 'DICIEMBRE')) ms (idmes, mes_activacion) ON ms.idmes = a.idmes_activacion"

    ''' <summary>Plans of the brand (by its name; "" for all) that overlap the period, one row each, with the phase open in it
    ''' (idfase/fase: the highest phase in state 01; 1 before any).</summary>
    Public Function TraerPlan(ByVal Marca As String, ByVal FechaIni As Date, ByVal FechaFin As Date) As DataTable
        Return Datos.Tabla("SELECT a.idplan, a.titulo, a.tipo_plan, a.tipo_plan AS tipo, a.codigo_marca, m.marca, a.idtemporada, a.codigo_solicitante, a.fecha_inicio, a.fecha_fin, a.codigo_estado, e.estado, " &
            "COALESCE((SELECT MAX(f.fase) FROM plan_fase f WHERE f.idplan = a.idplan AND f.codigo_estado = '01'), 1) AS idfase, " &
            "COALESCE((SELECT MAX(f.fase) FROM plan_fase f WHERE f.idplan = a.idplan AND f.codigo_estado = '01'), 1) AS fase FROM plan a " &
            "LEFT JOIN marca m ON m.codigo_marca = a.codigo_marca LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
            "WHERE (@m = '' OR m.marca = @m) AND a.fecha_inicio <= @fin AND a.fecha_fin >= @ini ORDER BY a.idplan",
            "@m", If(Marca, ""), "@ini", FechaIni, "@fin", FechaFin)
    End Function

    ''' <summary>Puts the phase of the plan in the state given (07 closes it); the phase is created when it did not exist.</summary>
    Public Sub CambiarEstadoFase(ByVal Codigo_Estado As String, ByVal IdPlan As String, ByVal Fase As String, ByVal Usuario As Object)
        Dim n = Datos.Ejecutar("UPDATE plan_fase SET codigo_estado = @e, fecha = CURRENT_TIMESTAMP, usuario = @u WHERE idplan = @p AND fase = @f",
                               "@e", Codigo_Estado, "@u", If(Usuario, Datos.Usuario()), "@p", CInt(Val(IdPlan)), "@f", CInt(Val(Fase)))
        If n = 0 Then Datos.Ejecutar("INSERT INTO plan_fase (idplan, fase, codigo_estado, fecha, usuario) VALUES (@p, @f, @e, CURRENT_TIMESTAMP, @u)",
                                     "@e", Codigo_Estado, "@u", If(Usuario, Datos.Usuario()), "@p", CInt(Val(IdPlan)), "@f", CInt(Val(Fase)))
    End Sub

    ''' <summary>The buy lines of the plan's phase (IdPadre 0: all).</summary>
    Public Function TraerPlanBA(ByVal IdPlan As Object, ByVal NroFase As Object, ByVal IdPadre As Object) As DataTable
        Return Datos.Tabla(Lineas & " AND a.idplan = @p AND a.fase = @f AND (@pa = 0 OR a.idpadre = @pa) ORDER BY a.idplan_ba",
                           "@p", CInt(Val(If(IdPlan, 0))), "@f", CInt(Val(If(NroFase, 0))), "@pa", CInt(Val(If(IdPadre, 0))))
    End Function

    Public Function TraerPlanBAcbo(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idplan, a.titulo, a.fecha_inicio, a.fecha_fin FROM plan a WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY a.idplan DESC")
    End Function

    ''' <summary>The plan's phases (IdFase 0: all), one row each as PlanLista's phase grid binds it: the phases opened (plan_fase)
    ''' or with lines, labelled as LLenarFase does; the plan's title as collection; lines, parent styles, units; costs planned,
    ''' adjusted (the negotiated unit cost where there is one), negotiated and real with the units received (the entries of the
    ''' styles' products, as TraerSeguimientoBA counts them); the latest purchase order of those products; the phase's state.</summary>
    Public Function TraerPlanBAResumen(ByVal IdPlan As Object, ByVal IdFase As Object) As DataTable
        Return Datos.Tabla("SELECT s.*, o.numero_orden, CASE WHEN s.idorden > 0 THEN 'S' ELSE 'N' END AS flag_orden_compra FROM (SELECT p.idplan, f.fase, f.fase AS idfase, " &
            "CASE WHEN f.fase = 4 THEN 'FASE FINAL' ELSE 'FASE ' || CAST(f.fase AS varchar(2)) END AS descripcion_ba, p.titulo AS coleccion, COUNT(a.idplan_ba) AS nro_modelos, " &
            "COUNT(DISTINCT a.codigo_padre) AS nro_padres, COUNT(DISTINCT a.codigo_padre) AS nrocodigo_padre, COALESCE(SUM(a.unidades), 0) AS unidades, " &
            "COALESCE(SUM(a.unidades), 0) AS cantsolicitada, COALESCE(SUM(a.costo_unit_local_plan * a.unidades), 0) AS costoplanificado, " &
            "COALESCE(SUM(" & LocalAjustado & " * a.unidades), 0) AS costoajustado, " &
            "COALESCE(SUM(a.costo_unit_local_neg * a.unidades), 0) AS costonegociado, COALESCE(SUM(a.costo_real), 0) AS costoreal, COALESCE(SUM(a.recibido), 0) AS unidadereales, " &
            "COALESCE(SUM(a.recibido), 0) AS cantatendida, COALESCE(SUM(a.vta_retail), 0) AS vta_retail, COALESCE(MAX(a.idorden), 0) AS idorden, " &
            "COALESCE(MAX(pf.codigo_estado), '01') AS codigo_estado, MAX(e.estado) AS estado, 0 AS idauditoria " &
            "FROM plan p JOIN (SELECT fase FROM plan_fase WHERE idplan = @p UNION SELECT fase FROM plan_ba WHERE idplan = @p AND codigo_estado <> '05') f ON 1 = 1 " &
            "LEFT JOIN (SELECT b.*, (SELECT SUM(d.cantidad) FROM detalle_kardex d JOIN kardex k ON k.idkardex = d.idkardex JOIN producto x ON x.codigo_producto = d.codigo_producto " &
            "WHERE x.codigo_padre = b.codigo_padre AND k.tipo_movimiento = 'E' AND k.codigo_estado <> '05') AS recibido, (SELECT SUM(d.costo_movimiento) FROM detalle_kardex d " &
            "JOIN kardex k ON k.idkardex = d.idkardex JOIN producto x ON x.codigo_producto = d.codigo_producto WHERE x.codigo_padre = b.codigo_padre AND k.tipo_movimiento = 'E' " &
            "AND k.codigo_estado <> '05') AS costo_real, (SELECT MAX(c.idorden) FROM compras_orden_detalle c JOIN producto x ON x.codigo_producto = c.codigo_producto " &
            "WHERE x.codigo_padre = b.codigo_padre) AS idorden FROM plan_ba b WHERE b.codigo_estado <> '05') a ON a.idplan = p.idplan AND a.fase = f.fase " &
            "LEFT JOIN plan_fase pf ON pf.idplan = p.idplan AND pf.fase = f.fase LEFT JOIN estado e ON e.codigo_estado = pf.codigo_estado " &
            "WHERE p.idplan = @p AND (@f = 0 OR f.fase = @f) GROUP BY p.idplan, f.fase, p.titulo) s LEFT JOIN compras_orden_cabecera o ON o.idorden = s.idorden ORDER BY s.fase",
            "@p", CInt(Val(If(IdPlan, 0))), "@f", CInt(Val(If(IdFase, 0))))
    End Function

    ''' <summary>Dashboard BA's pivot: the parent styles and lines by plan (its title), brand, year and month the phase was last updated
    ''' (plan_fase.fecha), phase, collection and channel.</summary>
    Public Function TraerNroPadresFase(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idplan, pl.titulo, m.marca, CAST(EXTRACT(YEAR FROM pf.fecha) AS int) AS anio_actualizacion, CAST(EXTRACT(MONTH FROM pf.fecha) AS int) AS men_actualizacion, " &
                           "a.fase, a.coleccion, c.canal, COUNT(DISTINCT a.codigo_padre) AS nro_padres, COUNT(*) AS nro_modelos FROM plan_ba a JOIN plan pl ON pl.idplan = a.idplan " &
                           "LEFT JOIN marca m ON m.codigo_marca = a.codigo_marca LEFT JOIN plan_fase pf ON pf.idplan = a.idplan AND pf.fase = a.fase LEFT JOIN canal c ON c.idcanal = a.idcanal " &
                           "WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " GROUP BY a.idplan, pl.titulo, m.marca, pf.fecha, a.fase, a.coleccion, c.canal ORDER BY a.fase")
    End Function

    ''' <summary>Each line of Dashboard BA's follow-up: its plan, channel, phase, collection, style and colour; its units; the units
    ''' ordered (purchase orders not voided) and received (entries) of the style's products; its budgeted and adjusted cost.</summary>
    Public Function TraerSeguimientoBA(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idplan_ba, a.idplan, pl.titulo, c.canal, a.fase, a.coleccion, a.codigo_padre, a.nombre_estilo, co.item AS color, a.unds_totales, " &
            "COALESCE((SELECT SUM(d.cantidad) FROM compras_orden_detalle d JOIN compras_orden_cabecera o ON o.idorden = d.idorden JOIN producto p ON p.codigo_producto = d.codigo_producto " &
            "WHERE p.codigo_padre = a.codigo_padre AND o.codigo_estado <> '05'), 0) AS cant_orden, COALESCE((SELECT SUM(d.cantidad) FROM detalle_kardex d JOIN kardex k " &
            "ON k.idkardex = d.idkardex JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE p.codigo_padre = a.codigo_padre AND k.tipo_movimiento = 'E' AND k.codigo_estado <> '05'), 0) " &
            "AS cant_atendida, a.costo_unit_local_plan * a.unds_totales AS costospresupuesto, " & LocalAjustado & " * a.unds_totales AS ajustado " &
            "FROM plan_ba a JOIN plan pl ON pl.idplan = a.idplan LEFT JOIN canal c ON c.idcanal = a.idcanal LEFT JOIN caracteristica_item co ON co.iditem = a.idcolor " &
            "WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " ORDER BY a.idplan_ba")
    End Function

    ''' <summary>Dashboard BA's budget: the plan's units and adjusted costs (negotiated where there is one, else planned) by origin and month.</summary>
    Public Function TraerpresupuestoBA(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idplan, pl.titulo, a.origen, a.idmes_activacion AS idmes, ms.mes_activacion, SUM(a.unds_totales) AS unid_plan, " &
            "SUM(" & FobAjustado & " * a.unds_totales) AS costo_fob_me_ajus, " &
            "SUM(" & LocalAjustado & " * a.unds_totales) AS costo_unit_local_ajus FROM plan_ba a JOIN plan pl ON pl.idplan = a.idplan" & Meses &
            " WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " GROUP BY a.idplan, pl.titulo, a.origen, a.idmes_activacion, ms.mes_activacion ORDER BY a.idplan, a.idmes_activacion, a.origen")
    End Function

    ''' <summary>Dashboard BA's chart: the adjusted purchase costs and the store sales (vta_retail) by month.</summary>
    Public Function TraerResumenBA(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.idmes_activacion AS idmes, ms.mes_activacion, SUM(" & FobAjustado & " * a.unds_totales) AS costo_fob_me_ajus, " &
            "SUM(" & LocalAjustado & " * a.unds_totales) AS costo_unit_local_ajus, SUM(a.vta_retail) AS venta_tda FROM plan_ba a" & Meses &
            " WHERE a.codigo_estado <> '05'" & Datos.Filtro(Filtro) & " GROUP BY a.idmes_activacion, ms.mes_activacion ORDER BY a.idmes_activacion")
    End Function

    ''' <summary>Adds every line of the table to the plan (the columns that plan_ba has). No lines (the new phase of a plan built
    ''' by hand, PlanLista's Nueva Fase), or lines without a phase (a sheet imported there with no fase column): the plan's next
    ''' phase (or the one given) is opened, and those lines go to it.</summary>
    Public Function CrearBA(ByVal TBDetalle As DataTable, ByVal IdPlan As Object, ByVal Fase As Object) As Boolean
        Dim siguiente = 0
        If TBDetalle Is Nothing OrElse TBDetalle.Rows.Count = 0 OrElse Not TBDetalle.Columns.Contains("fase") OrElse TBDetalle.Select().Any(Function(r) Val(r("fase").ToString()) = 0) Then
            siguiente = CInt(Val(If(Fase, 0)))
            If siguiente = 0 Then siguiente = CInt(Datos.Escalar("SELECT COALESCE(MAX(fase), 0) + 1 FROM (SELECT fase FROM plan_fase WHERE idplan = @p UNION " &
                                                                 "SELECT fase FROM plan_ba WHERE idplan = @p AND codigo_estado <> '05') f", "@p", CInt(Val(If(IdPlan, 0)))))
            If CInt(Val(If(IdPlan, 0))) > 0 AndAlso siguiente <= 4 Then CambiarEstadoFase("01", CStr(IdPlan), CStr(siguiente), Nothing) Else siguiente = 0
        End If
        If TBDetalle Is Nothing OrElse TBDetalle.Rows.Count = 0 Then Return True
        Using l As New Datos.Lote()
            For Each r As DataRow In TBDetalle.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                Insertar(l, r, CInt(Val(If(IdPlan, 0))), siguiente)
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Saves the edited lines: new ones are added, changed ones updated, those in IdEliminadas (a list of ids) dropped.</summary>
    Public Function ActualizarPlanBA(ByVal TBDetalle As DataTable, ByVal TipoEdicion As Object, ByVal IdEliminadas As String) As Boolean
        Using l As New Datos.Lote()
            For Each id In If(IdEliminadas, "").Split(","c)
                If Val(id) > 0 Then l.Ejecutar("UPDATE plan_ba SET codigo_estado = '05' WHERE idplan_ba = @id", "@id", CInt(Val(id)))
            Next
            Dim nombres = Columnas(l, TBDetalle)
            For Each r As DataRow In TBDetalle.Rows
                If r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Unchanged Then Continue For
                If r.RowState = DataRowState.Added OrElse Val(r("idplan_ba").ToString()) = 0 Then
                    Insertar(l, r, CInt(Val(r("idplan").ToString())))
                    Continue For
                End If
                Dim p As New System.Collections.Generic.List(Of Object)({"@idplan_ba", r("idplan_ba")})
                Dim sets As New System.Collections.Generic.List(Of String)
                For Each c In nombres
                    If c = "idplan_ba" OrElse c = "idplan" Then Continue For
                    sets.Add(c & " = @" & c) : p.Add("@" & c) : p.Add(If(IsDBNull(r(c)), Nothing, r(c)))
                Next
                If sets.Count > 0 Then l.Ejecutar("UPDATE plan_ba SET " & String.Join(", ", sets) & " WHERE idplan_ba = @idplan_ba", p.ToArray())
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Sub Eliminar(ByVal IdPlan As String, ByVal IdPlan_BA As String)
        Datos.Ejecutar("UPDATE plan_ba SET codigo_estado = '05' WHERE idplan = @p AND idplan_ba = @b", "@p", CInt(Val(IdPlan)), "@b", CInt(Val(IdPlan_BA)))
    End Sub

    ''' <summary>The columns of the table that plan_ba also has (names from plan_ba itself, so only known names reach the SQL).</summary>
    Private Shared Function Columnas(ByVal l As Datos.Lote, ByVal TB As DataTable) As System.Collections.Generic.List(Of String)
        Dim lista As New System.Collections.Generic.List(Of String)
        For Each c As DataColumn In l.Tabla("SELECT * FROM plan_ba WHERE 1 = 0").Columns
            If TB.Columns.Contains(c.ColumnName) Then lista.Add(c.ColumnName.ToLower())
        Next
        Return lista
    End Function

    Private Shared Sub Insertar(ByVal l As Datos.Lote, ByVal r As DataRow, ByVal IdPlan As Integer, Optional ByVal Fase As Integer = 0)
        Dim nombres As New System.Collections.Generic.List(Of String)({"idplan"})
        Dim p As New System.Collections.Generic.List(Of Object)({"@idplan", IdPlan})
        For Each c In Columnas(l, r.Table)
            ' An empty cell keeps the column's default (a new line's codigo_estado '01'); a line without a phase takes Fase.
            If c = "idplan_ba" OrElse c = "idplan" OrElse IsDBNull(r(c)) OrElse (c = "fase" AndAlso Fase > 0 AndAlso Val(r(c).ToString()) = 0) Then Continue For
            nombres.Add(c) : p.Add("@" & c) : p.Add(r(c))
        Next
        If Fase > 0 AndAlso Not nombres.Contains("fase") Then nombres.Add("fase") : p.Add("@fase") : p.Add(Fase)
        l.Ejecutar("INSERT INTO plan_ba (" & String.Join(", ", nombres) & ") VALUES (@" & String.Join(", @", nombres) & ")", p.ToArray())
    End Sub

    Public Function TraerPlanPorId(ByVal IdPlan As Object) As Planeamiento_BE
        Return If(Datos.Obtener(Of Planeamiento_BE)("SELECT idplan, idtemporada, codigo_solicitante, titulo, codigo_marca, fecha_inicio, fecha_fin, tipo_plan, codigo_estado " &
                                                   "FROM plan WHERE idplan = @id", "@id", CInt(Val(If(IdPlan, 0)))), New Planeamiento_BE)
    End Function

    ''' <summary>Adds the plan (requested by the configured user); returns its id.</summary>
    Public Function NuevoPlan(ByVal BE As Planeamiento_BE) As Integer
        BE.IDPLAN = Datos.Insertar("INSERT INTO plan (idtemporada, codigo_solicitante, titulo, codigo_marca, fecha_inicio, fecha_fin, tipo_plan, codigo_estado) " &
            "VALUES (@IDTEMPORADA, @u, @TITULO, @CODIGO_MARCA, @FECHA_INICIO, @FECHA_FIN, @TIPO_PLAN, '01')", Datos.DeBE(BE, "@u", Datos.Usuario()))
        Return BE.IDPLAN
    End Function

    Public Function ActualizarPlan(ByVal BE As Planeamiento_BE) As Boolean
        Return Datos.Ejecutar("UPDATE plan SET titulo = @TITULO, codigo_marca = @CODIGO_MARCA, fecha_inicio = @FECHA_INICIO, fecha_fin = @FECHA_FIN, tipo_plan = @TIPO_PLAN " &
                              "WHERE idplan = @IDPLAN", Datos.DeBE(BE)) > 0
    End Function

End Class
