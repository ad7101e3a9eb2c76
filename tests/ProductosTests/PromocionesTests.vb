''' <summary>Promotions kept through their edit screens' calls and listed by the point of sale's calls for the day; a customer's discount.</summary>
Public Class PromocionesTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Promocion_del_motor_vigente_en_la_sucursal()
        Dim BL As New MotorPromociones_BL
        ' The start is two days ago and the end three days ahead, so today falls inside the
        ' promotion's range.
        Dim BE As New MotorPromociones_BE With {.DESCRIPCION = "PROMO PRUEBA " & Now.Ticks, .IDTIPO_PROMOCION = 1, .CODIGO_ESTADO = "01", .FECHA_INICIO = Date.Today.AddDays(-2), .FECHA_FIN = Date.Today.AddDays(3)}
        ' The tables read for motor 0 serve as templates with the right columns; rows are added to
        ' them before Nuevo.
        Dim Parametros = BL.TraerParametros(0)
        Dim p = Parametros.NewRow()
        p("IDMOTOR_PARAMETRO") = 1 : p("FLAG_CATEGORIAS") = "S"
        Parametros.Rows.Add(p)
        Dim Sucursales = BL.TraerSucursales(0)
        ' Rows.Add fills values by column position, so this depends on the column order that
        ' TraerSucursales returns.
        Sucursales.Rows.Add(0, 1, 1)
        Dim Lineas = BL.TraerCategoriasLineas(0)
        Lineas.Rows.Add(0, 1, 1, 1, 20D)
        Assert.True(BL.Nuevo(BE, Parametros, BL.TraerParametrosCaracteristicas(0, 0), Sucursales, Lineas, BL.TraerDNI(0), BL.TraerConvenios(0), BL.TraerMarcas(0),
                             BL.TraerProductos(0), BL.TraerProductosListaNegra(0), BL.TraerCombo(0), BL.TraerGrupo(0), BL.TraerCategoriasLineas2(0), BL.TraerProductos2(0), BL.TraerFormaPago(0)))
        ' Single fails if the promotion is missing from branch 1's list or appears in it twice.
        Dim hoy = BL.TraerPromocionesDelDiaPorSucursal("1", "1").Single(Function(x) x.IDMOTOR = BE.IDMOTOR)
        Assert.Equal("Descuento", hoy.TIPO_PROMOCION)
        Assert.Equal("S", hoy.PARAMETROS.FLAG_CATEGORIAS)
        Assert.Equal(20D, hoy.CATEGORIASLINEAS.Single().DESCUENTO)
        ' Only branch 1 was added to Sucursales, so branch 2 must not list the promotion.
        Assert.DoesNotContain(BL.TraerPromocionesDelDiaPorSucursal("1", "2"), Function(x) x.IDMOTOR = BE.IDMOTOR)
        ' A one-day range on today still returns the promotion, because its range of dates covers
        ' today.
        Dim fila = BL.TraerTodos(Date.Today, Date.Today).Select("IDMOTOR = " & BE.IDMOTOR)(0)
        Assert.Equal(Date.Today.AddDays(-2), CDate(fila("FECHA_INICIO")))
        ' Anula takes the ids from the listed row. After that, the promotion no longer appears for
        ' the day.
        Assert.True(BL.Anula(fila("IDMOTOR"), fila("IDAUDITORIA")))
        Assert.DoesNotContain(BL.TraerPromocionesDelDiaPorSucursal("1", "1"), Function(x) x.IDMOTOR = BE.IDMOTOR)
    End Sub

    <Fact>
    Public Sub Promocion_cruzada_vigente_hasta_agotar_su_stock()
        Dim BL As New PromocionesCruzadas_BL
        ' With flag_stock_max "S" and stock_max 1, one customer use is enough to exhaust the
        ' promotion.
        Dim BE As New PromocionesCruzadas_BE With {.nom_promocion = "CRUZADA " & Now.Ticks, .titulo = "GANASTE|UN VALE", .fecha_inicio = Date.Today.AddDays(-1),
            .fecha_fin = Date.Today.AddDays(1), .vigencia_inicio = Date.Today, .vigencia_fin = Date.Today.AddDays(30), .importe_minimo = 100, .flag_stock_max = "S", .stock_max = 1,
            .flag_entre_empresas = "False", .flag_genera_vale = "True", .importe_vale = 20,
            .sucursales = New List(Of PromocionesCruzadas_BE.SucursalesBE) From {New PromocionesCruzadas_BE.SucursalesBE With {.idsucursal = 1}},
            .categorias = New List(Of PromocionesCruzadas_BE.CategoriasBE) From {New PromocionesCruzadas_BE.CategoriasBE With {.idcategoria = 1}}}
        Assert.True(BL.nuevo(BE))
        Dim Vigente = Function() BL.PromocionesCruzadasVigentes(1).Select("idpromocion_cruzada = " & BE.idpromocion_cruzada)
        Assert.Equal("S", Vigente()(0)("flag_genera_vale"))
        ' The purchase of 150 is above importe_minimo 100. The transaction id is a negative number
        ' taken from the clock, for example -12345678.
        Assert.True(BL.nuevoCliente(New PromocionesCruzadas_BE With {.idpromocion_cruzada = BE.idpromocion_cruzada, .idPersona = 3, .idTransaccion = -CInt(Now.Ticks Mod 100000000),
                                                                      .idSucursal = 1, .Fecha_Compra = Date.Today, .Importe = 150}))
        Assert.Equal(1, BL.PromocionesCruzadasClientes(3).Select("idpromocion_cruzada = " & BE.idpromocion_cruzada).Length)
        ' After the single allowed use is recorded, the promotion drops out of the active list for
        ' branch 1.
        Assert.Empty(Vigente())
    End Sub

    <Fact>
    Public Sub Descuento_preferencial_del_cliente_por_marca()
        Dim BL As New DescuentosPreferenciales_BL
        ' Removing person 3's discount first gives nuevo a clean start, whatever an earlier run
        ' left behind.
        BL.eliminar(3)
        Dim BE As New DescuentosPreferenciales_BE With {.porc_descuento = 10, .flag_por_tienda = "S",
            .marcas = New List(Of DescuentosPreferenciales_BE.MarcasBE) From {New DescuentosPreferenciales_BE.MarcasBE With {.codigo_marca = 1, .porc_descuento = 15}},
            .marca_categoria = New List(Of DescuentosPreferenciales_BE.MarcaCategoriaBE),
            .marca_categoria_item = New List(Of DescuentosPreferenciales_BE.MarcasCategoriaItemBE) From {
                New DescuentosPreferenciales_BE.MarcasCategoriaItemBE With {.IDPERSONA = 3, .IDCARACTERISTICA = 17, .IDITEM = 2}}}
        Assert.True(BL.nuevo(BE))
        ' Saving the same customer's discount a second time is expected to return False.
        Assert.False(BL.nuevo(BE))
        Dim leido = BL.traerPorID(3)
        ' The general 10% and the brand's 15% are stored separately and read back unchanged.
        Assert.Equal({10D, 15D}, {leido.porc_descuento, leido.marcas.Single().porc_descuento})
        ' The expected item name depends on seed data for characteristic 17, item 2.
        Assert.Equal("NEGRO", BL.traerDesctosPorCategoria(3).Rows(0)("ITEM"))
        Assert.True(BL.Anula(3, 0))
        ' After Anula, traerPorID still returns an object, but its discount reads 0.
        Assert.Equal(0D, BL.traerPorID(3).porc_descuento)
    End Sub

End Class
