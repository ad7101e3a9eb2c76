' Reads and writes products and their side tables. The lists start from the Lista query, which
' ends in WHERE 1 = 1. Each caller splices extra columns and joins in by replacing the text " FROM
' producto a ", appends the conditions built by Busqueda, Familia, EnCodigos and Datos.Filtro, and
' passes the parameters that Parametros and EnCodigos collect. Saving goes through Guardar, which
' opens one Datos.Lote, lets Grabar write the product row, refresh its names (Nombres) and replace
' each side list that is not Nothing, then lets GrabarHijos copy the model into its new children,
' and confirms at the end. eliminar refuses a product still found in the use tables before
' deleting it with its side rows, and the Topes region keeps the minimum and maximum stock per
' warehouse in producto_tope.
Imports System.Collections.Generic

''' <summary>Products (table producto) under their family (category, line, sub-line, group), brand and unit, with their
''' purchase data, characteristics, recipe, images, technical sheet, children (sizes/colours) and the stock limits per
''' warehouse. The names of family, brand, unit ... are kept in producto beside their codes (Nombres).</summary>
Public Class Producto_BL

    ''' <summary>
    ''' The product columns that Obtener reads and Grabar writes. Other code edits this text by
    ''' exact match: Grabar drops ", idauditoria" and ", secuencia_producto", and GrabarHijos drops
    ''' "codigo_producto, producto, ", "codigo_padre, " and "flag_padre, ". Reordering or respacing
    ''' these names therefore silently changes those statements.
    ''' </summary>
    Private Const Columnas As String = "codigo_producto, producto, producto2, nombre_producto, abreviado, codigo_unimed, codigo_categoria, codigo_linea, " &
        "codigo_sublinea, idgrupo, codigo_marca, codigo_barras, codigo_padre, codigo_estado, tipo_producto, flag_inafecto, flag_percepcion, flag_no_kardex, " &
        "flag_consignacion, flag_padre, flag_solo_padre, flag_maquinaria, flag_retornable, flag_requiere_lote, flag_donacion, flag_icbper, flag_gratuita, " &
        "flag_planificacion, flag_automatico, secuencia_producto, codigo_presentacion, partida_arancelaria, estilo, factor, tolerancia_ingreso, codigo_botella, " &
        "codigo_caja, codigo_amarre, idpersona, comision, peso_bruto, peso_neto, coleccion, idauditoria"

    ''' <summary>The names kept beside the codes, taken from the family, brand and unit tables.</summary>
    Private Const Nombres As String = "UPDATE producto SET categoria = (SELECT c.categoria FROM familia_categoria c WHERE c.idcategoria = producto.codigo_categoria), " &
        "linea = (SELECT l.linea FROM familia_linea l WHERE l.idcategoria = producto.codigo_categoria AND l.idlinea = producto.codigo_linea), " &
        "sublinea = (SELECT s.sublinea FROM familia_sublinea s WHERE s.idcategoria = producto.codigo_categoria AND s.idlinea = producto.codigo_linea AND s.idsublinea = producto.codigo_sublinea), " &
        "grupo = (SELECT g.grupo FROM familia_grupo g WHERE g.idcategoria = producto.codigo_categoria AND g.idlinea = producto.codigo_linea AND g.idsublinea = producto.codigo_sublinea AND g.idgrupo = producto.idgrupo), " &
        "marca = (SELECT m.marca FROM marca m WHERE m.codigo_marca = producto.codigo_marca), " &
        "unidad_medida = (SELECT u.unidad_medida FROM unidad_medida u WHERE u.codigo_unimed = producto.codigo_unimed), " &
        "producto_padre = (SELECT MAX(p.producto) FROM producto p WHERE p.codigo_producto = producto.codigo_padre) WHERE codigo_producto = @Codigo_Producto"

    ''' <summary>
    ''' The base of the product lists, also visible to other classes (Friend). It ends in WHERE 1 =
    ''' 1, so every appended condition starts with " AND". Callers splice columns in with Replace on
    ''' " FROM producto a ", and Listar_Todos2 removes "a.precio, ", so both texts must stay exactly
    ''' as written and the first must appear only once. codigo_compra is the product's lowest
    ''' purchase code.
    ''' </summary>
    Friend Const Lista As String = "SELECT a.codigo_producto, a.producto, a.producto2, a.nombre_producto, a.codigo_padre, a.producto_padre AS descripcion_padre, " &
        "a.codigo_unimed, a.unidad_medida, a.codigo_categoria, a.codigo_categoria AS idcategoria, a.categoria, a.codigo_linea, a.codigo_linea AS idlinea, a.linea, " &
        "a.codigo_sublinea, a.codigo_sublinea AS idsublinea, a.sublinea, a.idgrupo, a.grupo, a.codigo_marca, a.marca, a.codigo_barras, a.codigo_padre AS codigo_generico, " &
        "a.flag_inafecto, a.flag_no_kardex, a.flag_planificacion, a.flag_padre, a.flag_retornable, a.codigo_botella, a.codigo_caja, a.tipo_producto, t.descripcion AS tipo_prod, " &
        "a.coleccion, a.origen, a.temporada, a.talla, a.color, a.precio, a.codigo_estado, a.idauditoria, a.fecha_registro, " &
        "(SELECT MIN(c.codigo_compra) FROM producto_compra c WHERE c.codigo_producto = a.codigo_producto) AS codigo_compra " &
        "FROM producto a LEFT JOIN tipo_producto t ON t.tipo_producto = a.tipo_producto WHERE 1 = 1"

    ''' <summary>The search of the product lists: Filtro as TipoBusqueda says (code, description, barcode, purchase code ...).</summary>
    Friend Shared Function Busqueda(ByVal TipoBusqueda As Object, ByVal Filtro As Object) As String
        ' A blank filter adds no condition; Parametros still passes @texto, @ini and @como, which
        ' then go unused.
        Dim texto = CStr(If(Filtro, "")).Trim()
        If texto = "" Then Return ""
        ' A Nothing or non-numeric TipoBusqueda becomes 0 through Val; a number matching no case
        ' falls into Case Else.
        Select Case CInt(Val(If(TipoBusqueda, 0)))
            Case eTipoBusqueda.Codigo, eTipoBusqueda.igualcodigo
                ' @ini is the text plus "%", so both kinds match by prefix, with case as typed:
                ' "TC1" finds "TC1" and "TC10".
                Return " AND a.codigo_producto LIKE @ini"
            Case eTipoBusqueda.Descripcion
                ' @como is "%TEXT%" in upper case and is compared with the upper-cased name, so
                ' the match is a case-insensitive contains.
                Return " AND UPPER(a.producto) LIKE @como"
            Case eTipoBusqueda.CodigoBarra
                ' @texto is the trimmed text as typed, compared for equality.
                Return " AND a.codigo_barras = @texto"
            Case eTipoBusqueda.CodigoCompra
                ' A product matches when any of its purchase codes contains the upper-cased text.
                Return " AND a.codigo_producto IN (SELECT c.codigo_producto FROM producto_compra c WHERE c.codigo_compra LIKE @como)"
            Case eTipoBusqueda.Ninguno, eTipoBusqueda.Nada
                ' These types list without any text condition, even when text was typed.
                Return ""
            Case Else
                ' Any other type searches name, code and barcode at once.
                Return " AND (UPPER(a.producto) LIKE @como OR a.codigo_producto LIKE @como OR a.codigo_barras = @texto)"
        End Select
    End Function

    Private Shared Function Familia(ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object) As String
        Dim s = ""
        If Val(If(Codigo_Categoria, 0)) <> 0 Then s &= " AND a.codigo_categoria = @cat"
        If Val(If(Codigo_Linea, 0)) <> 0 Then s &= " AND a.codigo_linea = @lin"
        Return s
    End Function

    ''' <summary>The condition that the column is one of the codes: one code, or those checked in a checked combo (an array); none when none is
    ''' given. Their parameters (Nombre0, Nombre1 ...) are added to p.</summary>
    Private Shared Function EnCodigos(Columna As String, Nombre As String, Codigos As Object, p As List(Of Object)) As String
        ' Only a String() is read as several codes; any other value is taken as one code through
        ' CStr, and Nothing becomes "". Codes that are 0, blank or not numeric are dropped.
        Dim c = Array.FindAll(If(TryCast(Codigos, String()), {CStr(If(Codigos, ""))}), Function(m) Val(m) <> 0)
        For i = 0 To c.Length - 1
            ' Parameter names follow the positions of the kept codes. {"5", "0", "7"} with Nombre
            ' "@mar" gives @mar0 = 5, @mar1 = 7 and " AND a.codigo_marca IN (@mar0, @mar1)".
            p.AddRange({Nombre & i, CInt(Val(c(i)))})
        Next
        ' With no code left the condition is empty and the column is not restricted.
        Return If(c.Length = 0, "", " AND " & Columna & " IN (" & String.Join(", ", Enumerable.Range(0, c.Length).Select(Function(i) Nombre & i)) & ")")
    End Function

    Private Shared Function Parametros(ByVal Filtro As Object, ParamArray extra() As Object) As Object()
        Dim texto = CStr(If(Filtro, "")).Trim()
        Dim l As New List(Of Object)(New Object() {"@texto", texto, "@ini", texto & "%", "@como", "%" & texto.ToUpper() & "%"})
        l.AddRange(extra)
        Return l.ToArray()
    End Function

    Public Shared Function Listar_Todos(ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object,
                                        ByVal FiltroGeneral As Object, ByVal Flag_Activos As Object, ByVal IdItem As Object, ByVal Flag_Caracteristica As Object,
                                        ByVal Flag_Stock As Object, ByVal Codigo_Marca As Object) As DataTable
        ' Only Lista carries " FROM producto a "; the conditions added here come after it, which
        ' the Replace calls below rely on.
        Dim sql = Lista & Busqueda(TipoBusqueda, Filtro) & Familia(Codigo_Categoria, Codigo_Linea) & Datos.Filtro(FiltroGeneral)
        ' The comparison ignores case, so a Boolean True (CStr gives "True") also turns it on. The
        ' inserted text ends in the same " FROM producto a ", which keeps the second Replace
        ' working. stock_global is null for a product with no kardex lines.
        If CStr(If(Flag_Stock, "")).ToLower() = "true" Then
            ' the stock in every warehouse: kardex lines, exits negative, of documents not annulled
            sql = sql.Replace(" FROM producto a ", ", (SELECT SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END) FROM detalle_kardex d " &
                              "JOIN kardex k ON k.idkardex = d.idkardex WHERE d.codigo_producto = a.codigo_producto AND k.codigo_estado <> '05') AS stock_global FROM producto a ")
        End If
        ' the buyer of its category and the items of its characteristics SUBCATEGORIA, MATERIAL and VIGENCIA
        Dim items = String.Join(", ", Array.ConvertAll({"SUBCATEGORIA", "MATERIAL", "VIGENCIA"}, Function(c) "(SELECT MAX(i.item) FROM producto_caracteristica x JOIN caracteristica_item i " &
            "ON i.iditem = x.iditem JOIN caracteristica k ON k.idcaracteristica = x.idcaracteristica WHERE x.codigo_producto = a.codigo_producto AND k.identificador = '" & c & "') AS " & c.ToLower()))
        ' to pick for an agreement (ok, cantidad): the agreement not annulled that already holds it (documento, flag_acuerdo)
        sql = sql.Replace(" FROM producto a ", ", (SELECT f.usuario_comprador FROM familia_categoria f WHERE f.idcategoria = a.codigo_categoria) AS comprador, " & items &
            ", FALSE AS ok, 0.0 AS cantidad, ac.documento, CASE WHEN ac.documento IS NULL THEN 'N' ELSE 'S' END AS flag_acuerdo FROM producto a " &
            "LEFT JOIN LATERAL (SELECT 'AC-' || CAST(MAX(ad.idacuerdo) AS varchar(10)) AS documento FROM acuerdo_proveedor_detalle ad JOIN acuerdo_proveedor ap ON ap.idacuerdo = ad.idacuerdo " &
            "WHERE ad.codigo_producto = a.codigo_producto AND ap.codigo_estado <> '05') ac ON TRUE ")
        ' one brand, or the brands checked in Man_Producto (their codes as an array)
        Dim p As New List(Of Object)(Parametros(Filtro, "@cat", CInt(Val(If(Codigo_Categoria, 0))), "@lin", CInt(Val(If(Codigo_Linea, 0))), "@item", CInt(Val(If(IdItem, 0)))))
        ' EnCodigos appends its @mar parameters to p, which is built just before, so the order of
        ' these two steps matters.
        sql &= EnCodigos("a.codigo_marca", "@mar", Codigo_Marca, p)
        ' @item is always passed; the condition is added only for a non-blank, nonzero item.
        If CStr(If(IdItem, "")) <> "" AndAlso Val(IdItem) <> 0 Then sql &= " AND a.codigo_producto IN (SELECT x.codigo_producto FROM producto_caracteristica x WHERE x.iditem = @item)"
        Return Datos.Tabla(sql & " ORDER BY a.producto", p.ToArray())
    End Function

    ''' <summary>The products to pick for a movement or an order: of the supplier (its purchase codes or agreements; 0 any), with their stock in the
    ''' warehouse (stock_fecha, disponible; only those with stock when Flag_Con_Stock is 'S'), last cost there, last purchase price (importe) and the
    ''' supplier's purchase currency (codigo_moneda; none without a supplier, so a picker with no order takes any product).</summary>
    Public Shared Function Listar_Todos2(ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object,
                                         ByVal FiltroGeneral As Object, ByVal IdProveedor As Object, ByVal IdAlmacen As Object, ByVal Flag_Con_Stock As Object) As DataTable
        ' The non-annulled kardex lines of the product, in warehouse @alm or in every warehouse
        ' when it is 0; used both for the stock and for the last costs.
        Const Kardex As String = "FROM detalle_kardex d JOIN kardex k ON k.idkardex = d.idkardex WHERE d.codigo_producto = a.codigo_producto AND k.codigo_estado <> '05' AND (@alm = 0 OR k.idalmacen = @alm)"
        ' the unit cost (soles, dollars) of the product's last line with a cost in the warehouse
        Dim Ultimo = Function(c As String) "(SELECT d." & c & " / NULLIF(d.cantidad, 0) " & Kardex & " AND d." & c & " > 0 ORDER BY k.fecha DESC, k.idkardex DESC LIMIT 1) AS " & c
        ' Lista is wrapped as the subquery x so the outer query can filter on stock_fecha, a
        ' computed column the inner WHERE cannot refer to; a.precio is removed from it, and
        ' disponible repeats stock_fecha. The last cost is the newest line with a positive cost
        ' divided by its quantity (150 over 12 gives 12.5; a zero quantity gives null). importe is
        ' the highest purchase price among the supplier's codes, or among all codes when @prov is
        ' 0. With a supplier, only products that have one of its purchase codes or appear in one
        ' of its agreements are listed.
        Dim sql = "SELECT x.*, x.stock_fecha AS disponible FROM (" & Lista.Replace("a.precio, ", "").Replace(" FROM producto a ", ", FALSE AS ok, 0.0 AS cantidad, 0.0 AS porc_descuento, " &
            "0 AS idmaquinaria, CAST('' AS varchar(50)) AS codigo_producto_conversion, CAST(NULL AS varchar(20)) AS cuenta_consumo, CAST(NULL AS varchar(20)) AS cuenta_costo, " &
            "COALESCE((SELECT SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -d.cantidad ELSE d.cantidad END) " & Kardex & "), 0) AS stock_fecha, " &
            Ultimo("costo_movimiento") & ", " & Ultimo("costo_movimientod") & ", " &
            "COALESCE((SELECT MAX(c.precio_compra) FROM producto_compra c WHERE c.codigo_producto = a.codigo_producto AND (@prov = 0 OR c.idpersona = @prov)), 0) AS importe, " &
            "(SELECT MAX(m.abreviado) FROM producto_compra c JOIN moneda m ON m.codigo_moneda = c.codigo_moneda_compra WHERE c.codigo_producto = a.codigo_producto) AS moneda_abreviado, " &
            "(SELECT MAX(c.codigo_moneda_compra) FROM producto_compra c WHERE c.codigo_producto = a.codigo_producto AND c.idpersona = @prov) AS codigo_moneda, " &
            "CASE WHEN EXISTS (SELECT 1 FROM acuerdo_proveedor_detalle ad JOIN acuerdo_proveedor ap ON ap.idacuerdo = ad.idacuerdo WHERE ad.codigo_producto = a.codigo_producto " &
            "AND ap.codigo_estado <> '05' AND (@prov = 0 OR ap.idproveedor = @prov)) THEN 'S' ELSE 'N' END AS flag_acuerdo FROM producto a ") &
            Busqueda(TipoBusqueda, Filtro) & Familia(Codigo_Categoria, Codigo_Linea) & Datos.Filtro(FiltroGeneral) &
            " AND (@prov = 0 OR a.codigo_producto IN (SELECT c.codigo_producto FROM producto_compra c WHERE c.idpersona = @prov) OR a.codigo_producto IN (SELECT ad.codigo_producto " &
            "FROM acuerdo_proveedor_detalle ad JOIN acuerdo_proveedor ap ON ap.idacuerdo = ad.idacuerdo WHERE ap.idproveedor = @prov))) x"
        ' Nothing counts as "N"; only "S" keeps just the products with positive stock.
        If CStr(If(Flag_Con_Stock, "N")) = "S" Then sql &= " WHERE x.stock_fecha > 0"
        Return Datos.Tabla(sql & " ORDER BY x.producto", Parametros(Filtro, "@cat", CInt(Val(If(Codigo_Categoria, 0))), "@lin", CInt(Val(If(Codigo_Linea, 0))),
                                                                     "@prov", CInt(Val(If(IdProveedor, 0))), "@alm", CInt(Val(If(IdAlmacen, 0)))))
    End Function

    ''' <summary>The active products to ask for in a purchase request (ok, cantidad, importe to fill), with the accounts of their family
    ''' (sub-line, else line, else category) and, for a supplier (IdPersona; 0 any), only those it sells.</summary>
    Public Shared Function Listar_Todos3(ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object,
                                         ByVal FiltroGeneral As Object, ByVal IdPersona As Object) As DataTable
        ' Each account is the sub-line's when not empty, else the line's when not empty, else the
        ' category's: sub-line "", line "6011" and category "6010" give "6011".
        Dim cuentas = String.Join(", ", Array.ConvertAll({"cuenta_activo", "cuenta_gasto", "cuenta_costo", "cuenta_compra"},
            Function(c) "COALESCE(NULLIF(s." & c & ", ''), NULLIF(l." & c & ", ''), f." & c & ") AS " & c))
        ' The family joins are inserted right after FROM producto a, ahead of Lista's own join.
        ' Only state '01' is kept, and ok, cantidad, importe and stock_fecha come as zero columns
        ' for the screen to fill.
        Dim sql = Lista.Replace(" FROM producto a ", ", FALSE AS ok, 0.0 AS cantidad, 0.0 AS importe, 0.0 AS stock_fecha, f.usuario_comprador AS comprador, " & cuentas &
            " FROM producto a LEFT JOIN familia_categoria f ON f.idcategoria = a.codigo_categoria LEFT JOIN familia_linea l ON l.idcategoria = a.codigo_categoria " &
            "AND l.idlinea = a.codigo_linea LEFT JOIN familia_sublinea s ON s.idcategoria = a.codigo_categoria AND s.idlinea = a.codigo_linea AND s.idsublinea = a.codigo_sublinea ") &
            " AND a.codigo_estado = '01'" & Busqueda(TipoBusqueda, Filtro) & Familia(Codigo_Categoria, Codigo_Linea) & Datos.Filtro(FiltroGeneral)
        ' A nonzero IdPersona keeps only products with a purchase code of that supplier.
        If Val(If(IdPersona, 0)) <> 0 Then sql &= " AND a.codigo_producto IN (SELECT c.codigo_producto FROM producto_compra c WHERE c.idpersona = @per)"
        Return Datos.Tabla(sql & " ORDER BY a.producto", Parametros(Filtro, "@cat", CInt(Val(If(Codigo_Categoria, 0))), "@lin", CInt(Val(If(Codigo_Linea, 0))), "@per", CInt(Val(If(IdPersona, 0)))))
    End Function

    Public Shared Function TraerProductosConPrecios(ByVal Filtro As Object, ByVal TipoBusqueda As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object,
                                                    ByVal FiltroGeneral As Object, ByVal IdLista As Object, ByVal IdPrecio As Object, ByVal IdAlmacen As Object) As DataTable
        ' The inner x is Lista with its filters. The price comes from the list row of @lista and
        ' @precio and falls back to the product's own precio when there is none; a row of 45 gives
        ' 45 for both precio_venta and importe. The currency is the list's, and stock_fecha sums
        ' signed kardex quantities in @alm, or in every warehouse for 0.
        Dim sql = "SELECT x.*, COALESCE(d.precio, x.precio) AS precio_venta, COALESCE(d.precio, x.precio) AS importe, COALESCE(d.porc_descuento, 0) AS porc_descuento, " &
            "m.abreviado AS moneda_abreviado, l.codigo_moneda, 0 AS cantidad, FALSE AS ok, COALESCE((SELECT SUM(CASE WHEN k.tipo_movimiento = 'S' THEN -dk.cantidad ELSE dk.cantidad END) " &
            "FROM detalle_kardex dk JOIN kardex k ON k.idkardex = dk.idkardex WHERE dk.codigo_producto = x.codigo_producto AND k.codigo_estado <> '05' AND (@alm = 0 OR k.idalmacen = @alm)), 0) AS stock_fecha " &
            "FROM (" & Lista & Busqueda(TipoBusqueda, Filtro) & Familia(Codigo_Categoria, Codigo_Linea) &
            Datos.Filtro(FiltroGeneral) & ") x LEFT JOIN lista_precio_detalle d ON d.codigo_producto = x.codigo_producto AND d.idlista = @lista AND d.idprecio = @precio " &
            "LEFT JOIN lista_precio l ON l.idlista = @lista LEFT JOIN moneda m ON m.codigo_moneda = l.codigo_moneda"
        ' The category code, sent as @cat.
        Dim tipo = CInt(Val(If(Codigo_Categoria, 0)))
        Return Datos.Tabla(sql & " ORDER BY x.producto", Parametros(Filtro, "@cat", tipo, "@lin", CInt(Val(If(Codigo_Linea, 0))), "@lista", CInt(Val(If(IdLista, 0))),
                                                                     "@precio", CInt(Val(If(IdPrecio, 0))), "@alm", CInt(Val(If(IdAlmacen, 0)))))
    End Function

    Public Shared Function Obtener(ByVal Codigo_Producto As Object) As Producto_BE
        ' Besides Columnas it reads idproducto, the family codes again under their id names, the
        ' unit name, and the unit's codigo_tributario as codigo_unimed_sunat.
        Dim BE = Datos.Obtener(Of Producto_BE)("SELECT " & Columnas & ", idproducto, codigo_categoria AS idcategoria, codigo_linea AS idlinea, codigo_sublinea AS idsublinea, " &
                                               "unidad_medida, (SELECT u.codigo_tributario FROM unidad_medida u WHERE u.codigo_unimed = producto.codigo_unimed) AS codigo_unimed_sunat FROM producto WHERE codigo_producto = @c", "@c", CStr(If(Codigo_Producto, "")))
        ' An unknown code gives an empty product whose lists stay Nothing.
        If BE Is Nothing Then Return New Producto_BE
        ' The lists are loaded with the code read from the row. Grabar replaces each list that is
        ' not Nothing, so saving a product read here writes these lists back as loaded.
        BE.Compras = Datos.Lista(Of Producto_BE.CompraBE)("SELECT * FROM producto_compra WHERE codigo_producto = @c", "@c", BE.Codigo_Producto)
        BE.ListaPrecios = Datos.Lista(Of Producto_BE.ListaPreciosBE)("SELECT idlista, idprecio, precio, porc_descuento AS descuento FROM lista_precio_detalle WHERE codigo_producto = @c", "@c", BE.Codigo_Producto)
        ' The alias idcaracterisca is spelled as the property that Grabar's insert reads as
        ' @Idcaracterisca.
        BE.Caracteristicas = Datos.Lista(Of Producto_BE.CaracteristicasBE)("SELECT c.caracteristica, x.idcaracteristica AS idcaracterisca, x.iditem, i.item, c.flag_planificacion " &
            "FROM producto_caracteristica x JOIN caracteristica c ON c.idcaracteristica = x.idcaracteristica LEFT JOIN caracteristica_item i ON i.iditem = x.iditem WHERE x.codigo_producto = @c", "@c", BE.Codigo_Producto)
        Return BE
    End Function

    ''' <summary>The product without its lists (Nothing when the code doesn't exist).</summary>
    Public Shared Function ObtenerLight(ByVal Codigo_Producto As Object) As Producto_BE
        ' The lists stay Nothing, so saving a product read here leaves its purchase, price,
        ' characteristic and other side rows untouched.
        Return Datos.Obtener(Of Producto_BE)("SELECT " & Columnas & ", codigo_categoria AS idcategoria, codigo_linea AS idlinea, codigo_sublinea AS idsublinea, unidad_medida " &
                                             "FROM producto WHERE codigo_producto = @c", "@c", CStr(If(Codigo_Producto, "")))
    End Function

    ''' <summary>The products whose codes are given as a quoted, comma-separated list ('a','b').</summary>
    Public Shared Function ObtenerLightTBHijos2(ByVal Codigos As String) As DataTable
        ' Codigos is placed in the SQL as given, so it must already be quoted and comma-separated.
        ' A blank value becomes '' so the IN list stays valid and matches no product.
        If If(Codigos, "").Trim() = "" Then Codigos = "''"
        Return Datos.Tabla(Lista & " AND a.codigo_producto IN (" & Codigos & ")")
    End Function

    Public Shared Function ObtenerCategoria(ByVal Codigo_Producto As Object) As Integer
        ' A Nothing result gives 0.
        Return CInt(Val(If(Datos.Escalar("SELECT codigo_categoria FROM producto WHERE codigo_producto = @c", "@c", CStr(If(Codigo_Producto, ""))), 0)))
    End Function

    Public Shared Function Obtener_Compra(ByVal Codigo_Producto As Object) As Producto_BE.CompraBE
        ' The first purchase code in order, or an empty CompraBE when the product has none.
        Return If(Datos.Obtener(Of Producto_BE.CompraBE)("SELECT * FROM producto_compra WHERE codigo_producto = @c ORDER BY codigo_compra", "@c", CStr(If(Codigo_Producto, ""))),
                  New Producto_BE.CompraBE)
    End Function

    ''' <summary>Next sequence of the products whose codes match the given filter.</summary>
    Public Shared Function Obtener_Codigo_Top(ByVal Filtro As String) As Integer
        ' MAX over no rows is null, so the first sequence is 1; when the highest is 17 the result
        ' is 18.
        Return CInt(Val(If(Datos.Escalar("SELECT COALESCE(MAX(secuencia_producto), 0) + 1 FROM producto WHERE 1 = 1" & Datos.Filtro(Filtro)), 1)))
    End Function

    ''' <summary>Next sequence (two digits) of the models whose code starts with the given prefix.</summary>
    Public Shared Function BuscarSecuenciaProductoPadre(ByVal Padre As Object, ByVal Largo As Integer) As String
        Dim prefijo = CStr(If(Padre, ""))
        ' Reads the characters after the prefix (up to 10) of each longer codigo_padre as a
        ' number, so they are expected to be digits: prefix "TC" with "TC07" and "TC12" gives 12.
        Dim n = Datos.Escalar("SELECT MAX(CAST(SUBSTRING(codigo_padre, @desde, 10) AS int)) FROM producto WHERE codigo_padre LIKE @p AND LENGTH(codigo_padre) > @largo",
                              "@desde", prefijo.Length + 1, "@p", prefijo & "%", "@largo", prefijo.Length)
        ' One more, padded to at least two digits: 12 gives "13", no match gives "01", and 99
        ' gives "100".
        Return (CInt(Val(If(n, 0))) + 1).ToString("00")
    End Function

    ''' <summary>Products of a family level and below (the code given, or of the category/line/sub-line/group given; 0 = any).</summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Producto As Object, ByVal IdCategoria As Object, ByVal IdLinea As Object, ByVal IdSubLinea As Object, ByVal IdGrupo As Object) As Integer
        ' Each filter left as '' or 0 matches any value.
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM producto WHERE (@c = '' OR codigo_producto = @c) AND (@cat = 0 OR codigo_categoria = @cat) AND (@lin = 0 OR codigo_linea = @lin) " &
                                  "AND (@sub = 0 OR codigo_sublinea = @sub) AND (@gru = 0 OR idgrupo = @gru)", "@c", CStr(If(Codigo_Producto, "")), "@cat", CInt(Val(If(IdCategoria, 0))),
                                  "@lin", CInt(Val(If(IdLinea, 0))), "@sub", CInt(Val(If(IdSubLinea, 0))), "@gru", CInt(Val(If(IdGrupo, 0)))))
    End Function

    ''' <summary>The product code that has the barcode ("" when none).</summary>
    Public Shared Function buscarBarra(ByVal Codigo_Barras As Object) As String
        ' MIN takes the lowest code when several products share the barcode.
        Return CStr(If(Datos.Escalar("SELECT MIN(codigo_producto) FROM producto WHERE codigo_barras = @b", "@b", CStr(If(Codigo_Barras, ""))), ""))
    End Function

    Public Shared Function validarCodigoExiste(ByVal Codigo_Producto As Object) As Boolean
        Return CInt(Datos.Escalar("SELECT COUNT(*) FROM producto WHERE codigo_producto = @c", "@c", CStr(If(Codigo_Producto, "")))) > 0
    End Function

    ''' <summary>The box (C) or bottle (B) product of a product (an empty product when it has none).</summary>
    Public Shared Function buscarCodigoEnvase(ByVal Codigo_Producto As Object, ByVal Tipo As String) As Producto_BE
        ' Any Tipo other than "C", Nothing included, reads the bottle column.
        Dim columna = If(Tipo = "C", "codigo_caja", "codigo_botella")
        ' A self-join from the product to the product that its column names; the column text is
        ' one of the two fixed names above.
        Dim BE = Datos.Obtener(Of Producto_BE)("SELECT e.codigo_producto, e.producto, e.codigo_unimed FROM producto p JOIN producto e ON e.codigo_producto = p." & columna &
                                               " WHERE p.codigo_producto = @c", "@c", CStr(If(Codigo_Producto, "")))
        ' Without a linked product the result is an empty product with code "".
        Return If(BE, New Producto_BE With {.Codigo_Producto = ""})
    End Function

    ''' <summary>The prices of the product in the suppliers' agreements in force.</summary>
    Public Shared Function buscarPrecioAcuerdo(ByVal Codigo_Producto As Object) As DataTable
        ' In force means not annulled and expiring now or later; the newest agreement comes first.
        Return Datos.Tabla("SELECT a.idacuerdo, a.idproveedor, p.persona AS proveedor, d.codigo_producto, d.importe, d.porc_descuento, a.codigo_moneda, m.abreviado AS moneda " &
                           "FROM acuerdo_proveedor a JOIN acuerdo_proveedor_detalle d ON d.idacuerdo = a.idacuerdo LEFT JOIN persona p ON p.idpersona = a.idproveedor " &
                           "LEFT JOIN moneda m ON m.codigo_moneda = a.codigo_moneda WHERE d.codigo_producto = @c AND a.codigo_estado <> '05' AND a.fecha_caducidad >= CURRENT_TIMESTAMP " &
                           "ORDER BY a.fecha_inicio DESC", "@c", CStr(If(Codigo_Producto, "")))
    End Function

    Public Shared Function Lista_CB_Tipo_Producto() As DataTable
        Return Datos.Tabla("SELECT tipo_producto, descripcion FROM tipo_producto ORDER BY tipo_producto")
    End Function

    Public Shared Function traerCaracteristiasPorProducto(ByVal Codigo_Producto As Object) As DataTable
        ' The LEFT JOIN keeps a characteristic whose item is missing, with a null item.
        Return Datos.Tabla("SELECT x.codigo_producto, x.idcaracteristica, c.caracteristica, c.identificador, x.iditem, i.item, c.flag_planificacion FROM producto_caracteristica x " &
                           "JOIN caracteristica c ON c.idcaracteristica = x.idcaracteristica LEFT JOIN caracteristica_item i ON i.iditem = x.iditem " &
                           "WHERE x.codigo_producto = @c ORDER BY x.idcaracteristica", "@c", CStr(If(Codigo_Producto, "")))
    End Function

    ''' <summary>The characteristic items (idcaracteristica, iditem) its children carry: a fabric's colours (none for no code).</summary>
    Public Shared Function traerItemsDeHijos(ByVal Codigo_Producto As Object) As DataTable
        ' @c <> '' keeps a blank code from matching products with a blank parent, and a product
        ' that is its own parent is not counted as a child. The same item can come back once per
        ' child.
        Return Datos.Tabla("SELECT x.idcaracteristica, x.iditem FROM producto p JOIN producto_caracteristica x ON x.codigo_producto = p.codigo_producto " &
                           "WHERE @c <> '' AND p.codigo_padre = @c AND p.codigo_producto <> @c", "@c", CStr(If(Codigo_Producto, "")))
    End Function

    Public Shared Function traerReceta(ByVal Codigo_Producto As Object) As DataTable
        ' The recipe's product comes back as idproducto and the input as codigo_producto, the name
        ' Grabar's recipe insert reads the input from.
        Return Datos.Tabla("SELECT r.codigo_producto AS idproducto, r.codigo_insumo AS codigo_producto, p.producto, r.cantidad, r.codigo_unimed FROM producto_receta r " &
                           "LEFT JOIN producto p ON p.codigo_producto = r.codigo_insumo WHERE r.codigo_producto = @c", "@c", CStr(If(Codigo_Producto, "")))
    End Function

    Public Shared Function TraerImagenesPorProducto(ByVal Codigo_Producto As Object) As DataTable
        Return Datos.Tabla("SELECT codigo_producto, imagen FROM producto_imagen WHERE codigo_producto = @c ORDER BY idimagen", "@c", CStr(If(Codigo_Producto, "")))
    End Function

    Public Shared Function traerFichaTecnicaTelas(ByVal Codigo_Producto As Object) As Producto_BE.FichaTecnicaBE
        ' An empty sheet when the product has none.
        Return If(Datos.Obtener(Of Producto_BE.FichaTecnicaBE)("SELECT * FROM producto_ficha_tecnica WHERE codigo_producto = @c", "@c", CStr(If(Codigo_Producto, ""))),
                  New Producto_BE.FichaTecnicaBE)
    End Function

    ''' <summary>Fabrics (products with a technical sheet) of the season (the item of their characteristic TEMPORADAS); Filtro is given SQL over the product (alias a, its category as idcategoria).</summary>
    Public Shared Function listaTelasConFichaTecnica(ByVal Filtro As Object, ByVal Temporada As Object) As DataTable
        ' The derived table a adds idcategoria so Filtro can name the category that way. A product
        ' with no TEMPORADAS item stays, with a null temporada, unless a season is asked for; one
        ' with several such items comes once per item.
        Return Datos.Tabla("SELECT a.codigo_producto, a.codigo_padre, a.producto, a.unidad_medida, a.marca, t.item AS temporada, pe.persona, f.* FROM producto_ficha_tecnica f " &
                           "JOIN (SELECT p.*, p.codigo_categoria AS idcategoria FROM producto p) a ON a.codigo_producto = f.codigo_producto LEFT JOIN (producto_caracteristica pc " &
                           "JOIN caracteristica c ON c.idcaracteristica = pc.idcaracteristica AND c.identificador = 'TEMPORADAS' JOIN caracteristica_item t ON t.iditem = pc.iditem) ON pc.codigo_producto = a.codigo_producto " &
                           "LEFT JOIN persona pe ON pe.idpersona = a.idpersona WHERE (@t = 0 OR t.iditem = @t)" & Datos.Filtro(Filtro) & " ORDER BY a.producto", "@t", CInt(Val(If(Temporada, 0))))
    End Function

    Public Shared Function obtenerCuentaVentaPorCategoriaYLinea(ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object) As String
        ' The line's sales account when it is not empty, else the category's; a category not found
        ' gives "".
        Return CStr(If(Datos.Escalar("SELECT COALESCE(NULLIF(l.cuenta_venta, ''), c.cuenta_venta) FROM familia_categoria c LEFT JOIN familia_linea l ON l.idcategoria = c.idcategoria " &
                                     "AND l.idlinea = @lin WHERE c.idcategoria = @cat", "@cat", CInt(Val(If(Codigo_Categoria, 0))), "@lin", CInt(Val(If(Codigo_Linea, 0)))), ""))
    End Function

#Region "Grabar"

    ''' <summary>
    ''' The product writer shared by Guardar; it runs inside the caller's Lote, which Guardar
    ''' confirms.
    ''' </summary>
    Private Shared Sub Grabar(ByVal l As Datos.Lote, ByVal BE As Producto_BE, ByVal Nuevo As Boolean)
        ' A nonzero Id* value overrides the matching code: Idlinea 4 sets Codigo_Linea to "4". A 0
        ' keeps the code already there.
        If BE.Idcategoria <> 0 Then BE.Codigo_Categoria = BE.Idcategoria.ToString()
        If BE.Idlinea <> 0 Then BE.Codigo_Linea = BE.Idlinea.ToString()
        If BE.Idsublinea <> 0 Then BE.Codigo_SubLinea = BE.Idsublinea.ToString()
        ' Extra parameters given to Datos.DeBE beside the BE's values: the codes as integers (a
        ' blank code is 0), and state '01' when none is set.
        Dim p As Object() = {"@Codigo_Categoria", CInt(Val(BE.Codigo_Categoria)), "@Codigo_Linea", CInt(Val(BE.Codigo_Linea)), "@Codigo_SubLinea", CInt(Val(BE.Codigo_SubLinea)),
                           "@Codigo_Estado", If(String.IsNullOrEmpty(BE.Codigo_Estado), "01", BE.Codigo_Estado)}
        ' idauditoria is left out here and written from @IdAuditoria, which is set just below.
        Dim cols = Columnas.Replace(", idauditoria", "")
        ' Each column in cols that starts with flag_ is read as a Producto_BE property through
        ' CallByName, so every such column needs a matching property.
        If Nuevo Then
            ' The audit entry comes first so the new row carries its id.
            BE.IdAuditoria = l.Auditar(0, "CREACION")
            ' a flag the screen doesn't set (Nothing) takes its column's default, as Producto (208) leaves the donation and bag-tax flags
            l.Ejecutar("INSERT INTO producto (" & cols & ", idauditoria) VALUES (" & String.Join(", ", Array.ConvertAll(cols.Split(","c), Function(k) If(k.Trim().StartsWith("flag_") AndAlso
                       CallByName(BE, k.Trim(), CallType.Get) Is Nothing, "DEFAULT", "@" & k.Trim()))) & ", @IdAuditoria)",
                       Datos.DeBE(BE, p))
        Else
            ' The audit chain continues from the BE's stored id.
            BE.IdAuditoria = l.Auditar(BE.IdAuditoria, "MODIFICACION")
            ' the sequence is the one its code was made with at creation (the edit screens hold it only for a new product)
            l.Ejecutar("UPDATE producto SET " & String.Join(", ", Array.ConvertAll(cols.Replace(", secuencia_producto", "").Split(","c), Function(k) k.Trim() & " = @" & k.Trim())) & ", idauditoria = @IdAuditoria " &
                       "WHERE codigo_producto = @Codigo_Producto", Datos.DeBE(BE, p))
        End If
        ' Runs after the write so the names follow the codes just saved.
        l.Ejecutar(Nombres, "@Codigo_Producto", BE.Codigo_Producto)
        Dim c = "@c"
        ' Each side list below follows one rule: Nothing leaves its rows alone, while a list, even
        ' an empty one, replaces them.
        If BE.Compras IsNot Nothing Then
            l.Ejecutar("DELETE FROM producto_compra WHERE codigo_producto = @c", c, BE.Codigo_Producto)
            For Each x In BE.Compras
                ' Rows without a purchase code, such as a blank grid row, are skipped.
                If String.IsNullOrEmpty(x.Codigo_Compra) Then Continue For
                l.Ejecutar("INSERT INTO producto_compra (codigo_producto, codigo_compra, idpersona, codigo_moneda_compra, precio_compra, codigo_moneda_fob, precio_fob, stock_maximo, " &
                           "stock_minimo, codigo_diseno_proveedor, codigo_color_proveedor, partida_arancelaria_compra, hecho_en) VALUES (@c, @Codigo_Compra, @IdPersona, @Codigo_Moneda_Compra, " &
                           "@Precio_Compra, @Codigo_Moneda_FOB, @Precio_FOB, @Stock_Maximo, @Stock_Minimo, @Codigo_Diseno_Proveedor, @Codigo_Color_Proveedor, @Partida_Arancelaria_Compra, @Hecho_En)",
                           Datos.DeBE(x, c, BE.Codigo_Producto))
            Next
        End If
        ' Prices are not wiped first: the DELETE keeps the rows whose list and price pair is in
        ' the BE. Pairs (1,1) and (1,2) add " AND NOT (idlista = @l0 AND idprecio = @p0) AND NOT
        ' (idlista = @l1 AND idprecio = @p1)"; an empty list removes all.
        If BE.ListaPrecios IsNot Nothing Then
            ' a row taken out of the screen's grid is gone from the product's lists
            l.Ejecutar("DELETE FROM lista_precio_detalle WHERE codigo_producto = @c" & String.Concat(BE.ListaPrecios.Select(Function(x, i) " AND NOT (idlista = @l" & i & " AND idprecio = @p" & i & ")")),
                       New Object() {c, BE.Codigo_Producto}.Concat(BE.ListaPrecios.SelectMany(Function(x, i) New Object() {"@l" & i, x.Idlista, "@p" & i, x.Idprecio})).ToArray())
            ' a price row keeps what the screen doesn't edit (its offers, discounts and distributor price)
            For Each x In BE.ListaPrecios
                ' Update, then insert if missing: an existing row changes only its price and
                ' discount, and a new pair gets a row.
                l.Ejecutar("UPDATE lista_precio_detalle SET precio = @Precio, porc_descuento = @Descuento WHERE idlista = @Idlista AND idprecio = @Idprecio AND codigo_producto = @c", Datos.DeBE(x, c, BE.Codigo_Producto))
                l.Ejecutar("INSERT INTO lista_precio_detalle (idlista, idprecio, codigo_producto, precio, porc_descuento) SELECT @Idlista, @Idprecio, @c, @Precio, @Descuento " &
                           "WHERE NOT EXISTS (SELECT 1 FROM lista_precio_detalle WHERE idlista = @Idlista AND idprecio = @Idprecio AND codigo_producto = @c)", Datos.DeBE(x, c, BE.Codigo_Producto))
            Next
            ' every row of a list carries the list's public price (its PRECIO PUBLICO row's), and the product's price (the sale finders') is that of the branch's list;
            ' without that row (taken out of the grid) they are 0, as for a product made without one
            l.Ejecutar("UPDATE lista_precio_detalle SET precio_publico = COALESCE((SELECT p.precio FROM lista_precio_detalle p WHERE p.idlista = lista_precio_detalle.idlista " &
                       "AND p.idprecio = 1 AND p.codigo_producto = @c), 0) WHERE codigo_producto = @c", c, BE.Codigo_Producto)
            l.Ejecutar("UPDATE producto SET precio = COALESCE((SELECT d.precio_publico FROM lista_precio_detalle d JOIN m_sucursales s ON s.idlista = d.idlista AND s.idsucursal = @suc " &
                       "WHERE d.codigo_producto = @c AND d.idprecio = 1), 0) WHERE codigo_producto = @c", c, BE.Codigo_Producto, "@suc", Datos.IdSucursal())
        End If
        ' Characteristics are replaced in full.
        If BE.Caracteristicas IsNot Nothing Then
            l.Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", c, BE.Codigo_Producto)
            For Each x In BE.Caracteristicas
                ' An Idcaracterisca of 0 or null takes the characteristic of the item, such as
                ' item 57's. The casts give @Iditem a fixed type.
                l.Ejecutar("INSERT INTO producto_caracteristica (codigo_producto, idcaracteristica, iditem) VALUES (@c, COALESCE(NULLIF(@Idcaracterisca, 0), (SELECT i.idcaracteristica FROM caracteristica_item i WHERE i.iditem = CAST(@Iditem AS int))), CAST(@Iditem AS int))", Datos.DeBE(x, c, BE.Codigo_Producto))
            Next
        End If
        ' The input code comes from each row's codigo_producto.
        If BE.Receta IsNot Nothing Then
            l.Ejecutar("DELETE FROM producto_receta WHERE codigo_producto = @c", c, BE.Codigo_Producto)
            For Each x In BE.Receta
                l.Ejecutar("INSERT INTO producto_receta (codigo_producto, codigo_insumo, cantidad, codigo_unimed) VALUES (@c, @codigo_producto, @cantidad, @codigo_unimed)", Datos.DeBE(x, c, BE.Codigo_Producto))
            Next
        End If
        ' Images are rewritten in list order with explicit parameters.
        If BE.listaImagenes IsNot Nothing Then
            l.Ejecutar("DELETE FROM producto_imagen WHERE codigo_producto = @c", c, BE.Codigo_Producto)
            For Each x In BE.listaImagenes
                l.Ejecutar("INSERT INTO producto_imagen (codigo_producto, imagen) VALUES (@c, @imagen)", "@c", BE.Codigo_Producto, "@imagen", x.imagen)
            Next
        End If
        ' The sheet is a single row, removed and written again.
        If BE.FichaTecnica IsNot Nothing Then
            l.Ejecutar("DELETE FROM producto_ficha_tecnica WHERE codigo_producto = @c", c, BE.Codigo_Producto)
            l.Ejecutar("INSERT INTO producto_ficha_tecnica (codigo_producto, codigo_insumos_linea_proveedor, ancho, codigo_generico, densidad, observacion, rendimiento, tubular_abierta) " &
                       "VALUES (@c, @Codigo_insumos_linea_proveedor, @Ancho, @Codigo_generico, @Densidad, @Observacion, @Rendimiento, @Tubular_abierta)", Datos.DeBE(BE.FichaTecnica, c, BE.Codigo_Producto))
        End If
    End Sub

    ''' <summary>The children (one per size/colour) of a model: each is a copy of the model under its own code.</summary>
    Private Shared Sub GrabarHijos(ByVal l As Datos.Lote, ByVal BE As Producto_BE)
        ' Nothing means there are no children to add.
        If BE.Hijos Is Nothing Then Return
        For Each h In BE.Hijos
            ' Blank codes and codes already in producto are skipped, so an existing child is never
            ' changed here.
            If String.IsNullOrEmpty(h.Codigo_hijo) OrElse CInt(l.Escalar("SELECT COUNT(*) FROM producto WHERE codigo_producto = @h", "@h", h.Codigo_hijo)) > 0 Then Continue For
            ' a child is not a parent (flag_padre N, as the pickers of sellable products ask), and its colour and size are its items' names
            Dim copia = Columnas.Replace("codigo_producto, producto, ", "").Replace("codigo_padre, ", "").Replace("flag_padre, ", "")
            ' The child row is selected from the model row @c, which must already exist: written
            ' above by Grabar in the same Lote, or stored before when the model is not written.
            ' Its parent is the model and its name is the Descripcion, or the model's name. Colour
            ' and size are the given texts, or the names of items Iditem_color and Iditem_talla;
            ' no colour text with Iditem_color 12 gives item 12's name.
            l.Ejecutar("INSERT INTO producto (" & copia & ", codigo_producto, producto, codigo_padre, flag_padre, color, talla) SELECT " &
                       copia & ", @h, COALESCE(@d, producto), codigo_producto, 'N', COALESCE(@color, (SELECT i.item FROM caracteristica_item i WHERE i.iditem = @idcolor)), " &
                       "COALESCE(@tallas, (SELECT i.item FROM caracteristica_item i WHERE i.iditem = @talla)) FROM producto WHERE codigo_producto = @c",
                       "@h", h.Codigo_hijo, "@d", h.Descripcion, "@color", If(h.Color, h.Colores), "@idcolor", h.Iditem_color, "@tallas", h.Tallas, "@talla", h.Iditem_talla, "@c", BE.Codigo_Producto)
            ' Refreshes the child's names, so producto_padre becomes the model's name.
            l.Ejecutar(Nombres, "@Codigo_Producto", h.Codigo_hijo)
            ' Only the size and colour items become the child's characteristics; an id not in
            ' caracteristica_item adds nothing.
            l.Ejecutar("INSERT INTO producto_caracteristica (codigo_producto, idcaracteristica, iditem) SELECT @h, i.idcaracteristica, i.iditem FROM caracteristica_item i " &
                       "WHERE i.iditem IN (@talla, @color)", "@h", h.Codigo_hijo, "@talla", h.Iditem_talla, "@color", h.Iditem_color)
        Next
    End Sub

    ''' <summary>
    ''' Modelo False skips the model write so only children are added; the result is True whenever
    ''' the Lote is confirmed.
    ''' </summary>
    Private Shared Function Guardar(ByVal BE As Producto_BE, ByVal Nuevo As Boolean, Optional ByVal Hijos As Boolean = False, Optional ByVal Modelo As Boolean = True) As Boolean
        Using l As New Datos.Lote()
            If Modelo Then Grabar(l, BE, Nuevo)
            If Hijos Then GrabarHijos(l, BE)
            l.Confirmar()
        End Using
        Return True
    End Function

    Public Shared Function Nuevo(ByVal BE As Producto_BE) As Boolean
        Return Guardar(BE, True)
    End Function

    Public Shared Function Actualiza(ByVal BE As Producto_BE) As Boolean
        Return Guardar(BE, False)
    End Function

    Public Shared Function nuevoProductoTerminado(ByVal BE As Producto_BE) As Boolean
        ' The model is marked as a parent before saving. Whether to insert or update is decided by
        ' a check that runs before the Lote opens.
        BE.Flag_Padre = "S"
        Return Guardar(BE, Not validarCodigoExiste(BE.Codigo_Producto), True)
    End Function

    Public Shared Function nuevoHijoProductoTerminado(ByVal BE As Producto_BE) As Boolean
        ' Writes only the children of a model already stored.
        Return Guardar(BE, False, True, False)
    End Function

    Public Shared Function nuevaTela(ByVal BE As Producto_BE) As Boolean
        ' Like nuevoProductoTerminado, but leaves Flag_Padre as the BE has it.
        Return Guardar(BE, Not validarCodigoExiste(BE.Codigo_Producto), True)
    End Function

    Public Shared Function nuevoHijoTelas(ByVal BE As Producto_BE) As Boolean
        Return Guardar(BE, False, True, False)
    End Function

    Public Shared Function anular(ByVal Codigo_Producto As Object, ByVal IdAuditoria As Object) As Boolean
        Using l As New Datos.Lote()
            ' A new audit entry 'ANULADO' continues from the given id (0 when blank).
            Dim id = l.Auditar(CInt(Val(If(IdAuditoria, 0))), "ANULADO")
            ' The row is kept with state '05'; Listar_Todos3, which keeps only '01', no longer
            ' lists it.
            l.Ejecutar("UPDATE producto SET codigo_estado = '05', idauditoria = @a WHERE codigo_producto = @c", "@a", id, "@c", CStr(If(Codigo_Producto, "")))
            l.Confirmar()
        End Using
        Return True
    End Function

    ''' <summary>Deletes the product: "OK", "ERROR" (not found), or where it is still in use.</summary>
    Public Shared Function eliminar(ByVal Codigo_Producto As Object) As String
        Dim c = CStr(If(Codigo_Producto, ""))
        ' Each pair is a table to check and the label returned when the product is found there.
        ' The first hit in this order wins: a product with price rows returns "LISTA DE PRECIOS"
        ' even if it is also in kardex.
        For Each uso In New String()() {New String() {"lista_precio_detalle", "LISTA DE PRECIOS"}, New String() {"compras_orden_detalle", "ORDENES DE COMPRA"},
                                         New String() {"detalle_documento", "DOCUMENTOS"}, New String() {"detalle_kardex", "KARDEX"}}
            ' A table missing from the current schema counts as no use, instead of failing the
            ' count.
            Dim existe = CInt(Datos.Escalar("SELECT COUNT(*) FROM information_schema.tables WHERE LOWER(table_name) = @t AND table_schema = current_schema()", "@t", uso(0)))
            If existe > 0 AndAlso CInt(Datos.Escalar("SELECT COUNT(*) FROM " & uso(0) & " WHERE codigo_producto = @c", "@c", c)) > 0 Then Return uso(1)
        Next
        Using l As New Datos.Lote()
            ' The side rows are cleared first, inside the same Lote as the product row.
            For Each t In New String() {"producto_caracteristica", "producto_compra", "producto_receta", "producto_imagen", "producto_ficha_tecnica", "producto_tope"}
                l.Ejecutar("DELETE FROM " & t & " WHERE codigo_producto = @c", "@c", c)
            Next
            Dim n = l.Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", c)
            l.Confirmar()
            ' "ERROR" when no product row was deleted.
            Return If(n > 0, "OK", "ERROR")
        End Using
    End Function

#End Region

#Region "Topes"

    Public Shared Function TraerTopes(ByVal IdAlmacen As Object, ByVal Codigo_Categoria As Object, ByVal Codigo_Linea As Object, ByVal Codigo_Marca As Object, ByVal Filtro As Object) As DataTable
        ' Only the category goes through Familia; lines and brands are added by EnCodigos below.
        Dim sql = "SELECT t.idalmacen, t.codigo_producto, a.producto, a.unidad_medida, a.categoria, a.linea, a.marca, t.minimo AS tope_minimo, t.maximo AS tope_maximo " &
            "FROM producto_tope t JOIN producto a ON a.codigo_producto = t.codigo_producto WHERE (@alm = 0 OR t.idalmacen = @alm)" & Familia(Codigo_Categoria, Nothing)
        ' @f is an upper-case contains pattern, used for both name and code.
        Dim p As New List(Of Object)({"@alm", CInt(Val(If(IdAlmacen, 0))), "@cat", CInt(Val(If(Codigo_Categoria, 0))), "@f", "%" & CStr(If(Filtro, "")).Trim().ToUpper() & "%"})
        ' the lines and brands checked in Topes (their codes as arrays)
        sql &= EnCodigos("a.codigo_linea", "@lin", Codigo_Linea, p) & EnCodigos("a.codigo_marca", "@mar", Codigo_Marca, p)
        ' The text condition is added only for a non-blank filter.
        If CStr(If(Filtro, "")).Trim() <> "" Then sql &= " AND (UPPER(a.producto) LIKE @f OR a.codigo_producto LIKE @f)"
        Return Datos.Tabla(sql & " ORDER BY a.producto", p.ToArray())
    End Function

    ''' <summary>The limits of the product in the warehouse (keys idalmacen, codigo_producto, tope_minimo, tope_maximo, as TopeEdit reads them; empty when none).</summary>
    Public Shared Function buscarTope(ByVal IdAlmacen As Object, ByVal Codigo_Producto As Object) As Hashtable
        Dim h As New Hashtable
        ' Only the first row is copied, and its column names become the keys.
        Dim dt = Datos.Tabla("SELECT idalmacen, codigo_producto, minimo AS tope_minimo, maximo AS tope_maximo FROM producto_tope WHERE idalmacen = @a AND codigo_producto = @c",
                             "@a", CInt(Val(If(IdAlmacen, 0))), "@c", CStr(If(Codigo_Producto, "")))
        If dt.Rows.Count > 0 Then
            For Each col As DataColumn In dt.Columns
                h(col.ColumnName) = dt.Rows(0)(col)
            Next
        End If
        Return h
    End Function

    Public Shared Function nuevoTope(ByVal IdAlmacen As Object, ByVal Minimo As Object, ByVal Maximo As Object, ByVal Codigo_Producto As Object) As Boolean
        ' Blank or non-numeric values become 0; the result is True when the row was inserted.
        Return Datos.Ejecutar("INSERT INTO producto_tope (idalmacen, codigo_producto, minimo, maximo) VALUES (@a, @c, @min, @max)", "@a", CInt(Val(If(IdAlmacen, 0))),
                              "@c", CStr(If(Codigo_Producto, "")), "@min", CDec(Val(If(Minimo, 0))), "@max", CDec(Val(If(Maximo, 0)))) > 0
    End Function

    Public Shared Function actualizaTope(ByVal IdAlmacen As Object, ByVal Minimo As Object, ByVal Maximo As Object, ByVal Codigo_Producto As Object) As Boolean
        ' False when the warehouse and product have no limits row; nothing is inserted in that
        ' case.
        Return Datos.Ejecutar("UPDATE producto_tope SET minimo = @min, maximo = @max WHERE idalmacen = @a AND codigo_producto = @c", "@a", CInt(Val(If(IdAlmacen, 0))),
                              "@c", CStr(If(Codigo_Producto, "")), "@min", CDec(Val(If(Minimo, 0))), "@max", CDec(Val(If(Maximo, 0)))) > 0
    End Function

    Public Shared Function eliminaTope(ByVal IdAlmacen As Object, ByVal Codigo_Producto As Object) As Boolean
        ' True when a row was removed.
        Return Datos.Ejecutar("DELETE FROM producto_tope WHERE idalmacen = @a AND codigo_producto = @c", "@a", CInt(Val(If(IdAlmacen, 0))), "@c", CStr(If(Codigo_Producto, ""))) > 0
    End Function

#End Region

End Class
