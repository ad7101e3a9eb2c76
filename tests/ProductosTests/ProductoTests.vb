''' <summary>Products under their family, and the prices of the price list 006 uses (idlista 1, idprecio 1).</summary>
Public Class ProductoTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Producto_grabado_bajo_su_familia_se_obtiene()
        Dim codigo = "T" & New Random().Next(100000000, 999999999).ToString()
        ' A count of 0 confirms the random code is unused before it is inserted.
        Assert.Equal(0, Producto_BL.Contar_Registro(codigo, 0, 0, 0, 0))
        Dim BE As New Producto_BE With {.Codigo_Producto = codigo, .Producto = "POLO PRUEBA " & codigo, .Codigo_UniMed = "01", .Idcategoria = 1, .Idlinea = 1,
                                        .Idsublinea = 1, .Codigo_Marca = 1, .Codigo_Estado = "01", .Flag_Inafecto = "N", .Codigo_Barras = codigo,
                                        .Compras = New List(Of Producto_BE.CompraBE) From {New Producto_BE.CompraBE With {.Codigo_Compra = "C-" & codigo}}}
        ' Nuevo is expected to save the product together with its purchase list, which
        ' Obtener_Compra reads back.
        Assert.True(Producto_BL.Nuevo(BE))
        Dim leido = Producto_BL.Obtener(codigo)
        Assert.Equal(BE.Producto, leido.Producto)
        Assert.Equal({1, 1, 1}, {leido.Idcategoria, leido.Idlinea, leido.Idsublinea})
        Assert.Equal("C-" & codigo, Producto_BL.Obtener_Compra(codigo).Codigo_Compra)
        Assert.Equal(codigo, Producto_BL.buscarBarra(codigo))
        ' Row 0 is the product itself, because the search is by its unique code.
        Dim fila = Producto_BL.Listar_Todos(codigo, eTipoBusqueda.Codigo, 1, 1, "a.codigo_estado='01'", True, "", False, True, 1).Rows(0)
        ' These names come from seed data for category, line and sublinea 1, brand 1 and unit
        ' "01". If the seed changes, the expected values must change with it.
        Assert.Equal({"ROPA", "PANTALONES", "JEANS", "TELVIZO", "UNIDAD"}, {fila("categoria"), fila("linea"), fila("sublinea"), fila("marca"), fila("unidad_medida")})
        ' A new product has no stock movements, so its global stock comes back as NULL and not as
        ' 0.
        Assert.True(IsDBNull(fila("stock_global")))
        ' Máximos y Mínimos: a limit saved is listed, with the lines and brands its checked combos give (none ticked: {""}).
        Assert.True(Producto_BL.nuevoTope(1, 2, 9, codigo))
        ' The third argument of nuevoTope, 9, is read back as tope_maximo.
        Assert.Equal(9D, CDec(Producto_BL.TraerTopes(1, "", New String() {""}, New String() {""}, codigo).Rows(0)("tope_maximo")))
        Assert.Equal(1, Producto_BL.TraerTopes(1, "", New String() {"1", "2"}, New String() {"1"}, codigo).Rows.Count)
        ' The test product is removed only when every earlier assertion passes.
        Assert.Equal("OK", Producto_BL.eliminar(codigo))
    End Sub

    <Fact>
    Public Sub Lista_de_precios_da_el_precio_del_producto()
        ' The list and price ids come from app settings, so this test depends on the config
        ' holding 1 and 1.
        Dim precio = ListaPrecio_BL.traerPrecioPorProducto(ConfigurationManager.AppSettings("idlista"), ConfigurationManager.AppSettings("idprecio"), "1000100001")
        Assert.Equal(89.9D, CDec(precio("precio")))
        Assert.Equal("S/", precio("simbolo_moneda"))
        ' An unknown product gives an empty result, not an error.
        Assert.Equal(0, ListaPrecio_BL.traerPrecioPorProducto(1, 1, "NO-EXISTE").Count)
        ' a customer without a price list: the persons finder gives its idlista and idprecio as NULL
        Assert.Equal(0, ListaPrecio_BL.traerPrecioPorProducto(DBNull.Value, DBNull.Value, "1000100001").Count)
    End Sub

    <Fact>
    Public Sub Tipo_de_precio_editado_se_lista_con_su_nuevo_nombre()
        Dim BE As New TipoPrecio_BE With {.Descripcion = "PRECIO PRUEBA", .Identificador = "PRB", .Impuesto = "S"}
        Assert.True(TipoPrecio_BL.nuevo(BE))
        ' Nuevo fills in Idprecio, so the new name contains the id. For example, id 7 gives
        ' "PRECIO MAYORISTA 7".
        BE.Descripcion = "PRECIO MAYORISTA " & BE.Idprecio
        BE.Impuesto = "N"
        Assert.True(TipoPrecio_BL.actualiza(BE))
        ' DataTable.Select applies the filter "idprecio=7" for id 7. Index 0 takes the only match.
        Dim fila = TipoPrecio_BL.traerPrecios().Select("idprecio=" & BE.Idprecio)(0)
        Assert.Equal(BE.Descripcion, fila("descripcion"))
        Assert.Equal("N", fila("incluye_impuesto"))
    End Sub

End Class
