''' <summary>Warehouses (almacen) with their projects, fronts, categories, movements, users, companies and queues.</summary>
Public Class Almacen_BL

    ''' <summary>
    ''' Columnas uses the alias a, so every query that splices it in must name almacen as a;
    ''' Lista_CB, Listar_Todos and Obtener share it so their rows map to the same Almacen_BE fields.
    ''' </summary>
    Friend Const Columnas As String = "a.idalmacen, a.almacen, a.abreviado, a.codigo_almacen, a.num_ingreso, a.num_salida, a.direccion, a.idempresa, a.idsucursal, " &
        "a.flag_pos, a.flag_bloqueo, a.flag_cero, a.flag_remoto, a.flag_noreportes, a.flag_ajuste, a.flag_nostock, a.flag_surtido, a.flag_transito, a.flag_no_kardex_contable, " &
        "a.flag_almacen_consignacion, a.flag_consignaciones, a.flag_colas, a.flag_externo, a.flag_corporativo, a.flag_cd, a.fecha_bloqueo, a.codigo_estado, a.idauditoria"

    ''' <summary>Active warehouses for a combo (idalmacen, almacen ...); Todos adds a first row 0 TODOS; Condicion is given SQL (alias a);
    ''' IdEmpresa 0 means any company.</summary>
    Public Shared Function Lista_CB(ByVal Todos As Object, ByVal Condicion As Object, ByVal IdEmpresa As Object) As DataTable
        ' An @e of 0 turns the company test off; otherwise a warehouse qualifies when the company
        ' owns it (idempresa) or is linked to it through almacen_empresa. Condicion goes through
        ' Datos.Filtro after that test, so it narrows the list further and must use the alias a.
        Dim dt = Datos.Tabla("SELECT " & Columnas & " FROM almacen a WHERE a.codigo_estado = '01' AND (@e = 0 OR a.idempresa = @e OR a.idalmacen IN " &
                             "(SELECT x.idalmacen FROM almacen_empresa x WHERE x.idempresa = @e))" & Datos.Filtro(Condicion) & " ORDER BY a.almacen", "@e", Kardex_BL.Id(IdEmpresa))
        If CBool(If(Todos, False)) Then
            Dim r = dt.NewRow()
            r("idalmacen") = 0 : r("almacen") = "TODOS"
            dt.Rows.InsertAt(r, 0)
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Returns exactly the Lista_CB result for the same arguments.
    ''' </summary>
    Public Shared Function Lista_CB_Externo(ByVal Todos As Object, ByVal Condicion As Object, ByVal IdEmpresa As Object) As DataTable
        Return Lista_CB(Todos, Condicion, IdEmpresa)
    End Function

    ''' <summary>Warehouses that sent or received transfers.</summary>
    Public Shared Function Lista_CB_AnalisisTRF() As DataTable
        ' A warehouse counts when any of its kardex documents uses a movement with
        ' flag_transferencia = 'S'. Inactive warehouses are left out even if they have such
        ' documents.
        Return Datos.Tabla("SELECT " & Columnas & " FROM almacen a WHERE a.codigo_estado = '01' AND a.idalmacen IN (SELECT k.idalmacen FROM kardex k JOIN almacen_movimiento m " &
                           "ON m.idmovimiento = k.idmovimiento WHERE m.flag_transferencia = 'S') ORDER BY a.almacen")
    End Function

    Public Shared Function Listar_Todos(Optional ByVal Filtro As Object = Nothing) As DataTable
        ' WHERE 1 = 1 gives the text Datos.Filtro appends something to follow, whether or not a
        ' Filtro is given. Unlike Lista_CB, inactive warehouses are included.
        Return Datos.Tabla("SELECT " & Columnas & " FROM almacen a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.almacen")
    End Function

    Public Shared Function traerTodosSB() As DataTable
        Return Listar_Todos()
    End Function

    ''' <summary>The corporate warehouses (flag_corporativo).</summary>
    Public Shared Function traerTodosCorp() As DataTable
        ' The filter is SQL text in the a alias that Listar_Todos uses.
        Return Listar_Todos("a.flag_corporativo = 'S'")
    End Function

    ''' <summary>Warehouses with the branch that uses them (idsucursal, sucursal).</summary>
    Public Shared Function almacenesSucursales() As DataTable
        ' The inner join on m_sucursales.idalmacen drops warehouses no branch points to, and lists
        ' a warehouse once for each branch that points to it.
        Return Datos.Tabla("SELECT a.idalmacen, a.almacen, s.idsucursal, s.sucursal, s.idempresa FROM almacen a JOIN m_sucursales s ON s.idalmacen = a.idalmacen " &
                           "WHERE a.codigo_estado = '01' ORDER BY s.sucursal")
    End Function

    Public Shared Function Listar_Todos_Movimientos() As DataTable
        Return Almacen_Movimiento_BL.Listar_Todos()
    End Function

    Public Shared Function Obtener(ByVal IdAlmacen As Object) As Almacen_BE
        Return Datos.Obtener(Of Almacen_BE)("SELECT " & Columnas & " FROM almacen a WHERE a.idalmacen = @id", "@id", Kardex_BL.Id(IdAlmacen))
    End Function

    ''' <summary>Next number of an entry (E) or exit (S) document of the warehouse.</summary>
    Public Shared Function Obtener_Numero_Documento(ByVal Entrada_Salida As Object, ByVal IdAlmacen As Object) As String
        ' Any value other than exactly "E" picks the exit counter, including Nothing and a
        ' lowercase "e".
        Dim col = If(CStr(If(Entrada_Salida, "")) = "E", "num_ingreso", "num_salida")
        ' Reads the stored counter and adds one without writing it back; with num_ingreso at 41 an
        ' "E" call gives "42" every time until something else raises the counter.
        Return (Kardex_BL.Id(Datos.Escalar("SELECT " & col & " FROM almacen WHERE idalmacen = @a", "@a", Kardex_BL.Id(IdAlmacen))) + 1).ToString()
    End Function

    Public Shared Function ConsultarStockPorAlmacenPorCodigo(ByVal IdAlmacen As Object, ByVal Codigo_Producto As Object) As Decimal
        ' StockA takes the product first and the warehouse second, so the arguments are swapped
        ' here on purpose.
        Return Kardex_BL.StockA(Codigo_Producto, IdAlmacen)
    End Function

    ''' <summary>Stock of each product of the warehouse (codigo_producto, producto, stock, and as cantidad for the transfer import).</summary>
    Public Shared Function consultarStockPorAlmacen(ByVal IdAlmacen As Object) As DataTable
        ' The Kardex_BL.Stock expression is spliced in twice so the transfer import finds its
        ' cantidad column already filled. Kardex documents with state '05' are skipped, and only
        ' products with at least one detail line in the warehouse appear; the left join keeps such
        ' a product even without a producto row, with a null name.
        Return Datos.Tabla("SELECT d.codigo_producto, p.producto, " & Kardex_BL.Stock & " AS stock, " & Kardex_BL.Stock & " AS cantidad FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
                           "LEFT JOIN producto p ON p.codigo_producto = d.codigo_producto WHERE k.codigo_estado <> '05' AND k.idalmacen = @a " &
                           "GROUP BY d.codigo_producto, p.producto ORDER BY d.codigo_producto", "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    ''' <summary>Every project, ok ticked where the warehouse has it (the screen saves the ticked ones).</summary>
    Public Shared Function almacenesProyectos(ByVal IdAlmacen As Object) As DataTable
        ' The cast puts the warehouse id on every row, ticked or not, so the saved rows carry it.
        ' An inactive project the warehouse already has is still listed, so saving the screen does
        ' not silently drop it.
        Return Datos.Tabla("SELECT CAST(@a AS int) AS idalmacen, p.idproyecto, p.proyecto, EXISTS (SELECT 1 FROM almacen_proyecto x WHERE x.idalmacen = @a AND x.idproyecto = p.idproyecto) AS ok " &
                           "FROM proyecto p WHERE p.codigo_estado = '01' OR p.idproyecto IN (SELECT x.idproyecto FROM almacen_proyecto x WHERE x.idalmacen = @a) ORDER BY p.proyecto",
                           "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    Public Shared Function almacenesFrentes(ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla("SELECT idalmacen, iditem, idcaracteristica_frente FROM almacen_frente WHERE idalmacen = @a", "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    Public Shared Function categoriasPorAlmacen(ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla("SELECT idalmacen, idcategoria FROM almacen_categoria WHERE idalmacen = @a", "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    Public Shared Function empresasPorAlmacen(ByVal IdAlmacen As Object) As DataTable
        Return Datos.Tabla("SELECT idalmacen, idempresa FROM almacen_empresa WHERE idalmacen = @a", "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    ''' <summary>Users of the warehouse (codigo_usuario); Filtro is given SQL (alias x).</summary>
    Public Shared Function traerAlmecenesPorUsuario(ByVal IdAlmacen As Object, ByVal Filtro As Object) As DataTable
        ' Filtro is appended after the warehouse test and must use the alias x.
        Return Datos.Tabla("SELECT x.idalmacen, x.codigo_usuario FROM almacen_usuario x WHERE x.idalmacen = @a" & Datos.Filtro(Filtro), "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    Public Shared Function almacenesColas(ByVal IdAlmacen As Object) As DataTable
        ' Relaciones writes back exactly these columns from the ticked rows of the table the
        ' screen returns.
        Return Datos.Tabla("SELECT idalmacen, idmovimiento, idtipocola, nombre, idlista, flag_mayorista, flag_concesionario FROM almacen_cola WHERE idalmacen = @a",
                           "@a", Kardex_BL.Id(IdAlmacen))
    End Function

    ''' <summary>New warehouse; Movimientos and Categorias are comma-separated ids, the tables the ticked (ok) users, companies and queues.</summary>
    Public Shared Function Nuevo(ByVal BE As Almacen_BE, ByVal Movimientos As Object, ByVal Categorias As Object, ByVal TBUsuarios As DataTable, ByVal TBEmpresas As DataTable,
                                 ByVal TBColas As DataTable) As Boolean
        ' Everything in the block runs in one Lote and only Confirmar at the end commits it.
        Using l As New Datos.Lote()
            ' The audit row is made first so its id can go into the warehouse row.
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' The company comes from Datos.IdEmpresa() through @emp, not from BE. Null counters
            ' become 0, null flags 'N' and a null state '01'. Columns of Columnas that are missing
            ' here, such as idsucursal and flag_corporativo, are left to the table.
            BE.IdAlmacen = l.Insertar("INSERT INTO almacen (almacen, abreviado, codigo_almacen, num_ingreso, num_salida, direccion, idempresa, flag_pos, flag_bloqueo, flag_cero, " &
                "flag_remoto, flag_noreportes, flag_ajuste, flag_nostock, flag_surtido, flag_transito, flag_no_kardex_contable, flag_almacen_consignacion, flag_colas, fecha_bloqueo, " &
                "codigo_estado, idauditoria) VALUES (@Almacen, @Abreviado, @Codigo_almacen, COALESCE(@Num_Ingreso, 0), COALESCE(@Num_Salida, 0), @Direccion, @emp, " &
                "COALESCE(@Flag_POS, 'N'), COALESCE(@Flag_Bloqueo, 'N'), COALESCE(@Flag_Cero, 'N'), COALESCE(@Flag_Remoto, 'N'), COALESCE(@Flag_NoReportes, 'N'), " &
                "COALESCE(@Flag_Ajuste, 'N'), COALESCE(@Flag_NoStock, 'N'), COALESCE(@Flag_Surtido, 'N'), COALESCE(@Flag_transito, 'N'), COALESCE(@flag_no_kardex_contable, 'N'), " &
                "COALESCE(@Flag_Almacen_Consignacion, 'N'), COALESCE(@flag_colas, 'N'), @fecha_bloqueo, COALESCE(@Codigo_Estado, '01'), @IdAuditoria)",
                Datos.DeBE(BE, "@emp", Datos.IdEmpresa()))
            ' Relaciones needs the IdAlmacen that the insert just returned, so it has to come
            ' after it.
            Relaciones(l, BE, Movimientos, Categorias, TBUsuarios, TBEmpresas, TBColas)
            l.Confirmar()
        End Using
        Return BE.IdAlmacen > 0
    End Function

    ''' <summary>Updates the warehouse (note the order: Categorias before Movimientos, as the screen passes them).</summary>
    Public Shared Function Actualiza(ByVal BE As Almacen_BE, ByVal Categorias As Object, ByVal Movimientos As Object, ByVal TBUsuarios As DataTable, ByVal TBEmpresas As DataTable,
                                     ByVal TBColas As DataTable) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' num_ingreso, num_salida and idempresa are not touched. The flags are written as
            ' given, so a null flag in BE stores null, while a null Codigo_Estado keeps the
            ' current state.
            Dim n = l.Ejecutar("UPDATE almacen SET almacen = @Almacen, abreviado = @Abreviado, codigo_almacen = @Codigo_almacen, direccion = @Direccion, flag_pos = @Flag_POS, " &
                "flag_bloqueo = @Flag_Bloqueo, flag_cero = @Flag_Cero, flag_remoto = @Flag_Remoto, flag_noreportes = @Flag_NoReportes, flag_ajuste = @Flag_Ajuste, " &
                "flag_nostock = @Flag_NoStock, flag_surtido = @Flag_Surtido, flag_transito = @Flag_transito, flag_no_kardex_contable = @flag_no_kardex_contable, " &
                "flag_almacen_consignacion = @Flag_Almacen_Consignacion, flag_colas = @flag_colas, fecha_bloqueo = @fecha_bloqueo, codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), " &
                "idauditoria = @IdAuditoria WHERE idalmacen = @IdAlmacen", Datos.DeBE(BE))
            ' All relations are deleted and then rebuilt from this call's arguments, so anything
            ' not passed in, such as a null proyectos list, ends up empty.
            For Each t In {"almacen_proyecto", "almacen_frente", "almacen_categoria", "almacen_movimiento_almacen", "almacen_usuario", "almacen_empresa", "almacen_cola"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idalmacen = @a", "@a", BE.IdAlmacen)
            Next
            Relaciones(l, BE, Movimientos, Categorias, TBUsuarios, TBEmpresas, TBColas)
            l.Confirmar()
            ' n counts only the almacen row. The relations are rewritten even when no row matched
            ' the id.
            Return n > 0
        End Using
    End Function

    ''' <summary>
    ''' A Nothing table gives no rows, and a table without an ok column counts every row as ticked.
    ''' </summary>
    Private Shared Function Marcadas(tb As DataTable) As DataRow()
        If tb Is Nothing Then Return New DataRow() {}
        If Not tb.Columns.Contains("ok") Then Return tb.Select()
        ' True.ToString() gives "True", so the filter reads ok='True', which matches the true rows
        ' of a Boolean ok column.
        Return tb.Select("ok='" & True.ToString() & "'")
    End Function

    Private Shared Sub Relaciones(l As Datos.Lote, BE As Almacen_BE, Movimientos As Object, Categorias As Object, TBUsuarios As DataTable, TBEmpresas As DataTable, TBColas As DataTable)
        Dim a = BE.IdAlmacen
        ' A Nothing list is treated as empty, here and for frentes and empresas.
        For Each p In If(BE.proyectos, New List(Of Almacen_BE.ProyectosBE))
            l.Ejecutar("INSERT INTO almacen_proyecto (idalmacen, idproyecto) VALUES (@a, @p)", "@a", a, "@p", p.idproyecto)
        Next
        For Each f In If(BE.frentes, New List(Of Almacen_BE.FrentesBE))
            ' Every front gets the same BE.idcaracteristica_frente; the items supply only iditem.
            l.Ejecutar("INSERT INTO almacen_frente (idalmacen, iditem, idcaracteristica_frente) VALUES (@a, @i, @c)", "@a", a, "@i", f.iditem, "@c", BE.idcaracteristica_frente)
        Next
        ' Val reads the leading number of each piece, so "3,,x,7" inserts 3 and 7 and skips the
        ' empty and non-numeric parts. An empty string inserts nothing, and a repeated id is
        ' inserted twice.
        For Each m In CStr(If(Movimientos, "")).Split(","c)
            If Val(m) > 0 Then l.Ejecutar("INSERT INTO almacen_movimiento_almacen (idalmacen, idmovimiento) VALUES (@a, @m)", "@a", a, "@m", CInt(Val(m)))
        Next
        For Each c In CStr(If(Categorias, "")).Split(","c)
            If Val(c) > 0 Then l.Ejecutar("INSERT INTO almacen_categoria (idalmacen, idcategoria) VALUES (@a, @c)", "@a", a, "@c", CInt(Val(c)))
        Next
        For Each r In Marcadas(TBUsuarios)
            l.Ejecutar("INSERT INTO almacen_usuario (idalmacen, codigo_usuario) VALUES (@a, @u)", "@a", a, "@u", CStr(r("codigo_usuario")))
        Next
        ' Companies are merged from BE.empresas and the ticked rows. A ticked company already in
        ' the list is skipped, so BE {1,2} with ticked {2,3} inserts 1, 2, 3.
        Dim empresas As New List(Of Integer)
        For Each e In If(BE.empresas, New List(Of Empresa_BE))
            empresas.Add(e.IdEmpresa)
        Next
        For Each r In Marcadas(TBEmpresas)
            If Not empresas.Contains(Kardex_BL.Id(r("idempresa"))) Then empresas.Add(Kardex_BL.Id(r("idempresa")))
        Next
        For Each e In empresas
            l.Ejecutar("INSERT INTO almacen_empresa (idalmacen, idempresa) VALUES (@a, @e)", "@a", a, "@e", e)
        Next
        For Each r In Marcadas(TBColas)
            ' ToString on a null nombre gives an empty string, and a null mayorista or
            ' concesionario flag is stored as 'N'.
            l.Ejecutar("INSERT INTO almacen_cola (idalmacen, idmovimiento, idtipocola, nombre, idlista, flag_mayorista, flag_concesionario) VALUES (@a, @m, @t, @n, @l, @fm, @fc)",
                       "@a", a, "@m", Kardex_BL.Id(r("idmovimiento")), "@t", Kardex_BL.Id(r("idtipocola")), "@n", r("nombre").ToString(), "@l", Kardex_BL.Id(r("idlista")),
                       "@fm", If(r.IsNull("flag_mayorista"), "N", r("flag_mayorista").ToString()), "@fc", If(r.IsNull("flag_concesionario"), "N", r("flag_concesionario").ToString()))
        Next
    End Sub

#Region "Lock screen (BloqueoAlmacenes): the warehouse by its id, also given as idpartida"

    ''' <summary>The warehouses with their lock; Desde/Hasta (Nothing: all) bound fecha_bloqueo.</summary>
    Public Shared Function traerTodos(ByVal Desde As Object, ByVal Hasta As Object) As DataTable
        ' idpartida and documento repeat the id and the name under the names the lock screen
        ' reads. A Nothing bound makes its CAST(...) IS NULL test true and switches that bound
        ' off. While a bound is set, a null fecha_bloqueo fails the comparison and the row drops
        ' out.
        Return Datos.Tabla("SELECT a.idalmacen AS idpartida, a.idalmacen, a.almacen AS documento, a.almacen, a.abreviado, a.flag_bloqueo, a.fecha_bloqueo, a.codigo_estado AS CODIGO_ESTADO, " &
                           "a.idauditoria AS IDAUDITORIA FROM almacen a WHERE (CAST(@d AS timestamp) IS NULL OR a.fecha_bloqueo >= @d) AND (CAST(@h AS timestamp) IS NULL OR a.fecha_bloqueo < @h) " &
                           "ORDER BY a.almacen", "@d", Desde, "@h", If(Hasta Is Nothing OrElse IsDBNull(Hasta), Nothing, CObj(CDate(Hasta).Date.AddDays(1))))
    End Function

    Public Shared Function traerPorId(ByVal IdAlmacen As Object) As Almacen_BE
        Return Obtener(IdAlmacen)
    End Function

    Public Shared Function nuevo(ByVal BE As Almacen_BE) As Boolean
        ' VB names are not case-sensitive, so this nuevo overloads Nuevo by its single parameter.
        ' Its empty strings and Nothing tables leave only BE's proyectos, frentes and empresas to
        ' insert.
        Return Nuevo(BE, "", "", Nothing, Nothing, Nothing)
    End Function

    ''' <summary>Saves the lock of the warehouse (flag_bloqueo, fecha_bloqueo, state), leaving its relations as they are.</summary>
    Public Shared Function actualizar(ByVal BE As Almacen_BE) As Boolean
        ' This runs through Datos directly, not inside a Lote like Actualiza.
        BE.IdAuditoria = Datos.Auditar(BE.IdAuditoria, "MODIFICACION")
        ' A null Flag_Bloqueo keeps the stored flag, but fecha_bloqueo is always overwritten, so a
        ' null clears it. The relations are not touched.
        Return Datos.Ejecutar("UPDATE almacen SET flag_bloqueo = COALESCE(@Flag_Bloqueo, flag_bloqueo), fecha_bloqueo = @fecha_bloqueo, codigo_estado = COALESCE(@Codigo_Estado, codigo_estado), " &
                              "idauditoria = @IdAuditoria WHERE idalmacen = @IdAlmacen", Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Deactivates the warehouse (state 02, the screen's unchecked state).</summary>
    Public Shared Function Anula(ByVal IdAlmacen As Object, ByVal IdAuditoria As Object) As Boolean
        ' The audit entry is written before the update, even when the update then matches nothing.
        Dim aud = Datos.Auditar(Kardex_BL.Id(IdAuditoria), "ANULACION")
        ' The codigo_estado <> '02' test makes a second call on an already deactivated warehouse
        ' return False.
        Return Datos.Ejecutar("UPDATE almacen SET codigo_estado = '02', idauditoria = @aud WHERE idalmacen = @a AND codigo_estado <> '02'", "@a", Kardex_BL.Id(IdAlmacen), "@aud", aud) > 0
    End Function

    ''' <summary>Deletes the warehouse and its relations; not when it has documents (kardex).</summary>
    Public Shared Function eliminar(ByVal IdAlmacen As Object) As Boolean
        Dim a = Kardex_BL.Id(IdAlmacen)
        Using l As New Datos.Lote()
            ' Returning here leaves the Lote without Confirmar, so nothing is deleted.
            If Kardex_BL.Id(l.Escalar("SELECT COUNT(*) FROM kardex WHERE idalmacen = @a", "@a", a)) > 0 Then Return False
            ' Relation rows are deleted before the warehouse row so none are left pointing to a
            ' missing warehouse.
            For Each t In {"almacen_proyecto", "almacen_frente", "almacen_categoria", "almacen_movimiento_almacen", "almacen_usuario", "almacen_empresa", "almacen_cola"}
                l.Ejecutar("DELETE FROM " & t & " WHERE idalmacen = @a", "@a", a)
            Next
            Dim n = l.Ejecutar("DELETE FROM almacen WHERE idalmacen = @a", "@a", a)
            l.Confirmar()
            Return n > 0
        End Using
    End Function

#End Region

End Class
