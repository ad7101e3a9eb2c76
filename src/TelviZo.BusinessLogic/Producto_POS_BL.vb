''' <summary>Products as the register sells them: with the branch's list price (lista_precio_detalle of m_sucursales.idlista) and the
''' stock of its warehouse (almacen_saldo).</summary>
Public Class Producto_POS_BL

    Private Const Columnas As String = "SELECT p.codigo_producto, p.codigo_producto AS codigo, p.producto, p.abreviado, p.codigo_unimed, p.unidad_medida AS unimed, p.codigo_categoria, p.categoria, " &
        "p.codigo_linea, p.linea, p.codigo_sublinea, p.sublinea, p.codigo_marca, p.marca, CAST(p.codigotemporada AS varchar(10)) AS codigo_temporada, p.temporada, p.color, " &
        "p.codigo_barras, p.codigo_padre AS codigo_generico, p.flag_inafecto, p.flag_no_kardex, p.flag_icbper, p.flag_consignacion, p.codigo_estado, " &
        "COALESCE(l.precio_publico, p.precio, 0) AS precio_publico, COALESCE(l.precio_publico, p.precio, 0) AS precio_unitario, COALESCE(l.porc_descuento_publico, 0) AS porc_descuento, " &
        "COALESCE(l.precio_dist, 0) AS precio_distribuidor, COALESCE(s.saldo, 0) AS stock FROM producto p " &
        "LEFT JOIN lista_precio_detalle l ON l.codigo_producto = p.codigo_producto AND l.idlista = (SELECT idlista FROM m_sucursales WHERE idsucursal = @suc) " &
        "AND l.idprecio = (SELECT COALESCE(idprecio, l.idprecio) FROM m_sucursales WHERE idsucursal = @suc) " &
        "LEFT JOIN almacen_saldo s ON s.codigo_producto = p.codigo_producto AND s.idalmacen = @alm WHERE 1 = 1"

    ''' <summary>The products for the register: Codigo_Producto (when given) that one; else those of the category, line, brand and list that
    ''' match the text Filtro as TipoBusqueda says (code, description, bar code).</summary>
    Public Shared Function Listar_Todos(ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object,
                                        ByVal Codigo_Marca As Object, ByVal IdLista As Object, ByVal Codigo_Producto As Object, ByVal Codigo_Generico As Object) As DataTable
        Dim sql = Columnas
        ' Nothing and DBNull both become an empty code, so either means no single product was
        ' asked for.
        Dim cod = CStr(If(IsDBNull(Codigo_Producto), "", If(Codigo_Producto, ""))).Trim()
        ' A given code returns that product alone, ignoring state and every other filter, so a
        ' product not in state '01' can still be found by code.
        If cod <> "" Then
            sql &= " AND p.codigo_producto = @cod"
        Else
            sql &= " AND p.codigo_estado = '01'"
            ' An empty value or "0" means no filter; the column is cast to text so it compares
            ' with the string parameter.
            If CStr(If(Codigo_Categoria, "")) <> "" AndAlso CStr(Codigo_Categoria) <> "0" Then sql &= " AND CAST(p.codigo_categoria AS varchar(10)) = @cat"
            If CStr(If(Codigo_Linea, "")) <> "" AndAlso CStr(Codigo_Linea) <> "0" Then sql &= " AND CAST(p.codigo_linea AS varchar(10)) = @lin"
            ' Brand is numeric: Val turns Nothing or non-numeric text into 0, which drops the
            ' filter.
            If Val(If(Codigo_Marca, 0)) <> 0 Then sql &= " AND p.codigo_marca = @mar"
            If CStr(If(Codigo_Generico, "")) <> "" Then sql &= " AND p.codigo_padre = @gen"
            If CStr(If(Filtro, "")).Trim() <> "" Then
                ' A missing TipoBusqueda becomes 0 here, and any value not listed falls to Case
                ' Else, which searches code prefix, description and bar code at once.
                Select Case CInt(Val(If(TipoBusqueda, 0)))
                    Case eTipoBusqueda.Codigo, eTipoBusqueda.igualcodigo : sql &= " AND p.codigo_producto LIKE @f || '%'"
                    Case eTipoBusqueda.Descripcion : sql &= " AND p.producto LIKE '%' || @f || '%'"
                    Case eTipoBusqueda.CodigoBarra : sql &= " AND p.codigo_barras = @f"
                    Case Else : sql &= " AND (p.codigo_producto LIKE @f || '%' OR p.producto LIKE '%' || @f || '%' OR p.codigo_barras = @f)"
                End Select
            End If
        End If
        ' Every parameter is passed even when its clause was not added; the warehouse comes from
        ' the idalmacen app setting, and the text is trimmed as it was when tested.
        Return Datos.Tabla(sql & " ORDER BY p.producto", "@suc", Datos.IdSucursal(), "@alm", CInt(Val(ConfigurationManager.AppSettings("idalmacen"))), "@cod", cod,
                           "@cat", CStr(If(Codigo_Categoria, "")), "@lin", CStr(If(Codigo_Linea, "")), "@mar", CInt(Val(If(Codigo_Marca, 0))), "@gen", CStr(If(Codigo_Generico, "")),
                           "@f", CStr(If(Filtro, "")).Trim())
    End Function

    ''' <summary>The product (an empty entity when it does not exist).</summary>
    Public Shared Function Obtener(ByVal Codigo_Producto As Object) As Producto_POS_BE
        ' There is no state filter here, so inactive products are returned too; a missing row
        ' yields a new, empty entity rather than Nothing.
        Return If(Datos.Obtener(Of Producto_POS_BE)(Columnas & " AND p.codigo_producto = @cod", "@suc", Datos.IdSucursal(), "@alm", CInt(Val(ConfigurationManager.AppSettings("idalmacen"))),
                                                    "@cod", CStr(If(Codigo_Producto, ""))), New Producto_POS_BE)
    End Function

    ''' <summary>The products to add to a price list (codigo, producto ...), by category, line, season and brand, matching the text as TipoBusqueda says.</summary>
    Public Shared Function ListarTodos_ListaPrecio(ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object, ByVal Codigo_Temporada As Object, ByVal Codigo_Marca As Object,
                                                   ByVal Filtro As Object, ByVal TipoBusqueda As Object) As DataTable
        Dim sql = Columnas & " AND p.codigo_estado = '01'"
        If CStr(If(Codigo_Temporada, "")) <> "" AndAlso CStr(Codigo_Temporada) <> "0" Then sql &= " AND CAST(p.codigotemporada AS varchar(10)) = @tem"
        Dim t = Listar_Todos(Filtro, If(TypeOf TipoBusqueda Is String, eTipoBusqueda.Todos, TipoBusqueda), Codigo_Categoria, Codigo_Linea, Codigo_Marca, 0, "", "")
        ' Without a season (empty or "0"), the list from Listar_Todos is the result.
        If CStr(If(Codigo_Temporada, "")) = "" OrElse CStr(Codigo_Temporada) = "0" Then Return t
        ' With a season, the rows come from sql: active products of that season, with the branch
        ' price and warehouse stock of Columnas.
        Return Datos.Tabla("SELECT x.* FROM (" & sql & ") x WHERE x.codigo_producto IN (SELECT codigo_producto FROM producto WHERE CAST(codigotemporada AS varchar(10)) = @tem)",
                           "@suc", Datos.IdSucursal(), "@alm", CInt(Val(ConfigurationManager.AppSettings("idalmacen"))), "@tem", CStr(Codigo_Temporada))
    End Function

End Class
