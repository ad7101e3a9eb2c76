''' <summary>Price lists under the other name the label screen uses; the prices are ListaPrecio_BL's.</summary>
Public Class Lista_Precio_BL

    ''' <summary>The products of the list with their price (first price type), of the given categories, lines and brands (Nothing: any),
    ''' searched as TipoBusqueda says, for labels.</summary>
    Public Shared Function Listar_Todos_Detalles_Productos(ByVal IdLista As Object, ByVal Codigo_Producto As Object, ByVal Categorias As String(), ByVal Lineas As String(),
                                                           ByVal Marcas As String(), ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal Flag As Boolean) As DataTable
        Dim sql = "SELECT FALSE AS ok, x.codigo_producto, x.producto, x.codigo_barras, a.marca, x.categoria, x.linea, x.color, x.talla, x.precio, x.precio AS precio_soles, x.simbolo_moneda, " &
            "x.producto AS descripcion_complementaria FROM (" & ListaPrecio_BL.Detalle & " WHERE d.idlista = @lista AND d.idprecio = (SELECT MIN(z.idprecio) FROM lista_precio_detalle z " &
            "WHERE z.idlista = d.idlista AND z.codigo_producto = d.codigo_producto)) x JOIN producto a ON a.codigo_producto = x.codigo_producto WHERE 1 = 1" &
            Producto_BL.Busqueda(TipoBusqueda, Filtro)
        If CStr(If(Codigo_Producto, "")) <> "" Then sql &= " AND a.codigo_producto = @cod"
        sql &= Lista("a.codigo_categoria", Categorias) & Lista("a.codigo_linea", Lineas) & Lista("a.codigo_marca", Marcas)
        Dim texto = CStr(If(Filtro, "")).Trim()
        Return Datos.Tabla(sql & " ORDER BY x.codigo_producto", "@lista", CInt(Val(If(IdLista, 0))), "@cod", CStr(If(Codigo_Producto, "")), "@texto", texto, "@ini", texto & "%",
                           "@como", "%" & texto.ToUpper() & "%")
    End Function

    ''' <summary>" AND columna IN (n, ...)" for the numeric codes given ("" when none).</summary>
    Private Shared Function Lista(ByVal Columna As String, ByVal Codigos As String()) As String
        If Codigos Is Nothing OrElse Codigos.Length = 0 Then Return ""
        Return " AND " & Columna & " IN (" & String.Join(", ", Array.ConvertAll(Codigos, Function(c) CInt(Val(c)).ToString())) & ")"
    End Function

End Class
