''' <summary>Replenishment parameters: the colour and size characteristics replenishment works with (reposicion_parametros),
''' the automatic min/max parameters per store and product (reposicion_parametro_auto) and the weekly order cycle (reposicion_rol_pedido).</summary>
Public Class ReposicionesParametros_BL

    ''' <summary>
    ''' When Datos.Obtener gives Nothing for an id with no row, an empty ReposicionesParametros_BE
    ''' comes back instead, so callers always receive an object.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdParametro As Integer) As ReposicionesParametros_BE
        Return If(Datos.Obtener(Of ReposicionesParametros_BE)("SELECT * FROM reposicion_parametros WHERE idparametro = @id", "@id", IdParametro), New ReposicionesParametros_BE)
    End Function

    ''' <summary>
    ''' The BE's properties are passed as parameters through Datos.DeBE. The new id is written back
    ''' to BE.IdParametro, and success means that id is above zero.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As ReposicionesParametros_BE) As Boolean
        BE.IdParametro = Datos.Insertar("INSERT INTO reposicion_parametros (idcaracteristica_color, idcaracteristica_talla) VALUES (@IdCaracteristica_Color, @IdCaracteristica_Talla)", Datos.DeBE(BE))
        Return BE.IdParametro > 0
    End Function

    ''' <summary>
    ''' True only when the UPDATE touched a row, so an IdParametro that matches nothing gives False.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As ReposicionesParametros_BE) As Boolean
        Return Datos.Ejecutar("UPDATE reposicion_parametros SET idcaracteristica_color = @IdCaracteristica_Color, idcaracteristica_talla = @IdCaracteristica_Talla WHERE idparametro = @IdParametro",
                              Datos.DeBE(BE)) > 0
    End Function

    ''' <summary>Automatic parameters with store and product (idparametro_auto, codigo, local, codigo_producto, producto, metodo, curva_min, curva_max, observaciones).</summary>
    Public Shared Function Listar_Todos_Auto(ByVal Filtro As String) As DataTable
        ' The inner query renames min and max to curva_min and curva_max and uses LEFT JOINs, so
        ' parameters with a missing store or product still appear with null names. Wrapping it as
        ' alias a lets Filtro use those output names. WHERE 1 = 1 lets the filter text be appended
        ' as is.
        Return Datos.Tabla("SELECT * FROM (SELECT a.idparametro_auto, a.idlocal, a.codigo, l.local, a.codigo_producto, p.producto, a.metodo, a.min AS curva_min, a.max AS curva_max, " &
                           "a.observaciones FROM reposicion_parametro_auto a LEFT JOIN reposicion_local l ON l.idlocal = a.idlocal LEFT JOIN producto p ON p.codigo_producto = a.codigo_producto) a " &
                           "WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY a.codigo, a.codigo_producto")
    End Function

    ''' <summary>The weeks of the order cycle in order (row n is week n; the screens number them); Filtro is given SQL (e.g. periodo = 2026).</summary>
    Public Shared Function Listar_Parametro_Rol_Pedido(ByVal Filtro As String) As DataTable
        ' Rows are sorted by periodo and then semana, so within one period the row order is the
        ' week order, though semana itself is not returned.
        Return Datos.Tabla("SELECT idrol_pedido, periodo, fecha, glosa, idlista_blanca, dia_lunes, dia_martes, dia_miercoles, dia_jueves, dia_viernes, dia_sabado, dia_domingo " &
                           "FROM reposicion_rol_pedido WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY periodo, semana")
    End Function

    ''' <summary>Active categories and their lines with the weekly shares (Transferencias_Parametro): ok, PORC_S0..PORC_S4 and total.</summary>
    Public Shared Function Listar_Categorias() As DataTable
        ' Every active category ('01') appears once. Categories without a parameter row get ok = 0
        ' and zero shares, and only flag_activo 'S' counts as active.
        Return Datos.Booleano(Datos.Tabla("SELECT c.idcategoria, c.categoria AS CATEGORIA, CASE WHEN p.flag_activo = 'S' THEN 1 ELSE 0 END AS ok, " & Porcentajes &
            " FROM familia_categoria c LEFT JOIN reposicion_parametro_categoria p ON p.idcategoria = c.idcategoria WHERE c.codigo_estado = '01' ORDER BY c.categoria"), "ok")
    End Function

    Public Shared Function Listar_Lineas() As DataTable
        ' Parameters are matched on both idlinea and idcategoria, because a line id is qualified
        ' by its category. Active lines without parameters come back with ok = 0 and zero shares.
        Return Datos.Booleano(Datos.Tabla("SELECT l.idlinea, l.idcategoria, l.linea AS LINEA, CASE WHEN p.flag_activo = 'S' THEN 1 ELSE 0 END AS ok, " & Porcentajes &
            " FROM familia_linea l LEFT JOIN reposicion_parametro_linea p ON p.idlinea = l.idlinea AND p.idcategoria = l.idcategoria WHERE l.codigo_estado = '01' ORDER BY l.linea"), "ok")
    End Function

    ''' <summary>
    ''' Each share defaults to 0 on its own, but total is summed first and then defaulted. If any
    ''' share is null, total is 0: shares 20, 30, null, 10, 40 show as 20, 30, 0, 10, 40 with total
    ''' 0.
    ''' </summary>
    Private Const Porcentajes As String = "COALESCE(p.porc_s0, 0) AS PORC_S0, COALESCE(p.porc_s1, 0) AS PORC_S1, COALESCE(p.porc_s2, 0) AS PORC_S2, COALESCE(p.porc_s3, 0) AS PORC_S3, " &
        "COALESCE(p.porc_s4, 0) AS PORC_S4, COALESCE(p.porc_s0 + p.porc_s1 + p.porc_s2 + p.porc_s3 + p.porc_s4, 0) AS total"

    Public Shared Function Listar_Marcas() As DataTable
        ' A brand is ok = 1 when it has any row in reposicion_parametro_marca. There is no state
        ' filter, so every brand is listed.
        Return Datos.Booleano(Datos.Tabla("SELECT m.codigo_marca, m.marca, CASE WHEN p.codigo_marca IS NULL THEN 0 ELSE 1 END AS ok FROM marca m " &
                                          "LEFT JOIN reposicion_parametro_marca p ON p.codigo_marca = m.codigo_marca ORDER BY m.marca"), "ok")
    End Function

    ''' <summary>The white list of order dates (idlista_blanca, periodo, fecha, semana, glosa).</summary>
    Public Shared Function Listar_Lista_Blanca() As DataTable
        Return Datos.Tabla("SELECT idlista_blanca, periodo, fecha, semana, glosa FROM reposicion_lista_blanca ORDER BY fecha")
    End Function

    ''' <summary>Saves the screen's tables: category and line shares, brands, white list and the order cycle of the periods shown
    ''' (semana "S1".."S54" in TBRolPedido is stored as its number).</summary>
    Public Shared Function Grabar_Parametros(ByVal TBCategorias As DataTable, ByVal TBLineas As DataTable, ByVal TBMarcas As DataTable,
                                             ByVal TBListaBlanca As DataTable, ByVal TBRolPedido As DataTable) As Boolean
        ' All writes share one Datos.Lote that is confirmed only at the end, so the wipe and the
        ' reinserts are kept together.
        Using l As New Datos.Lote
            ' These four tables are emptied and rebuilt from the screen tables, so a row missing
            ' from a DataTable is gone after saving. The order cycle is cleared per period further
            ' down instead.
            For Each t In {"reposicion_parametro_categoria", "reposicion_parametro_linea", "reposicion_parametro_marca", "reposicion_lista_blanca"}
                l.Ejecutar("DELETE FROM " & t)
            Next
            For Each r As DataRow In TBCategorias.Select()
                l.Ejecutar("INSERT INTO reposicion_parametro_categoria (idcategoria, flag_activo, porc_s0, porc_s1, porc_s2, porc_s3, porc_s4) VALUES (@id, @a, @s0, @s1, @s2, @s3, @s4)",
                           Fila(r, "@id", CInt(r("idcategoria"))))
            Next
            For Each r As DataRow In TBLineas.Select()
                l.Ejecutar("INSERT INTO reposicion_parametro_linea (idlinea, idcategoria, flag_activo, porc_s0, porc_s1, porc_s2, porc_s3, porc_s4) VALUES (@id, @c, @a, @s0, @s1, @s2, @s3, @s4)",
                           Fila(r, "@id", CInt(r("idlinea")), "@c", CInt(r("idcategoria"))))
            Next
            ' Only checked brands get a row. This is how Listar_Marcas reads an unchecked brand
            ' back as ok = 0.
            For Each r As DataRow In TBMarcas.Select("ok = True")
                l.Ejecutar("INSERT INTO reposicion_parametro_marca (codigo_marca) VALUES (@m)", "@m", CInt(r("codigo_marca")))
            Next
            For Each r As DataRow In TBListaBlanca.Select()
                l.Ejecutar("INSERT INTO reposicion_lista_blanca (periodo, fecha, semana, glosa) VALUES (@p, @f, @s, @g)",
                           "@p", CInt(r("periodo")), "@f", CDate(r("fecha")), "@s", CInt(r("semana")), "@g", r("glosa").ToString())
            Next
            ' The order cycle is touched only when the table exists and has a periodo column;
            ' otherwise reposicion_rol_pedido stays as it was.
            If TBRolPedido IsNot Nothing AndAlso TBRolPedido.Columns.Contains("periodo") Then
                ' ToTable(True, "periodo") yields the distinct periods. Each one is cleared before
                ' the inserts, so a shown period's weeks are replaced whole and other periods
                ' stay.
                For Each periodo In TBRolPedido.DefaultView.ToTable(True, "periodo").Select()
                    l.Ejecutar("DELETE FROM reposicion_rol_pedido WHERE periodo = @p", "@p", CInt(periodo(0)))
                Next
                ' Leading S characters are stripped before Val, so "S12" becomes 12, a plain "7"
                ' stays 7, and unreadable text becomes 0.
                For Each r As DataRow In TBRolPedido.Select()
                    l.Ejecutar("INSERT INTO reposicion_rol_pedido (periodo, semana, dia_lunes, dia_martes, dia_miercoles, dia_jueves, dia_viernes, dia_sabado, dia_domingo) " &
                               "VALUES (@p, @s, @lu, @ma, @mi, @ju, @vi, @sa, @do)", "@p", CInt(r("periodo")), "@s", CInt(Val(r("semana").ToString().TrimStart("S"c))),
                               "@lu", CInt(r("dia_lunes")), "@ma", CInt(r("dia_martes")), "@mi", CInt(r("dia_miercoles")), "@ju", CInt(r("dia_jueves")),
                               "@vi", CInt(r("dia_viernes")), "@sa", CInt(r("dia_sabado")), "@do", CInt(r("dia_domingo")))
                Next
            End If
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Function Fila(ByVal r As DataRow, ParamArray extra() As Object) As Object()
        Dim p As New List(Of Object)(extra)
        p.AddRange({"@a", If(Not r.IsNull("ok") AndAlso CBool(r("ok")), "S", "N")})
        For i = 0 To 4
            p.AddRange({"@s" & i, CDec(Val(r("PORC_S" & i).ToString()))})
        Next
        Return p.ToArray()
    End Function

End Class
