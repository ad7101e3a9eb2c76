''' <summary>Warehouse maintenance's project tick list and the requirement lists as their screens filter them.</summary>
Public Class AlmacenRequerimientoTests

    Public Sub New()
        ' xUnit builds a new instance for every test, so Entorno.Iniciar runs before each one.
        Entorno.Iniciar()
    End Sub

    ''' <summary>Man_Almacen_Edit saves the rows of almacenesProyectos ticked in ok: every project comes, ticked where held.</summary>
    <Fact>
    Public Sub Proyectos_del_almacen_vienen_con_su_marca()
        ' Id 0 is a warehouse not yet saved. The list still returns project rows, and every ok
        ' value is False.
        Dim nuevo = Almacen_BL.almacenesProyectos(0)
        Assert.NotEmpty(nuevo.Rows)
        Assert.True(nuevo.Rows.Cast(Of DataRow).All(Function(r) CBool(r("ok")) = False))
        ' Now.Ticks makes the name distinct on each run. The warehouse gets one company and one
        ' project, id 1.
        Dim BE As New Almacen_BE With {.Almacen = "ALMACEN PROYECTO " & Now.Ticks, .Abreviado = "PRY", .empresas = New List(Of Empresa_BE)({New Empresa_BE With {.IdEmpresa = 1}}),
                                       .proyectos = New List(Of Almacen_BE.ProyectosBE)({New Almacen_BE.ProyectosBE With {.idproyecto = 1}})}
        Assert.True(Almacen_BL.Nuevo(BE, "1", "", Nothing, Nothing, Nothing))
        ' Nuevo fills BE.IdAlmacen, so the project list can be read back for the saved warehouse.
        ' Exactly one row may come ticked, and it must be project 1.
        Dim marcados = Almacen_BL.almacenesProyectos(BE.IdAlmacen).Select("ok='" & True.ToString() & "'")
        Assert.Equal(1, CInt(Assert.Single(marcados)("idproyecto")))
    End Sub

    ''' <summary>Tran_Requerimiento_Kardex's pending list: its filter names the header a and its document f.</summary>
    <Fact>
    Public Sub Lista_de_requerimientos_con_el_filtro_de_la_pantalla()
        Dim BE As New Requerimiento_Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "RQ", .Area_Trabajo = "LOGISTICA", .Obs = "PRUEBA",
            .Detalles = New List(Of Requerimiento_Kardex_BE.DetalleBE)({New Requerimiento_Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 2}})}
        Dim id = Requerimiento_Kardex_BL.Nuevo(BE)
        ' A freshly saved requirement is neither approved nor received and is not in state 05. It
        ' therefore passes this filter, provided its RQ document has flag_requerimiento S.
        Dim pendientes = "ISNULL(f.flag_requerimiento,'N')='S' AND (ISNULL(a.flag_aprobado,'N')<>'S' OR ISNULL(a.flag_recepcionado,'N')<>'S') AND a.codigo_estado<>'05'"
        ' With Nothing for both dates, only the filter limits the list. The row for the new id
        ' must show the 2 units saved.
        Dim fila = Requerimiento_Kardex_BL.Listar_Todos_Cabecera(Nothing, Nothing, pendientes).Select("idrequerimiento=" & id)
        Assert.Equal(2D, CDec(Assert.Single(fila)("cantidad")))
    End Sub

    ''' <summary>Toma de Inventario > Ajuste: the count's difference becomes the adjustment exit Ajuste_Edit's movements say, once.</summary>
    <Fact>
    Public Sub Ajuste_de_la_toma_lleva_el_stock_a_lo_contado()
        ' A product code built from ticks means the product's stock in warehouse 1 comes only from
        ' what this test moves.
        Dim p = "J" & Now.Ticks
        ' The entry of 10 is dated a minute back so that it precedes the count and the adjustment
        ' in the kardex.
        Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 1, .Codigo_Documento = "007", .Fecha = Now.AddMinutes(-1),
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = 10, .Costo_Movimiento = 10}})}, Nothing, Nothing, Nothing, Nothing)
        Dim toma As New TomaInventario_BE With {.Codigo_Almacen = "1", .Fecha = Today, .Glosa = "CONTEO",
            .Detalles = New List(Of TomaInventario_BE.DetalleBE)({New TomaInventario_BE.DetalleBE With {.Secuencia = 1, .Codigo_Producto = p, .Cantidad = 8}})}
        Assert.True(TomaInventario_BL.Nuevo(toma))
        ' A count of 8 against 10 in stock is a difference of -2. The adjustment takes those 2
        ' out, which brings the stock to 8.
        Assert.True(TomaInventario_BL.Generar_Ajuste(toma.Codigo_Inventario, "1", Nothing, False, 5, 6))
        Assert.Equal(8D, Kardex_BL.buscarStock(p, 1))
        ' After the adjustment, the count line holds the code of the warehouse guide that the
        ' adjustment generated.
        Assert.False(IsDBNull(TomaInventario_BL.Listar_Todos_Detalles(toma.Codigo_Inventario, "1").Rows(0)("codigo_guia_almacen")))
        ' Running the adjustment again on the same count returns False.
        Assert.False(TomaInventario_BL.Generar_Ajuste(toma.Codigo_Inventario, "1", Nothing, False, 5, 6))
    End Sub

End Class
