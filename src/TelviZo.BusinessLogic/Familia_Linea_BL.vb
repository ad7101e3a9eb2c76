''' <summary>Lines under the other name the screens use; the logic is FamiliaLinea_BL's.</summary>
Public Class Familia_Linea_BL

    Public Shared Function Lista_CB(ByVal IdCategoria As Object, Optional ByVal Todos As Boolean = False) As DataTable
        Return FamiliaLinea_BL.Lista_CB(IdCategoria, Todos)
    End Function

    ''' <summary>The lines of the category (one line, or all when 0) to pick for a price list's discounts (ok, codigo_categoria, codigo_linea,
    ''' categoria, linea, porc_descuento, porc_descuento_publico).</summary>
    Public Shared Function Listar_Todos(ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object, Optional ByVal Todos As Boolean = False) As DataTable
        Return Datos.Tabla("SELECT FALSE AS ok, x.codigo_categoria, x.codigo_linea, x.categoria, x.linea, 0.0 AS porc_descuento, 0.0 AS porc_descuento_publico FROM (" &
                           FamiliaLinea_BL.Columnas & " WHERE l.codigo_estado = '01' AND (@cat = 0 OR l.idcategoria = @cat) AND (@lin = 0 OR l.idlinea = @lin)) x ORDER BY x.categoria, x.linea",
                           "@cat", CInt(Val(If(Codigo_Categoria, 0))), "@lin", CInt(Val(If(Codigo_Linea, 0))))
    End Function

End Class
