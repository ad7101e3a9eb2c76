''' <summary>Categories, the first level of the product family (familia_categoria), with their accounts and the family
''' tree (category > line > sub-line) of the accounts screen.</summary>
Public Class FamiliaCategoria_BL

    ''' <summary>
    ''' Shared SELECT for the category combos. It returns idcategoria both as a number and as text
    ''' (codigo_categoria), and it ends at FROM so that callers can append their own WHERE and ORDER
    ''' BY.
    ''' </summary>
    Friend Const Columnas As String = "SELECT idcategoria, CAST(idcategoria AS varchar(10)) AS codigo_categoria, categoria, abreviado, secuencia_categoria, codigo_estado, " &
        "flag_predeterminado, flag_existencia, flag_categoria_comercial, usuario_comprador, idsegmento_sunat, idauditoria FROM familia_categoria"

    ''' <summary>Active categories (idcategoria, codigo_categoria, categoria, abreviado ...) with the given SQL filter.</summary>
    Public Shared Function Lista_CB(Optional ByVal Filtro As Object = Nothing) As DataTable
        ' Only rows with codigo_estado '01' are kept. The text Datos.Filtro builds from Filtro is
        ' appended right after that condition.
        Return Datos.Tabla(Columnas & " WHERE codigo_estado = '01'" & Datos.Filtro(Filtro) & " ORDER BY categoria")
    End Function

    ''' <summary>Every category, active or not, with the given SQL filter.</summary>
    Public Shared Function Lista_Todas_CB(ByVal Filtro As Object) As DataTable
        ' WHERE 1 = 1 gives the appended filter a WHERE clause to follow even though no state
        ' condition applies.
        Return Datos.Tabla(Columnas & " WHERE 1 = 1" & Datos.Filtro(Filtro) & " ORDER BY categoria")
    End Function

    ''' <summary>Active categories, first a row TODOS (idcategoria 0) when Todos.</summary>
    Public Shared Function Lista_CB2(ByVal Todos As Boolean) As DataTable
        Return Todas(Lista_CB(), Todos)
    End Function

    Friend Shared Function Todas(ByVal dt As DataTable, ByVal Todos As Boolean) As DataTable
        If Not Todos Then Return dt
        Dim r = dt.NewRow()
        For Each c As DataColumn In dt.Columns
            ' Columns whose names start with id or codigo (case-insensitive) get zero: "0" if they
            ' are strings, 0 otherwise. For Lista_CB's table, idcategoria, idsegmento_sunat and
            ' idauditoria become 0, and codigo_categoria and codigo_estado become "0".
            If c.ColumnName.StartsWith("id", StringComparison.OrdinalIgnoreCase) OrElse c.ColumnName.StartsWith("codigo", StringComparison.OrdinalIgnoreCase) Then
                r(c) = If(c.DataType Is GetType(String), CObj("0"), CObj(0))
            End If
        Next
        For Each nombre In New String() {"categoria", "linea", "marca", "temporada", "abreviado", "descripcion"}
            If dt.Columns.Contains(nombre) Then r(nombre) = "TODOS"
        Next
        dt.Rows.InsertAt(r, 0)
        Return dt
    End Function

    ''' <summary>The categories of supplies (flag_suministros 'S'), with the given SQL filter.</summary>
    Public Shared Function Lista_CB_Pedidos_Suministros(ByVal Filtro As Object) As DataTable
        ' flag_suministros is tested in the WHERE even though Columnas does not select it.
        Return Datos.Tabla(Columnas & " WHERE codigo_estado = '01' AND flag_suministros = 'S'" & Datos.Filtro(Filtro) & " ORDER BY categoria")
    End Function

    ''' <summary>True when another category has that sequence.</summary>
    Public Shared Function buscaSecuencia(ByVal Secuencia As Object) As Boolean
        ' Counts every row with that secuencia_categoria, without excluding any id. Val turns
        ' Nothing or non-numeric text into 0, and CInt rounds fractions, so "2.5" is checked as 2.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM familia_categoria WHERE secuencia_categoria = @s", "@s", CInt(Val(If(Secuencia, 0))))) > 0
    End Function

    ''' <summary>True when a SUNAT segment, family or class already has that code.</summary>
    Public Shared Function buscaSecuenciaSUNAT(ByVal Codigo As Object) As Boolean
        ' The trimmed code is counted in segments, families and classes, and the three counts are
        ' added. A match in any one table gives True; for example, one segment plus one class sums
        ' to 2.
        Return CInt(Datos.Escalar("SELECT (SELECT COUNT(*) FROM familia_segmento_sunat WHERE codigo_segmento = @c) + (SELECT COUNT(*) FROM familia_familia_sunat WHERE codigo_familia = @c) " &
                                  "+ (SELECT COUNT(*) FROM familia_clase_sunat WHERE codigo_clase = @c)", "@c", CStr(If(Codigo, "")).Trim())) > 0
    End Function

    ''' <summary>
    ''' If Datos.Obtener gives Nothing, an empty Familia_Categoria_BE is returned instead, so
    ''' callers never receive Nothing.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdCategoria As Object, Optional ByVal Flag As Boolean = False) As Familia_Categoria_BE
        Return If(Datos.Obtener(Of Familia_Categoria_BE)("SELECT *, CAST(idcategoria AS varchar(10)) AS codigo_categoria FROM familia_categoria WHERE idcategoria = @id",
                                                        "@id", CInt(Val(If(IdCategoria, 0)))), New Familia_Categoria_BE)
    End Function

    ''' <summary>Adds the category; returns its id ("" when not saved).</summary>
    Public Shared Function Nuevo(ByVal BE As Familia_Categoria_BE, Optional ByVal Flag As Boolean = False) As String
        Using l As New Datos.Lote()
            ' The audit id must be taken first because the INSERT stores @IdAuditoria from the BE.
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' idcategoria is not inserted; Insertar's result is used as the new id. A null
            ' Codigo_Estado becomes '01', so new categories start active.
            Dim id = l.Insertar("INSERT INTO familia_categoria (categoria, abreviado, secuencia_categoria, codigo_estado, flag_predeterminado, flag_existencia, usuario_comprador, " &
                                "codigo_ubicacion, idsegmento_sunat, idauditoria) VALUES (@Categoria, @Abreviado, @Secuencia_categoria, COALESCE(@Codigo_Estado, '01'), @Flag_Predeterminado, " &
                                "@Flag_Existencia, @Usuario_comprador, @Codigo_Ubicacion, @IdSegmento_Sunat, @IdAuditoria)", Datos.DeBE(BE))
            l.Confirmar()
            ' Codigo_Categoria is written back even when id is 0, while the return value is "" in
            ' that case.
            BE.Codigo_Categoria = id.ToString()
            Return If(id > 0, id.ToString(), "")
        End Using
    End Function

    Public Shared Function Actualiza(ByVal BE As Familia_Categoria_BE) As Boolean
        Using l As New Datos.Lote()
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' The row is found by Codigo_Categoria through Val (for example "12" becomes 12). Only
            ' this statement's row count decides the result.
            Dim n = l.Ejecutar("UPDATE familia_categoria SET categoria = @Categoria, abreviado = @Abreviado, secuencia_categoria = @Secuencia_categoria, codigo_estado = @Codigo_Estado, " &
                               "flag_predeterminado = @Flag_Predeterminado, flag_existencia = @Flag_Existencia, usuario_comprador = @Usuario_comprador, codigo_ubicacion = @Codigo_Ubicacion, " &
                               "idsegmento_sunat = @IdSegmento_Sunat, idauditoria = @IdAuditoria WHERE idcategoria = @id", Datos.DeBE(BE, "@id", CInt(Val(BE.Codigo_Categoria))))
            ' The rename is carried to producto.categoria for every product with that
            ' codigo_categoria, in the same Lote and before Confirmar.
            l.Ejecutar("UPDATE producto SET categoria = @Categoria WHERE codigo_categoria = @id", "@Categoria", BE.Categoria, "@id", CInt(Val(BE.Codigo_Categoria)))
            l.Confirmar()
            Return n > 0
        End Using
    End Function

    Public Shared Function ActualizaCuentaCategoria(ByVal BE As Familia_Categoria_BE) As Boolean
        ' Updates only the account columns and idplancontable. It runs outside any Lote and
        ' creates no audit entry.
        Return Datos.Ejecutar("UPDATE familia_categoria SET cuenta_activo = @Cuenta_activo, cuenta_compra = @Cuenta_compra, cuenta_venta = @Cuenta_venta, cuenta_gasto = @Cuenta_gasto, " &
                              "cuenta_costo = @Cuenta_costo, idplancontable = @Idplancontable WHERE idcategoria = @id", Datos.DeBE(BE, "@id", CInt(Val(BE.Codigo_Categoria)))) > 0
    End Function

    Public Shared Function traerCuentaCategoria(ByVal IdCategoria As Object) As DataTable
        ' COALESCE turns missing accounts into '' and a missing plan into 0. The result has one
        ' row, or none for an unknown id.
        Return Datos.Tabla("SELECT idcategoria, COALESCE(cuenta_activo, '') AS cuenta_activo, COALESCE(cuenta_compra, '') AS cuenta_compra, COALESCE(cuenta_venta, '') AS cuenta_venta, " &
                           "COALESCE(cuenta_gasto, '') AS cuenta_gasto, COALESCE(cuenta_costo, '') AS cuenta_costo, COALESCE(idplancontable, 0) AS idplancontable FROM familia_categoria " &
                           "WHERE idcategoria = @id", "@id", CInt(Val(If(IdCategoria, 0))))
    End Function

    Public Shared Function Elimina(ByVal IdCategoria As Object) As Boolean
        ' Deletes only the familia_categoria row; lines and products are not touched by this
        ' statement.
        Return Datos.Ejecutar("DELETE FROM familia_categoria WHERE idcategoria = @id", "@id", CInt(Val(If(IdCategoria, 0)))) > 0
    End Function

    ''' <summary>The family tree: categories (nivel 1), lines (2) and sub-lines (3), with Grupos also their groups (4), keyed by familia_codigo under
    ''' familia_padre, with their accounts. Each row also carries the sequences and the SUNAT segment and family of its node and of the nodes above
    ''' it, from which the edit dialogs of Man_Familia propose the next sequence (their TBFamilia) and show the SUNAT codes.</summary>
    Public Shared Function ListarTodosNuevo(Optional ByVal Flag As Boolean = False, Optional ByVal Grupos As Boolean = False) As DataTable
        ' Each branch prefixes these columns with its own alias through Replace. For example,
        ' cuenta_venta becomes l.cuenta_venta, and idplancontable becomes l.idplancontable, still
        ' exposed as plan_contable.
        Const Cuentas As String = "cuenta_venta, cuenta_compra, cuenta_activo, cuenta_gasto, cuenta_costo, idplancontable AS plan_contable, idauditoria, abreviado"
        Const Segmento As String = ", COALESCE(c.idsegmento_sunat, 0) AS idsegmento_sunat, COALESCE(sg.segmento_sunat, '') AS segmento_sunat"
        ' The SUNAT family comes from the line (l), so sub-lines and groups show their line's
        ' family. The segment comes from the category. UNION ALL takes column names from the first
        ' branch, so no aliases are needed here.
        Const Familia As String = ", COALESCE(l.idfamilia_sunat, 0), COALESCE(fs.familia_sunat, '')"
        ' These joins need both c and l, which is why the category branch joins only the segment
        ' table.
        Const Sunat As String = " LEFT JOIN familia_segmento_sunat sg ON sg.idsegmento_sunat = c.idsegmento_sunat LEFT JOIN familia_familia_sunat fs ON fs.idfamilia_sunat = l.idfamilia_sunat"
        Return Datos.Tabla("SELECT * FROM (" &
            "SELECT 1 AS nivel, CAST(c.idcategoria AS varchar(30)) AS familia_codigo, '' AS familia_padre, c.categoria AS familia_descripcion, 'CATEGORIA' AS niveles, " &
            "c.idcategoria, 0 AS idlinea, 0 AS idsublinea, c.idcategoria AS codigo_categoria, 0 AS codigo_linea, 0 AS codigo_sublinea, c.categoria, '' AS linea, '' AS sublinea, " &
            Cuentas.Replace("cuenta", "c.cuenta").Replace("idplan", "c.idplan").Replace("idaud", "c.idaud").Replace("abreviado", "c.abreviado") &
            ", c.secuencia_categoria, CAST(NULL AS int) AS secuencia_linea, CAST(NULL AS int) AS secuencia_sublinea, CAST(NULL AS int) AS secuencia_grupo, 0 AS idgrupo" & Segmento & ", 0 AS idfamilia_sunat, '' AS familia_sunat " &
            "FROM familia_categoria c LEFT JOIN familia_segmento_sunat sg ON sg.idsegmento_sunat = c.idsegmento_sunat " &
            "UNION ALL SELECT 2, c.idcategoria || '.' || l.idlinea, CAST(c.idcategoria AS varchar(30)), l.linea, 'LINEA', c.idcategoria, l.idlinea, 0, c.idcategoria, l.idlinea, 0, " &
            "c.categoria, l.linea, '', " & Cuentas.Replace("cuenta", "l.cuenta").Replace("idplan", "l.idplan").Replace("idaud", "l.idaud").Replace("abreviado", "l.abreviado") &
            ", c.secuencia_categoria, l.secuencia_linea, NULL, NULL, 0" & Segmento & Familia &
            " FROM familia_linea l JOIN familia_categoria c ON c.idcategoria = l.idcategoria" & Sunat &
            " UNION ALL SELECT 3, c.idcategoria || '.' || l.idlinea || '.' || s.idsublinea, c.idcategoria || '.' || l.idlinea, s.sublinea, 'SUBLINEA', c.idcategoria, l.idlinea, s.idsublinea, " &
            "c.idcategoria, l.idlinea, s.idsublinea, c.categoria, l.linea, s.sublinea, " & Cuentas.Replace("cuenta", "s.cuenta").Replace("idplan", "s.idplan").Replace("idaud", "s.idaud").Replace("abreviado", "s.abreviado") &
            ", c.secuencia_categoria, l.secuencia_linea, s.secuencia_sublinea, NULL, 0" & Segmento & Familia &
            " FROM familia_sublinea s JOIN familia_linea l ON l.idcategoria = s.idcategoria AND l.idlinea = s.idlinea JOIN familia_categoria c ON c.idcategoria = s.idcategoria" & Sunat &
            If(Grupos, " UNION ALL SELECT 4, c.idcategoria || '.' || l.idlinea || '.' || s.idsublinea || '.' || g.idgrupo, c.idcategoria || '.' || l.idlinea || '.' || s.idsublinea, g.grupo, 'GRUPO', " &
            "c.idcategoria, l.idlinea, s.idsublinea, c.idcategoria, l.idlinea, s.idsublinea, c.categoria, l.linea, s.sublinea, NULL, NULL, NULL, NULL, NULL, NULL, g.idauditoria, g.abreviado, " &
            "c.secuencia_categoria, l.secuencia_linea, s.secuencia_sublinea, g.secuencia_grupo, g.idgrupo" & Segmento & Familia &
            " FROM familia_grupo g JOIN familia_sublinea s ON s.idcategoria = g.idcategoria AND s.idlinea = g.idlinea AND s.idsublinea = g.idsublinea " &
            "JOIN familia_linea l ON l.idcategoria = g.idcategoria AND l.idlinea = g.idlinea JOIN familia_categoria c ON c.idcategoria = g.idcategoria" & Sunat, "") &
            ") f ORDER BY f.idcategoria, f.idlinea, f.idsublinea, f.nivel, f.idgrupo")
    End Function

End Class
