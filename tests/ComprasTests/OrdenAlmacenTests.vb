''' <summary>A purchase order as its screen leaves it (fields unset keep the column's default), approved, and received into
''' the warehouse by the goods entry that its lines reference (ParteEdit from Parte de Entrada Directa); the request list's
''' quantities.</summary>
Public Class OrdenAlmacenTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    Private Shared Function Linea(ByVal Producto As String, ByVal Cantidad As Decimal) As Compra_Orden_BE.DetalleBE
        Return New Compra_Orden_BE.DetalleBE With {.Codigo_Producto = Producto, .Descripcion_Articulo = "PRODUCTO " & Producto, .Cantidad = Cantidad,
                                                   .Precio_Unitario = 2, .Precio_Total = 2 * Cantidad, .Codigo_UniMed = "01", .idalmacen = 1, .fecha_entrega = Today}
    End Function

    <Fact>
    Public Sub Orden_de_dos_lineas_aprobada_se_recibe_en_el_almacen()
        Dim p1 = "A" & Now.Ticks, p2 = "B" & Now.Ticks
        Dim BE As New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_Estado = "03",
                                            .Detalles = New List(Of Compra_Orden_BE.DetalleBE) From {Linea(p1, 10), Linea(p2, 5)}}
        Dim id = Compra_Orden_BL.Nuevo(BE, Nothing, Nothing)

        ' What the order trays hand to Editar, and what an update without the flags keeps.
        Dim orden = Compra_Orden_BL.Obtener_Cabecera(id)
        Assert.Equal("N", orden.Flag_comparativo)
        Assert.True(Compra_Orden_BL.Actualiza(New Compra_Orden_BE With {.IdOrden = id, .IdPersona = 2, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D}, Nothing, Nothing))
        Assert.Equal("N", Compra_Orden_BL.Listar_Todos_Cabecera(Today, Today, "").Select("idorden=" & id)(0)("flag_comparativo"))
        Assert.Equal(2, Compra_Orden_BL.Listar_Todos_Detalles(id).Rows.Count)

        Assert.True(Compra_Orden_BL.cambiaEstadoOC(id, orden.IdAuditoria, "04", "APROBADA", " flag_aprobado='S', "))
        ' Parte de Entrada Directa lists the approved orders not yet received, with its own filter.
        Dim pendientes = "ISNULL(a.flag_aprobado,'N')='S' AND a.codigo_estado<>'05' AND (SELECT SUM(g.cantidad) FROM compras_orden_detalle g WHERE a.idorden=g.idorden) <> " &
                         "(SELECT SUM(ISNULL(h.cantidad_atendida,0.0)) FROM compras_orden_detalle h WHERE a.idorden=h.idorden)"
        Assert.Single(Compra_Orden_BL.Listar_Todos_Cabecera(DateTime.MinValue, DateTime.MinValue, pendientes).Select("idorden=" & id))

        Dim entrada As New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 1, .Codigo_Documento = "007", .Codigo_Moneda = "01", .Glosa = "INGRESO OC",
            .Detalles = New List(Of Kardex_BE.DetalleBE) From {
                New Kardex_BE.DetalleBE With {.Codigo_Producto = p1, .Cantidad = 10, .Costo_Movimiento = 20, .IdOrden = id, .Cantidad_Atendida_Orden_Compra = 10},
                New Kardex_BE.DetalleBE With {.Codigo_Producto = p2, .Cantidad = 5, .Costo_Movimiento = 10, .IdOrden = id, .Cantidad_Atendida_Orden_Compra = 5}}}
        Assert.True(Kardex_BL.Nuevo(entrada, Nothing, Nothing, Nothing, Nothing) > 0)

        Assert.Equal({10D, 5D}, Compra_Orden_BL.Listar_Todos_Detalles(id).Rows.Cast(Of DataRow).Select(Function(r) CDec(r("cantidad_atendida"))))
        Assert.Equal(10D, Kardex_BL.buscarStock(p1, 1))
        Assert.Equal(5D, Kardex_BL.buscarStock(p2, 1))
        Assert.Empty(Compra_Orden_BL.Listar_Todos_Cabecera(DateTime.MinValue, DateTime.MinValue, pendientes).Select("idorden=" & id))
        Assert.Equal("10", Compra_Orden_BL.Obtener_Cabecera(id).Codigo_Estado)
    End Sub

    <Fact>
    Public Sub Lista_de_solicitudes_da_las_cantidades_que_muestra()
        Dim id = SolicitudTests.Registrar("S" & Now.Ticks)
        Dim fila = Compra_Solicitud_BL.Listar_Todos_Cabecera(Today, Today, "").Select("idsolicitud=" & id)(0)
        Assert.Equal(10D, CDec(fila("cantidad_solicitada")))
        Assert.Equal(0D, CDec(fila("cantidad_proforma")))
    End Sub

    ''' <summary>The order's product picker lists what the supplier sells, at its price and in its purchase currency (the
    ''' picker refuses a product whose currency differs from the order's).</summary>
    <Fact>
    Public Sub Productos_del_proveedor_con_su_precio_y_moneda()
        Dim fila = Assert.Single(Producto_BL.Listar_Todos2("1000100001", eTipoBusqueda.Codigo, 0, 0, "", 2, 1, "N").Rows.Cast(Of DataRow))
        Assert.Equal("01", fila("codigo_moneda"))
        Assert.Equal(25D, CDec(fila("importe")))
        ' With no supplier (a warehouse document's picker, which has no order's currency) the product has none to differ.
        Assert.True(IsDBNull(Producto_BL.Listar_Todos2("1000100001", eTipoBusqueda.Codigo, 0, 0, "", 0, 1, "N").Rows(0)("codigo_moneda")))
    End Sub

End Class
