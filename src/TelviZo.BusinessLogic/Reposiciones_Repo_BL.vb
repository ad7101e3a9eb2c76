''' <summary>Assortment master (MaestroRepo): which seasons, brands, stores, categories and lines replenishment covers, with the
''' safety stock and maximum of each line (reposicion_repo_temporada / _marca / _local / _categoria / _linea). Arguments 0 or ""
''' mean any.</summary>
Public Class Reposiciones_Repo_BL

    ''' <summary>
    ''' No filter applies here: every season in the assortment is returned.
    ''' </summary>
    Public Function TraerRepoTemporadas() As DataTable
        Return Datos.Tabla("SELECT iditem_temporada FROM reposicion_repo_temporada ORDER BY iditem_temporada")
    End Function

    Public Function TraerRepoMarcaProducto(ByVal IdItemTemporada As Integer) As DataTable
        ' Passing 0 turns off the season condition (@t = 0 is true), so every brand of every
        ' season comes back.
        Return Datos.Tabla("SELECT iditem_temporada, codigo_marca_producto FROM reposicion_repo_marca WHERE (@t = 0 OR iditem_temporada = @t) ORDER BY iditem_temporada, codigo_marca_producto",
                           "@t", IdItemTemporada)
    End Function

    Public Function TraerRepoLocal(ByVal IdItemTemporada As Integer, ByVal CodigoMarca As String) As DataTable
        ' CodigoMarca arrives as text but is compared as a number. Val keeps the leading digits,
        ' so "12" filters brand 12, while "" or non-numeric text gives 0, meaning any brand. The
        ' LEFT JOIN keeps assortment stores that have no reposicion_local row; their local is
        ' null.
        Return Datos.Tabla("SELECT r.iditem_temporada, r.codigo_marca_producto, r.idlocal, l.local FROM reposicion_repo_local r LEFT JOIN reposicion_local l ON l.idlocal = r.idlocal " &
                           "WHERE (@t = 0 OR r.iditem_temporada = @t) AND (@m = 0 OR r.codigo_marca_producto = @m) ORDER BY l.local", "@t", IdItemTemporada, "@m", CInt(Val(CodigoMarca)))
    End Function

    Public Function TraerRepoCategorias(ByVal IdLocal As Integer, ByVal CodigoMarca As String, ByVal IdItemTemporada As Integer) As DataTable
        ' The arguments are passed in Categorias' order: season, brand, store. This gives the same
        ' result as TraerRepoCategoriasParaClonar.
        Return Categorias(IdItemTemporada, CodigoMarca, IdLocal)
    End Function

    Public Function TraerRepoCategoriasParaClonar(ByVal IdItemTemporada As Integer, ByVal CodigoMarca As String, ByVal IdLocal As Integer) As DataTable
        Return Categorias(IdItemTemporada, CodigoMarca, IdLocal)
    End Function

    Private Shared Function Categorias(ByVal IdItemTemporada As Integer, ByVal CodigoMarca As String, ByVal IdLocal As Integer) As DataTable
        ' Each condition drops out when its argument is 0. For example, (5, "", 0) lists every
        ' category of season 5 for all brands and stores.
        Return Datos.Tabla("SELECT r.iditem_temporada, r.codigo_marca_producto, r.idlocal, r.idcategoria, c.categoria FROM reposicion_repo_categoria r " &
                           "LEFT JOIN familia_categoria c ON c.idcategoria = r.idcategoria WHERE (@t = 0 OR r.iditem_temporada = @t) AND (@m = 0 OR r.codigo_marca_producto = @m) " &
                           "AND (@l = 0 OR r.idlocal = @l) ORDER BY c.categoria", "@t", IdItemTemporada, "@m", CInt(Val(CodigoMarca)), "@l", IdLocal)
    End Function

    Public Function TraerRepoLineas(ByVal IdItemTemporada As Integer, ByVal CodigoMarca As String, ByVal IdLocal As Integer, ByVal IdCategoria As Integer) As DataTable
        Return Lineas(IdItemTemporada, CodigoMarca, IdLocal, IdCategoria)
    End Function

    Public Function TraerRepoLineasParaClonar(ByVal IdItemTemporada As Integer, ByVal CodigoMarca As String, ByVal IdLocal As Integer) As DataTable
        ' Category 0 returns the lines of every category of the store, ready to be passed to
        ' ClonarTienda.
        Return Lineas(IdItemTemporada, CodigoMarca, IdLocal, 0)
    End Function

    Private Shared Function Lineas(ByVal IdItemTemporada As Integer, ByVal CodigoMarca As String, ByVal IdLocal As Integer, ByVal IdCategoria As Integer) As DataTable
        ' Lines are named through both idcategoria and idlinea, because a line id is matched
        ' within its category. safety_stock and outline_max_linea are the figures InsertarLinea
        ' stores.
        Return Datos.Tabla("SELECT r.iditem_temporada, r.codigo_marca_producto, r.idlocal, r.idcategoria, r.idlinea, li.linea, r.safety_stock, r.outline_max_linea FROM reposicion_repo_linea r " &
                           "LEFT JOIN familia_linea li ON li.idcategoria = r.idcategoria AND li.idlinea = r.idlinea WHERE (@t = 0 OR r.iditem_temporada = @t) " &
                           "AND (@m = 0 OR r.codigo_marca_producto = @m) AND (@l = 0 OR r.idlocal = @l) AND (@c = 0 OR r.idcategoria = @c) ORDER BY li.linea",
                           "@t", IdItemTemporada, "@m", CInt(Val(CodigoMarca)), "@l", IdLocal, "@c", IdCategoria)
    End Function

    ''' <summary>The whole assortment, line by line with names (AnalisisSurtido).</summary>
    Public Function ListarRepoLineas() As DataTable
        ' Every join is LEFT, so assortment rows whose codes have no matching name row still
        ' appear, with null names.
        Return Datos.Tabla("SELECT t.temporada AS item, m.marca, l.local, c.categoria, li.linea, r.safety_stock, r.outline_max_linea FROM reposicion_repo_linea r " &
                           "LEFT JOIN temporada t ON t.codigotemporada = r.iditem_temporada LEFT JOIN marca m ON m.codigo_marca = r.codigo_marca_producto " &
                           "LEFT JOIN reposicion_local l ON l.idlocal = r.idlocal LEFT JOIN familia_categoria c ON c.idcategoria = r.idcategoria " &
                           "LEFT JOIN familia_linea li ON li.idcategoria = r.idcategoria AND li.idlinea = r.idlinea ORDER BY t.temporada, m.marca, l.local, c.categoria, li.linea")
    End Function

    Public Function LimpiarRepo() As Boolean
        ' The deletes run in one Lote and are confirmed only after Limpiar finishes; an exception
        ' skips Confirmar. The True result reports nothing: failures surface as exceptions.
        Using l As New Datos.Lote()
            Limpiar(l)
            l.Confirmar()
        End Using
        Return True
    End Function

    Private Shared Sub Limpiar(ByVal l As Datos.Lote)
        ' Tables are emptied from the most detailed level (line) up to the season.
        For Each t In {"reposicion_repo_linea", "reposicion_repo_categoria", "reposicion_repo_local", "reposicion_repo_marca", "reposicion_repo_temporada"}
            l.Ejecutar("DELETE FROM " & t)
        Next
    End Sub

    ''' <summary>Replaces the assortment with the rows ticked (ok) of each level.</summary>
    Public Function Actualizar(ByVal Temporadas As DataTable, ByVal Marcas As DataTable, ByVal Locales As DataTable, ByVal Categorias As DataTable, ByVal Lineas As DataTable) As Boolean
        Using l As New Datos.Lote()
            ' The whole assortment is deleted first and then rebuilt in the same batch, level by
            ' level from season down to line. Any row not ticked is therefore gone after the call.
            Limpiar(l)
            For Each r In Marcados(Temporadas)
                l.Ejecutar("INSERT INTO reposicion_repo_temporada (iditem_temporada) VALUES (@t)", "@t", r("iditem_temporada"))
            Next
            For Each r In Marcados(Marcas)
                l.Ejecutar("INSERT INTO reposicion_repo_marca (iditem_temporada, codigo_marca_producto) VALUES (@t, @m)", "@t", r("iditem_temporada"), "@m", r("codigo_marca_producto"))
            Next
            For Each r In Marcados(Locales)
                ' Each level's table must carry its parent key columns. For example, Locales rows
                ' need iditem_temporada, codigo_marca_producto and idlocal.
                InsertarLocal(l, r("iditem_temporada"), r("codigo_marca_producto"), r("idlocal"))
            Next
            For Each r In Marcados(Categorias)
                ' The whole row is passed so InsertarCategoria can read its idcategoria.
                InsertarCategoria(l, r("iditem_temporada"), r("codigo_marca_producto"), r("idlocal"), r)
            Next
            For Each r In Marcados(Lineas)
                ' InsertarLinea reads idcategoria and idlinea from the row. The two stock figures
                ' become 0 when their columns are missing or null.
                InsertarLinea(l, r("iditem_temporada"), r("codigo_marca_producto"), r("idlocal"), r)
            Next
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Gives each ticked store (IDLOCAL) the categories and lines given, for the season and brand.</summary>
    Public Sub ClonarTienda(ByVal Tiendas As DataTable, ByVal Categorias As DataTable, ByVal Lineas As DataTable, ByVal IdItemTemporada As Object, ByVal CodigoMarca As Object)
        Using l As New Datos.Lote()
            ' Only ticked stores are cloned. Each one keeps its own idlocal; the season and brand
            ' come from the arguments.
            For Each t In Marcados(Tiendas)
                Dim idlocal = t("IDLOCAL")
                ' For this season, brand and store, the existing line, category and store rows are
                ' deleted, detail first, before being recreated. Rows of other stores are
                ' untouched.
                l.Ejecutar("DELETE FROM reposicion_repo_linea WHERE iditem_temporada = @t AND codigo_marca_producto = @m AND idlocal = @l", "@t", IdItemTemporada, "@m", CInt(Val(CodigoMarca)), "@l", idlocal)
                l.Ejecutar("DELETE FROM reposicion_repo_categoria WHERE iditem_temporada = @t AND codigo_marca_producto = @m AND idlocal = @l", "@t", IdItemTemporada, "@m", CInt(Val(CodigoMarca)), "@l", idlocal)
                l.Ejecutar("DELETE FROM reposicion_repo_local WHERE iditem_temporada = @t AND codigo_marca_producto = @m AND idlocal = @l", "@t", IdItemTemporada, "@m", CInt(Val(CodigoMarca)), "@l", idlocal)
                ' Only the store, category and line levels are written; the season and brand rows
                ' are left as they are.
                InsertarLocal(l, IdItemTemporada, CInt(Val(CodigoMarca)), idlocal)
                ' Every row of Categorias and Lineas is copied, ticked or not, since Marcados is
                ' not applied to them.
                For Each c As DataRow In Categorias.Rows
                    InsertarCategoria(l, IdItemTemporada, CInt(Val(CodigoMarca)), idlocal, c)
                Next
                For Each li As DataRow In Lineas.Rows
                    InsertarLinea(l, IdItemTemporada, CInt(Val(CodigoMarca)), idlocal, li)
                Next
            Next
            ' One Confirmar covers all the stores, after every store has been processed.
            l.Confirmar()
        End Using
    End Sub

    Private Shared Sub InsertarLocal(ByVal l As Datos.Lote, ByVal t As Object, ByVal m As Object, ByVal idlocal As Object)
        l.Ejecutar("INSERT INTO reposicion_repo_local (iditem_temporada, codigo_marca_producto, idlocal) VALUES (@t, @m, @l)", "@t", t, "@m", m, "@l", idlocal)
    End Sub

    Private Shared Sub InsertarCategoria(ByVal l As Datos.Lote, ByVal t As Object, ByVal m As Object, ByVal idlocal As Object, ByVal r As DataRow)
        l.Ejecutar("INSERT INTO reposicion_repo_categoria (iditem_temporada, codigo_marca_producto, idlocal, idcategoria) VALUES (@t, @m, @l, @c)", "@t", t, "@m", m, "@l", idlocal, "@c", r("idcategoria"))
    End Sub

    Private Shared Sub InsertarLinea(ByVal l As Datos.Lote, ByVal t As Object, ByVal m As Object, ByVal idlocal As Object, ByVal r As DataRow)
        l.Ejecutar("INSERT INTO reposicion_repo_linea (iditem_temporada, codigo_marca_producto, idlocal, idcategoria, idlinea, safety_stock, outline_max_linea) VALUES (@t, @m, @l, @c, @li, @s, @o)",
                   "@t", t, "@m", m, "@l", idlocal, "@c", r("idcategoria"), "@li", r("idlinea"), "@s", Numero(r, "safety_stock"), "@o", Numero(r, "outline_max_linea"))
    End Sub

    Private Shared Function Numero(ByVal r As DataRow, ByVal c As String) As Integer
        ' A missing column or a null gives 0. Otherwise Val reads the leading number and CInt
        ' rounds it: "12.7" gives 13, "12.5" gives 12 (rounding to even), and "abc" gives 0.
        Return If(r.Table.Columns.Contains(c) AndAlso Not IsDBNull(r(c)), CInt(Val(r(c))), 0)
    End Function

    ''' <summary>Rows whose "ok" column is ticked (all rows when there is no such column).</summary>
    Private Shared Function Marcados(ByVal dt As DataTable) As List(Of DataRow)
        Dim l As New List(Of DataRow)
        ' A null table yields an empty list, so a level passed as Nothing inserts nothing.
        If dt Is Nothing Then Return l
        For Each r As DataRow In dt.Rows
            ' Rows marked Deleted are skipped, since reading their current values would throw.
            If r.RowState = DataRowState.Deleted Then Continue For
            ' "ok" is compared as lower-case text, so both Boolean True (CStr gives "True") and
            ' the string "true" count as ticked; "1", "S" or a null do not.
            If Not dt.Columns.Contains("ok") OrElse (Not IsDBNull(r("ok")) AndAlso CStr(r("ok")).ToLower() = "true") Then l.Add(r)
        Next
        Return l
    End Function

End Class
