''' <summary>Stores taking part in replenishment (table reposicion_local; codigo '999' is the distribution centre), each
''' tied to its warehouse (almacen), branch (m_sucursales) and company. Filters are given SQL over the store's columns.</summary>
Public Class ReposicionesLocal_BL

    ''' <summary>
    ''' The joined query is wrapped as alias a so that filters and orders can use joined names such
    ''' as a.almacen or a.marca. It ends in "WHERE 1 = 1" so that callers can append conditions
    ''' starting with AND. listaprecio is always NULL, and ubicacions repeats ubigeo.
    ''' </summary>
    Private Const Consulta As String = "SELECT * FROM (SELECT a.idlocal, a.codigo, a.local, a.abreviado, a.idalmacen, al.almacen, a.idempresa, e.empresa, " &
        "a.idsucursal, s.sucursal, a.idpersona, p.persona, a.codigo_marca, m.marca, a.idcanal, c.canal, a.flag_corner, a.flag_reposicion, a.prioridad, a.curva_minima, " &
        "a.curva_maxima, a.lead_time, a.rol_pedido, a.rol_despacho, a.cubicaje, a.metros_cuadrados, a.direccion, a.direccion_entrega, a.ubigeo, a.forma_venta, a.comprador, " &
        "a.supervisor, CAST(NULL AS varchar(50)) AS listaprecio, a.ubigeo AS ubicacions, a.codigo_estado, a.idauditoria FROM reposicion_local a " &
        "LEFT JOIN almacen al ON al.idalmacen = a.idalmacen LEFT JOIN empresa e ON e.idempresa = a.idempresa LEFT JOIN m_sucursales s ON s.idsucursal = a.idsucursal " &
        "LEFT JOIN persona p ON p.idpersona = a.idpersona LEFT JOIN marca m ON m.codigo_marca = a.codigo_marca LEFT JOIN canal c ON c.idcanal = a.idcanal) a WHERE 1 = 1"

    ''' <summary>
    ''' No state condition here, so annulled stores are listed too; they are ordered by priority and
    ''' then by name.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return Datos.Tabla(Consulta & Datos.Filtro(Filtro) & " ORDER BY a.prioridad, a.local")
    End Function

    ''' <summary>Active stores (idlocal, codigo, local, abreviado, idalmacen ...).</summary>
    Public Shared Function Listar_Locales(ByVal Filtro As String) As DataTable
        Return Datos.Tabla(Consulta & " AND a.codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY a.local")
    End Function

    ''' <summary>Active stores that are neither corners nor the distribution centre.</summary>
    Public Shared Function Listar_Locales_Difer_Corner_CD(ByVal Filtro As String) As DataTable
        ' COALESCE makes a null flag_corner count as 'N'; without it, NULL <> 'S' would not be
        ' true and stores with no flag would be dropped.
        Return Datos.Tabla(Consulta & " AND a.codigo_estado = '01' AND COALESCE(a.flag_corner, 'N') <> 'S' AND a.codigo <> '999'" & Datos.Filtro(Filtro) & " ORDER BY a.local")
    End Function

    ''' <summary>
    ''' Uses the same joined query as the lists, so the entity also gets the joined names; when
    ''' nothing matches, an empty entity is returned.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdLocal As Integer) As ReposicionesLocal_BE
        Return If(Datos.Obtener(Of ReposicionesLocal_BE)(Consulta & " AND a.idlocal = @id", "@id", IdLocal), New ReposicionesLocal_BE)
    End Function

    ''' <summary>The store of the code (an empty entity, IdAlmacen 0, when there is none).</summary>
    Public Shared Function Obtener_LocalxCodigo(ByVal Codigo As Object) As ReposicionesLocal_BE
        Return If(Datos.Obtener(Of ReposicionesLocal_BE)(Consulta & " AND a.codigo = @c", "@c", CStr(Codigo).Trim()), New ReposicionesLocal_BE)
    End Function

    Public Shared Function Obtener_AlmacenXCodigo(ByVal Codigo As Object) As Integer
        ' Gives 0 when the lookup returns Nothing, because If maps Nothing to 0 before Val and
        ' CInt.
        Return CInt(Val(If(Datos.Escalar("SELECT idalmacen FROM reposicion_local WHERE codigo = @c", "@c", CStr(Codigo).Trim()), 0)))
    End Function

    Public Shared Function traerDireccionEntrega(ByVal IdLocal As Object) As DataTable
        ' A Nothing IdLocal becomes 0 through If and Val; Val also reads text such as "12" as 12.
        Return Datos.Tabla("SELECT a.idlocal, a.local, a.direccion, a.direccion_entrega, a.ubigeo FROM reposicion_local a WHERE a.idlocal = @id", "@id", CInt(Val(If(IdLocal, 0))))
    End Function

    ''' <summary>Stores assigned to the worker (idpersona, idlocal, local).</summary>
    Public Shared Function traerLocalPorPersona(ByVal IdPersona As Integer) As DataTable
        ' An inner join, so assignments whose store row is missing are not listed.
        Return Datos.Tabla("SELECT lp.idpersona, lp.idlocal, l.local FROM reposicion_local_persona lp JOIN reposicion_local l ON l.idlocal = lp.idlocal WHERE lp.idpersona = @p",
                           "@p", IdPersona)
    End Function

    ''' <summary>Stores (IDLOCAL, LOCAL) for the assortment master.</summary>
    Public Shared Function traerTiendasPorMarca(ByVal Filtro As String) As DataTable
        ' Only the distribution centre code is excluded, not annulled stores; codigo_marca is
        ' returned so Filtro and callers can narrow by brand.
        Return Datos.Tabla("SELECT a.idlocal AS IDLOCAL, a.local AS LOCAL, a.codigo_marca FROM reposicion_local a WHERE a.codigo <> '999'" & Datos.Filtro(Filtro) & " ORDER BY a.local")
    End Function

    ''' <summary>Seasons (group 3's temporada) as iditem_temporada, item.</summary>
    Public Shared Function Listar_Todos_Temporadas(ByVal Filtro As String) As DataTable
        Return Datos.Tabla("SELECT a.codigotemporada AS iditem_temporada, a.temporada AS item, a.abreviado FROM temporada a WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.temporada")
    End Function

    ''' <summary>Sales quotas of the stores (alias a is the quota).</summary>
    Public Shared Function Listar_Todos_Cuotas(ByVal Filtro As String) As DataTable
        ' The LEFT JOIN keeps quotas whose store row is missing, with a null local; the newest
        ' dates come first.
        Return Datos.Tabla("SELECT a.idcuota, a.idlocal, l.local, a.fecha, a.codigo_moneda, a.importe, a.contribucion FROM reposicion_local_cuota a " &
                           "LEFT JOIN reposicion_local l ON l.idlocal = a.idlocal WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.fecha DESC, l.local")
    End Function

    ''' <summary>Dispatch days of the store of the code (FLAG_LUNES ... FLAG_DOMINGO, LOCAL, MARCA, EMPRESA).</summary>
    Public Shared Function CargarRutas(ByVal Codigo As String) As DataTable
        ' Builds a literal filter with single quotes doubled, e.g. O'Neil becomes 'O''Neil'; an
        ' empty or Nothing code passes an empty filter.
        Return ReposicionesLocalRutas_BL.CargarRutas(If(String.IsNullOrEmpty(Codigo), "", "a.codigo = '" & Codigo.Replace("'", "''") & "'"))
    End Function

    ''' <summary>
    ''' The audit entry is created before the insert, and its result is stored as idauditoria. The
    ''' code is the current row count plus one, padded to three digits: 41 rows give '042'. NULLIF
    ''' stores brand 0 as NULL, and a null Flag_Corner becomes 'N'.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As ReposicionesLocal_BE, ByVal IdSesion As Object, ByVal CodigoUsuario As Object, ByVal Maquina As Object, ByVal Formulario As Object,
                                 ByVal Descripcion As Object, ByVal TeclaRapida As Object, ByVal MenuContextual As Object) As Boolean
        Dim idauditoria = Datos.Auditar(0, "CREACION", Glosa(Formulario, Descripcion, TeclaRapida, MenuContextual))
        BE.IdLocal = Datos.Insertar("INSERT INTO reposicion_local (codigo, local, abreviado, idalmacen, idempresa, idsucursal, idpersona, flag_corner, prioridad, curva_minima, " &
            "curva_maxima, codigo_marca, idauditoria) VALUES (LPAD(CAST((SELECT COUNT(*) + 1 FROM reposicion_local) AS varchar(10)), 3, '0'), @Local, @Abreviado, @IdAlmacen, @IdEmpresa, " &
            "@IdSucursal, @IdPersona, COALESCE(@Flag_Corner, 'N'), @Prioridad, @Curva_Minima, @Curva_Maxima, NULLIF(@Codigo_Marca, 0), @aud)", Datos.DeBE(BE, "@aud", idauditoria))
        Return BE.IdLocal > 0
    End Function

    Public Shared Function Actualiza(ByVal BE As ReposicionesLocal_BE, ByVal IdSesion As Object, ByVal CodigoUsuario As Object, ByVal Maquina As Object, ByVal Formulario As Object,
                                     ByVal Descripcion As Object, ByVal TeclaRapida As Object, ByVal MenuContextual As Object) As Boolean
        ' Reads the store's current idauditoria (0 when the lookup gives Nothing) and passes it to
        ' Datos.Auditar; the result is saved with the update.
        Dim aud = CInt(Val(If(Datos.Escalar("SELECT idauditoria FROM reposicion_local WHERE idlocal = @id", "@id", BE.IdLocal), 0)))
        aud = Datos.Auditar(aud, "MODIFICACION", Glosa(Formulario, Descripcion, TeclaRapida, MenuContextual))
        ' A null Flag_Corner keeps the stored value. codigo is not in the SET list, so a store's
        ' code stays as it was assigned at creation.
        Return Datos.Ejecutar("UPDATE reposicion_local SET local = @Local, abreviado = @Abreviado, idalmacen = @IdAlmacen, idempresa = @IdEmpresa, idsucursal = @IdSucursal, " &
            "idpersona = @IdPersona, flag_corner = COALESCE(@Flag_Corner, flag_corner), prioridad = @Prioridad, curva_minima = @Curva_Minima, curva_maxima = @Curva_Maxima, " &
            "codigo_marca = NULLIF(@Codigo_Marca, 0), idauditoria = @aud WHERE idlocal = @IdLocal", Datos.DeBE(BE, "@aud", aud)) > 0
    End Function

    ''' <summary>
    ''' Matches on both idlocal and idempresa, so a store is annulled only under its own company;
    ''' returns False when no row matched.
    ''' </summary>
    Public Shared Function Anular(ByVal IdLocal As Object, ByVal IdEmpresa As Object) As Boolean
        Dim aud = CInt(Val(If(Datos.Escalar("SELECT idauditoria FROM reposicion_local WHERE idlocal = @id", "@id", CInt(IdLocal)), 0)))
        Return Datos.Ejecutar("UPDATE reposicion_local SET codigo_estado = '05', idauditoria = @aud WHERE idlocal = @id AND idempresa = @e",
                              "@aud", Datos.Auditar(aud, "ANULACION"), "@id", CInt(IdLocal), "@e", CInt(Val(If(IdEmpresa, 0)))) > 0
    End Function

    ''' <summary>The audit text of the screen's parts; an unset Char part (ChrW(0), as the screens declare them from "") is left empty.</summary>
    Private Shared Function Glosa(ParamArray partes() As Object) As String
        ' Example: parts "Locales", "Editar", ChrW(0) and Nothing give "Locales | Editar |  | ",
        ' because Nothing becomes "" and the separators stay.
        Return String.Join(" | ", Array.ConvertAll(partes, Function(p) CStr(If(p, "")).Replace(ChrW(0), "")))
    End Function

End Class
