''' <summary>Generic products (codigo_generico) of the price lists.</summary>
Public Class Generico_BL

    ''' <summary>The generic products of the category, line, season and brand given (empty or 0: any), whose code or name
    ''' match Filtro as TipoBusqueda says (Codigo, Descripcion, otherwise either).</summary>
    Public Shared Function ListarTodos_ListaPrecio(ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object, ByVal Codigo_Temporada As Object,
                                                   ByVal Codigo_Marca As Object, ByVal Filtro As String, ByVal TipoBusqueda As Object) As DataTable
        ' "WHERE 1 = 1" lets each optional condition below be appended with a plain AND.
        Dim sql = "SELECT g.codigo_generico, g.generico, g.codigo_categoria, g.codigo_linea, g.codigo_temporada, g.codigo_marca, g.codigo_estado FROM generico g WHERE 1 = 1"
        ' Nothing, "" or "0" leaves the category unfiltered; line, season and brand follow the
        ' same rule.
        If CStr(If(Codigo_Categoria, "")) <> "" AndAlso CStr(Codigo_Categoria) <> "0" Then sql &= " AND g.codigo_categoria = @cat"
        If CStr(If(Codigo_Linea, "")) <> "" AndAlso CStr(Codigo_Linea) <> "0" Then sql &= " AND g.codigo_linea = @lin"
        If CStr(If(Codigo_Temporada, "")) <> "" AndAlso CStr(Codigo_Temporada) <> "0" Then sql &= " AND g.codigo_temporada = @tem"
        If CStr(If(Codigo_Marca, "")) <> "" AndAlso CStr(Codigo_Marca) <> "0" Then sql &= " AND g.codigo_marca = @mar"
        Dim texto = If(Filtro, "").Trim()
        If texto <> "" Then
            ' TipoBusqueda is compared in lower case, so "Codigo" and "CODIGO" both search the
            ' code only; any other value searches code or name.
            Select Case If(TipoBusqueda, "").ToString().ToLower()
                Case "codigo" : sql &= " AND g.codigo_generico LIKE @t"
                ' The name is upper-cased on both sides, so the name search ignores case. The code
                ' is compared as stored against the upper-cased pattern.
                Case "descripcion" : sql &= " AND UPPER(g.generico) LIKE @t"
                Case Else : sql &= " AND (g.codigo_generico LIKE @t OR UPPER(g.generico) LIKE @t)"
            End Select
        End If
        ' Every parameter is sent even when its condition was not added. The brand is sent as an
        ' integer through Val (Nothing gives 0); the others go as strings. The text is wrapped in
        ' wildcards, so "polo" becomes "%POLO%".
        Return Datos.Tabla(sql & " ORDER BY g.codigo_generico", "@cat", CStr(Codigo_Categoria), "@lin", CStr(Codigo_Linea), "@tem", CStr(Codigo_Temporada),
                           "@mar", CInt(Val(If(Codigo_Marca, 0))), "@t", "%" & texto.ToUpper() & "%")
    End Function

End Class
