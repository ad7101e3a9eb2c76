' Drives production and development orders through their BL classes against the database, reading
' each result back through the listings the screens use. The phase test chains Fases_BL lookups
' into Produccion_BL.Actualizar_Fase: the first phase from order 0, the next after the current
' phase's order, and the previous one for the second move. Each move adds one history row. The
' development test saves a photo and a recipe, then annuls the order. The last two tests check
' that an order with two product lines is listed, and its consumption summed, once.
Imports System.Collections.Generic

''' <summary>A production order moved through its phases, and a development order with its photo and recipe.</summary>
Public Class ProduccionTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so Entorno.Iniciar runs before every test's
    ''' database calls.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Orden_de_produccion_pasa_por_sus_fases()
        Dim BL As New Produccion_BL
        Dim BE As New Produccion_BE With {.FECHA_INICIO = Today, .GLOSA = "LOTE JEANS", .CODIGO_ESTADO = "01",
            .DETALLES = New List(Of Produccion_BE.DetalleBE) From {New Produccion_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .PRODUCCION = 120}}}
        ' nuevo is expected to fill BE.IDOT and BE.IDAUDITORIA, which the phase moves below use.
        Assert.True(BL.nuevo(BE))
        Assert.Equal(120D, CDec(BL.traerDetallePorID(BE.IDOT).Rows(0)("produccion")))

        ' The first phase is offered from order 0; the next ones come after the current phase's order.
        Dim primera = CInt(Fases_BL.Listar_CB(0, "N").Rows(0)("idfase"))
        ' The responsible person is taken from the phase's first detail row.
        Dim responsable = CInt(Fases_BL.Listar_Todos_Detalles(primera).Rows(0)("idresponsable"))
        ' 0 is passed as the previous phase for the first move.
        Assert.True(BL.Actualizar_Fase(BE.IDOT, BE.IDAUDITORIA, primera, responsable, 0))
        Dim ot = BL.traerPorID(BE.IDOT)
        Assert.Equal(primera, ot.IdFase)
        ' Obtener_orden gives the current phase's order, and Listar_CB lists the phases after it.
        ' Row 0 is taken as the next phase.
        Dim siguiente = CInt(Fases_BL.Listar_CB(Fases_BL.Obtener_orden(ot.IdFase), "N").Rows(0)("idfase"))
        Assert.NotEqual(primera, siguiente)
        ' Uses the auditoria id read back after the first move, and the phase before the current
        ' one as the previous phase.
        Assert.True(BL.Actualizar_Fase(BE.IDOT, ot.IDAUDITORIA, siguiente, CInt(Fases_BL.Listar_Todos_Detalles(siguiente).Rows(0)("idresponsable")), CInt(Fases_BL.Obtener_Fase_Anterior(ot.IdFase).Rows(0)("idfase"))))
        ' Two moves today give two history rows for this order.
        Assert.Equal(2, BL.traer_historial(Today, Today).Select("IDOT = " & BE.IDOT).Length)
        Assert.Equal(siguiente, BL.traerPorID(BE.IDOT).IdFase)

        ' The order has no closing date yet: it is edited as read back, and its fecha_cierre stays NULL.
        Assert.True(BL.actualizar(BL.traerPorID(BE.IDOT)))
        Assert.Equal(Date.MinValue, BL.traerPorID(BE.IDOT).FECHA_CIERRE)
    End Sub

    <Fact>
    Public Sub Orden_de_desarrollo_guarda_foto_y_receta()
        ' A four-byte image, compared byte for byte after it is read back.
        Dim foto As New foto_produccion_be With {.image = New Byte() {137, 80, 78, 71}}
        Dim BE As New OrdenDesarrollo_BE With {.codigo = "OD-" & Now.Ticks, .descripcion = "CASACA", .unidades = 30, .FECHA_CREACION = Now}
        ' Nuevo is expected to fill BE.idod and link the saved photo through IDFOTO.
        Assert.True(OrdenDesarrollo_BL.Nuevo(BE, foto))
        ' The code is found while the order is active, and Nothing once it is annulled.
        Assert.NotNull(OrdenDesarrollo_BL.Validar_Codigo_Idod(BE.codigo))
        Dim guardada = OrdenDesarrollo_BL.Obtener(BE.idod)
        Assert.Equal(foto.image, Foto_Produccion_BL.Obtener(guardada.IDFOTO).image)

        guardada.detalles = New List(Of OrdenDesarrollo_BE.DetalleBE) From {
            New OrdenDesarrollo_BE.DetalleBE With {.codigo_producto = "1000100001", .descripcion = "TELA DENIM", .cantidad = 2, .costo_unitario = 7.5D}}
        Assert.True(OrdenDesarrollo_BL.Actualiza_receta(guardada))
        ' costo_total 15 = cantidad 2 × costo_unitario 7.5.
        Assert.Equal(15D, CDec(OrdenDesarrollo_BL.Listar_Todos_receta(BE.idod).Rows(0)("costo_total")))
        Assert.True(OrdenDesarrollo_BL.Anula(BE.idod, guardada.idauditoria))
        Assert.Null(OrdenDesarrollo_BL.Validar_Codigo_Idod(BE.codigo))
    End Sub

    ''' <summary>Orden de Producción (ProductosProceso) lists an order of two products once.</summary>
    <Fact>
    Public Sub Orden_de_dos_productos_se_lista_una_vez()
        Dim BL As New Produccion_BL
        ' Two lines with different products on one order.
        Dim BE As New Produccion_BE With {.FECHA_INICIO = Today, .FECHA_CIERRE = Today.AddDays(20), .GLOSA = "LOTE DOBLE", .CODIGO_ESTADO = "01",
            .DETALLES = New List(Of Produccion_BE.DetalleBE) From {New Produccion_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .PRODUCCION = 10},
                                                                  New Produccion_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100002", .PRODUCCION = 20}}}
        Assert.True(BL.nuevo(BE))
        ' A listing built per product line would give this order two rows.
        Assert.Single(BL.traerTodos(Today, Today).Select("IDOT = " & BE.IDOT))
    End Sub

    ''' <summary>Presupuestado vs Ejecutado (Textil, 283) counts an order's consumption once, not once per product line.</summary>
    <Fact>
    Public Sub Presupuestado_ejecutado_textil_cuenta_el_consumo_una_vez()
        Dim BE As New Produccion_BE With {.FECHA_INICIO = Today, .FECHA_CIERRE = Today.AddDays(20), .GLOSA = "LOTE CONSUMO", .CODIGO_ESTADO = "01",
            .DETALLES = New List(Of Produccion_BE.DetalleBE) From {New Produccion_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .PRODUCCION = 22},
                                                                  New Produccion_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100002", .PRODUCCION = 18}}}
        Assert.True(New Produccion_BL().nuevo(BE))
        ' Consumption linked to the order by IDOT: quantities 12 and 5 at costs 120 and 50.
        Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 6, .Codigo_Documento = "008", .Fecha = Now, .Codigo_Moneda = "01", .IDOT = BE.IDOT,
            .Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Codigo_Producto = "2000100001", .Cantidad = 12, .Costo_Movimiento = 120},
                                                               New Kardex_BE.DetalleBE With {.Codigo_Producto = "3000100001", .Cantidad = 5, .Costo_Movimiento = 50}}}, Nothing, Nothing, Nothing, Nothing)
        Dim tabla = Produccion_BL.Presupuestado_Ejecutado_Textil("*")
        ' 120 + 50 = 170. Repeated for each of the order's two product lines, it would sum to 340,
        ' and the quantity to 34 instead of 17.
        Assert.Equal(170D, CDec(tabla.Compute("SUM(costo_real)", "idot = " & BE.IDOT)))
        Assert.Equal(17D, CDec(tabla.Compute("SUM(cantidad_real)", "idot = " & BE.IDOT)))
    End Sub

End Class
