''' <summary>Wholesale jobs through the calls their screens make: orders and their approval, invoicing to credit and the
''' receivables, distribution orders and their dispatch, loans of assets, the liquidation of a route.</summary>
Public Class MayoristaTests

    Public Sub New()
        ' xUnit creates an instance per test, so the environment is set up before every test.
        Entorno.Iniciar()
    End Sub

    ''' <summary>A one-line credit invoice to customer 3 (as the invoicing screens fill it), on the distribution order given.</summary>
    Private Shared Function Factura(Optional ByVal IdDistribucion As Integer = 0, Optional ByVal IdPedido As Integer = 0) As Integer
        ' The subtotal of 100 plus 18% tax gives 118, and the line's 2 units at 59 give the same
        ' 118. The due date is 30 days out, with payment form 003.
        Dim BE As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today.AddDays(30),
            .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "003", .Porc_Impuesto = 18, .Importe_SubTotal = 100, .Importe_IGV = 18, .Importe_Total = 118,
            .IdDistribucion = IdDistribucion, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({New Documento_Transaccion_BE.DetalleBE With {
            .Codigo_Producto = "1000100001", .Cantidad = 2, .Precio_Unitario = 59, .Importe_SubTotal = 100, .Importe_Impuesto = 18, .Importe_Total = 118, .idpedido = IdPedido}})}
        Dim id = Documento_Transaccion_BL.Nuevo(BE, Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.True(id > 0)
        Return id
    End Function

    Private Shared Function Cobro(ByVal IdTransaccion As Integer, ByVal Importe As Decimal, Optional ByVal IdDistribucion As Integer = 0) As Documento_Transaccion_BE.MovimientoBE
        ' One collection of Importe against a transaction. The same amount goes in importe and
        ' importe_mn, and the collection is optionally tied to a distribution order for
        ' registraMovimientos.
        Return New Documento_Transaccion_BE.MovimientoBE With {.idtransaccion = IdTransaccion, .fecha = Now, .codigo_forma_pagoventa = "001", .codigo_moneda = "01",
                                                               .importe = Importe, .importe_mn = Importe, .iddistribucion = IdDistribucion}
    End Function

    ''' <summary>An order of 2 units for customer 3, as the orders screen records it.</summary>
    Private Shared Function Pedido() As Pedidos_BE
        ' A net of 100 plus 18 tax makes the 118 total. nuevo fills BE.IDPEDIDO, which the tests
        ' use to filter and fetch the order.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 3, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .IMPORTE_NETO = 100, .IMPORTE_IMPUESTO = 18, .IMPORTE_TOTAL = 118,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 118}})}
        Assert.True(New Pedidos_BL().nuevo(BE))
        Return BE
    End Function

    <Fact>
    Public Sub Factura_con_el_numero_que_ofrece_su_serie_la_mueve_al_siguiente()
        Dim BE As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today, .IdPersona = 3,
            .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Codigo_ForPag = "001", .Porc_Impuesto = 18, .Importe_Total = 118}
        ' The number offered is the series' current number plus one. After saving, NumeroActual
        ' must equal it, so the next document gets the number after that.
        BE.Numero_Documento = Documento_Serie_BL.traerSerie("001", 1, 0).NumeroActual + 1
        Assert.True(Documento_Transaccion_BL.Nuevo(BE) > 0)
        Assert.Equal(BE.Numero_Documento, Documento_Serie_BL.traerSerie("001", 1, 0).NumeroActual)
    End Sub

    <Fact>
    Public Sub Comprobante_de_percepcion_se_guarda_con_su_importe_y_se_lista()
        ' A percepcion receipt with no detail lines, flagged S and carrying its amount.
        Dim BE As New Documento_Transaccion_BE With {.Codigo_Documento = "040", .Numero_Serie = 1, .Fecha_Documento = Today, .IdPersona = 3, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D,
            .flag_percepcion = "S", .importe_percepcion = 2.36D}
        Dim id = Documento_Transaccion_BL.Nuevo(BE)
        ' Single fails unless the new id appears exactly once in the filtered list.
        Dim fila = Documento_Transaccion_BL.Listar_Todos_Cabecera(Today, Today, "c.flag_percepcion='S'").Select("idtransaccion = " & id).Single()
        Assert.Equal("S", fila("flag_percepcion"))
        Assert.Equal(2.36D, CDec(fila("importe_percepcion")))
    End Sub

    <Fact>
    Public Sub Pedido_guarda_su_TRF_de_y_el_de_suministros_se_lista_en_consignacion()
        ' IDINTERFACE_PEDIDO 3 is the value the test reads back from storage.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 3, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .IMPORTE_TOTAL = 118, .IDINTERFACE_PEDIDO = 3, .IDTIPO_TRANSFERENCIA = 33,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 118}})}
        Dim BL As New Pedidos_BL
        Assert.True(BL.nuevo(BE))
        Assert.Equal(3, BL.traerPedidoPorId(BE.IDPEDIDO).IDINTERFACE_PEDIDO)
        ' With IDTIPO_TRANSFERENCIA set, the consignment transfer list returns exactly this order
        ' for today.
        Assert.Single(BL.tranferenciaPedidosComercial(Today, Today, "a.idpedido = " & BE.IDPEDIDO).Rows)
    End Sub

    ''' <summary>The Ecuador sale (Tran_Documento_Venta_Ecuador_Edit) reopens by its SRI authorisation and establishment.</summary>
    <Fact>
    Public Sub Venta_de_Ecuador_guarda_su_autorizacion()
        ' 12% tax on 100 gives 112, with the SRI authorisation, establishment and emission point
        ' set on the header.
        Dim BE As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today,
            .IdPersona = 3, .Codigo_Moneda = "01", .Codigo_ForPag = "003", .Porc_Impuesto = 12, .Importe_SubTotal = 100, .Importe_IGV = 12, .Importe_Total = 112,
            .Autorizacion = "1122334455", .Numero_Establecimiento = 1, .Numero_Punto_Emision = 1, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({
            New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 2, .Precio_Unitario = 50, .Importe_SubTotal = 100, .Importe_Impuesto = 12, .Importe_Total = 112}})}
        ' The id from Nuevo goes straight to Obtener_Cabecera, so the fields are checked as
        ' stored, not as set on BE.
        Dim leido = Documento_Transaccion_BL.Obtener_Cabecera(Documento_Transaccion_BL.Nuevo(BE, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal("1122334455", leido.Autorizacion)
        Assert.Equal(1, leido.Numero_Establecimiento)
    End Sub

    <Fact>
    Public Sub Pedido_se_registra_se_envia_a_aprobar_se_aprueba_y_se_anula()
        Dim BL As New Pedidos_BL, BE = Pedido()
        Dim filtro = "a.idpedido = " & BE.IDPEDIDO
        ' The order list, filtered on the new id, shows the line's 2 units.
        Assert.Equal(2D, CDec(BL.traerPedidos(Today, Today, filtro).Rows(0)("cantidad")))
        ' After it is sent to APROBADOR, the order appears in that user's tray in state 29,
        ' together with the audit id that approval needs.
        BL.envioAprobacion(BE.IDPEDIDO, "APROBADOR")
        Dim bandeja = BL.pedidosPorAprobarPorUsuario("APROBADOR").Select("idpedido = " & BE.IDPEDIDO)
        Assert.Equal("29", bandeja(0)("codigo_estado"))
        Assert.True(BL.aprobarPedido(BE.IDPEDIDO, bandeja(0)("idauditoria")))
        ' Approving again with audit id 0 returns False.
        Assert.False(BL.aprobarPedido(BE.IDPEDIDO, 0))
        Assert.Equal("S", BL.traerPedidoPorId(BE.IDPEDIDO).FLAG_APROBADO)
        ' Annulling puts the order in state 05 but keeps its single detail line.
        BL.Anula(BE.IDPEDIDO, 0)
        Assert.Equal("05", BL.traerPedidoPorId(BE.IDPEDIDO).CODIGO_ESTADO)
        Assert.Equal(1, BL.traerDetallePorId(BE.IDPEDIDO).Rows.Count)
    End Sub

    <Fact>
    Public Sub Factura_del_pedido_queda_por_cobrar_hasta_su_cobranza()
        Dim P As New Pedidos_BL, ped = Pedido()
        ' The invoice covers both ordered units. The order's detail then counts 2 served, and
        ' FLAG_ENVIADO stays N.
        Dim id = Factura(IdPedido:=ped.IDPEDIDO)
        Assert.Equal(2D, CDec(P.traerDetallePorId(ped.IDPEDIDO).Rows(0)("cantidad_atendida")))
        Assert.Equal("N", P.ValidacionPedidos(ped.IDPEDIDO).Rows(0)("FLAG_ENVIADO"))
        Dim filtro = "a.idtransaccion = " & id
        ' With no date limits and only the id filter, the full 118 is still owed before any
        ' collection.
        Assert.Equal(118D, CDec(Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, filtro, Nothing, False, True, False, True, False).Rows(0)("saldo")))
        ' Collecting 18 leaves 118 - 18 = 100.
        Assert.True(Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE)({Cobro(id, 18)})))
        Assert.Equal(100D, CDec(Documento_Transaccion_BL.Listar_Todos_Cabecera(Today, Today, filtro).Rows(0)("saldo")))
        ' A document with collections can be neither annulled nor deleted.
        Assert.False(Documento_Transaccion_BL.Anula(id, 0, "", 0, 0, 0, 0, 0, ""))
        Assert.False(Documento_Transaccion_BL.Elimina(id, 0, 0))
        ' Deleting movement 1, the only collection, restores the balance to 118. No row with saldo
        ' 0 remains, and annulment succeeds afterwards.
        Assert.True(Documento_Transaccion_BL.EliminaMovimiento(id, 1))
        Assert.Equal(0, Documento_Transaccion_BL.Listar_Todos_Cabecera(Nothing, Nothing, filtro, Nothing, False, False, False, True, False).Select("saldo = 0").Length)
        Assert.True(Documento_Transaccion_BL.Anula(id, 0, "", 0, 0, 0, 0, 0, "PRUEBA"))
        Assert.Equal("05", Documento_Transaccion_BL.Obtener_Cabecera(id).Codigo_Estado)
        ' Annulling the invoice gives the 2 units back to the order, so cantidad_atendida returns
        ' to 0.
        Assert.Equal(0D, CDec(P.traerDetallePorId(ped.IDPEDIDO).Rows(0)("cantidad_atendida")))
    End Sub

    ''' <summary>An approved order is served by its guides (GuiasPedidos saves them through Kardex_BL.Nuevo) whether they are invoiced yet or not: a
    ''' guide invoice (Facturar Guías) carries the guide's order and marks the guide invoiced, and 66 (GeneraDocMasivos, states 25 and 37)
    ''' offers only what no guide served.</summary>
    <Fact>
    Public Sub Pedido_servido_por_sus_guias_queda_atendido_facturadas_o_no()
        Dim P As New Pedidos_BL, ped = Pedido()
        P.envioAprobacion(ped.IDPEDIDO, "VENTAS")
        ' Approval takes the audit id the order holds once it has been sent.
        Assert.True(P.aprobarPedido(ped.IDPEDIDO, P.traerPedidoPorId(ped.IDPEDIDO).IDAUDITORIA))
        ' Each call saves a one-unit exit guide from warehouse 1 tied to the order. Two calls
        ' serve both ordered units.
        Dim guia = Function() Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 2, .Codigo_Documento = "005", .Fecha = Now, .Codigo_Moneda = "01", .IdPersona = 3,
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1, .idpedido = ped.IDPEDIDO}})}, Nothing, Nothing, Nothing, Nothing)
        Dim primera = guia()
        ' With one of its 2 units served by a guide, the order is in state 37.
        Assert.Equal("37", P.traerPedidoPorId(ped.IDPEDIDO).CODIGO_ESTADO)
        ' The first guide invoiced: the order stays partly served, and 66 offers the one unit left.
        Dim venta As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .Fecha_Vencimiento = Today, .IdPersona = 3,
            .Codigo_Moneda = "01", .Codigo_ForPag = "001", .Porc_Impuesto = 18, .Importe_SubTotal = 50, .Importe_IGV = 9, .Importe_Total = 59, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({
            New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 1, .Precio_Unitario = 59, .Importe_SubTotal = 50, .Importe_Impuesto = 9, .Importe_Total = 59,
            .idkardex = primera, .idpedido = ped.IDPEDIDO}})}
        ' The invoice line carries the first guide's kardex id and the order. facturarGuias marks
        ' that guide as invoiced under the new transaction.
        Kardex_BL.facturarGuias(venta, Documento_Transaccion_BL.Nuevo(venta))
        Assert.Equal("37", P.traerPedidoPorId(ped.IDPEDIDO).CODIGO_ESTADO)
        Dim linea = P.traerDetallePorId(ped.IDPEDIDO).Rows(0)
        ' Of the 2 ordered, the invoiced and warehouse-served columns together account for exactly
        ' one unit, so 1 remains pending.
        Assert.Equal(1D, CDec(linea("cantidad")) - CDec(linea("cantidad_atendida")) - CDec(linea("atendido_almacen")))
        ' The second guide serves the rest before it is invoiced: the order is served and leaves 66's list.
        guia()
        ' The second guide completes the 2 units, and the order moves to state 10.
        Assert.Equal("10", P.traerPedidoPorId(ped.IDPEDIDO).CODIGO_ESTADO)
        Assert.Empty(P.traerPedidos(Today, Today, " a.codigo_estado in ('25','37') AND a.idpedido = " & ped.IDPEDIDO).Rows)
    End Sub

    <Fact>
    Public Sub Orden_de_distribucion_se_planea_y_se_despacha()
        ' nuevo returns the new distribution order's id.
        Dim od = OrdenDistribucion_BL.nuevo(New OrdenDistribucion_BE With {.Idvendedor = 1, .Idzona = 1, .Observacion = "RUTA PRUEBA"})
        ' Logistics approval returns False on an order just created. Activation then succeeds.
        Assert.False(OrdenDistribucion_BL.aprobacionLogisticaOD(od))
        Assert.True(OrdenDistribucion_BL.activarOD(od))
        ' The liquidation screens (101, 114) pick the seller's orders in state 06.
        Assert.Equal("06", OrdenDistribucion_BL.listaCabecerasPorFecha(Today, Today, 1).Select("iddistribucion = " & od)(0)("codigo_estado"))
        Dim guia As New Kardex_BE With {.IdAlmacen = 2, .IdMovimiento = 2, .Codigo_Documento = "008", .Fecha = Now, .Codigo_Moneda = "01", .IdPersona = 3,
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 5}})}
        Dim idk = Kardex_BL.Nuevo(guia, Nothing, Nothing, Nothing, Nothing)
        ' The dispatch board figure is read before the guide is linked. After logistics approval
        ' it must have risen by the guide's 5 units.
        Dim antes = New DespachoDistribucion_BL().Llenar11(Today, Today)
        ' Links kardex idk to the order, and the order's detail then carries that id.
        Assert.True(OrdenDistribucion_BL.actualizaKardexConNuevaOD(0, od, idk, "N"))
        Assert.Equal(idk, CInt(OrdenDistribucion_BL.obtenerDetalle(od).Rows(0)("idkardex")))
        ' Análisis de Distribución filters the orders' guides by date as a.fecha between 'yyyyMMdd' and 'yyyyMMdd'.
        Dim dia = Today.ToString("yyyyMMdd")
        Dim salida = Kardex_BL.analisisLiquidacionPorOD(0, " a.fecha between  '" & dia & "' and '" & dia & "'").Select("iddistribucion = " & od)
        ' Both values are compared as strings, so one Equal checks the movement type and the 5
        ' units together.
        Assert.Equal({"1. SALIDA", "5"}, {CStr(salida(0)("tipo_movimiento")), CDec(salida(0)("cantidad")).ToString("0")})
        Assert.True(OrdenDistribucion_BL.aprobacionLogisticaOD(od))
        Assert.Equal(antes + 5D, New DespachoDistribucion_BL().Llenar11(Today, Today))
        ' Annulling the order after its logistics approval returns False.
        Assert.False(OrdenDistribucion_BL.anular(od, 0))
    End Sub

    <Fact>
    Public Sub Tablero_de_despacho_cuenta_las_unidades_recibidas()
        ' The board total is read before an entry of 3 into warehouse 2. Afterwards it must be
        ' exactly 3 higher.
        Dim antes = New DespachoDistribucion_BL().Llenar1(Today, Today)
        Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 2, .IdMovimiento = 1, .Codigo_Documento = "008", .Fecha = Now, .Codigo_Moneda = "01", .IdPersona = 3,
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 3}})}, Nothing, Nothing, Nothing, Nothing)
        Assert.Equal(antes + 3D, New DespachoDistribucion_BL().Llenar1(Today, Today))
    End Sub

    ''' <summary>A letter of exchange of 118 to the business customer 15 (it has no payment form); its id.</summary>
    Private Shared Function Letra() As Integer
        ' No Codigo_ForPag is set. The 30-day due date and the 118 amount are the only terms
        ' given.
        Return Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE With {.Codigo_Documento = "035", .Numero_Serie = 1, .Fecha_Documento = Today,
            .Fecha_Vencimiento = Today.AddDays(30), .IdPersona = 15, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .Importe_Total = 118})
    End Function

    <Fact>
    Public Sub Cuenta_corriente_del_cliente_da_sus_letras_a_credito()
        Dim id = Letra()
        ' Customer 15's account statement for today reports the letter's payment form as CREDITO.
        Assert.Equal("CREDITO", Documento_Transaccion_BL.estadoCuentaPorPersona(15, Today, Today, "").Select("idtransaccion = " & id)(0)("forma_pago"))
    End Sub

    <Fact>
    Public Sub Resumen_de_ventas_no_cuenta_las_letras()
        Assert.True(Letra() > 0)
        Dim ventas = resumenVentaBL.listaVentasPorFecha(Today, Today, 1, 0)
        Assert.True(ventas.Rows.Count > 0)
        ' A row with abbreviation LET would be a letter, and none may appear among the day's
        ' sales.
        Assert.Empty(ventas.Select("abreviado = 'LET'"))
    End Sub

    <Fact>
    Public Sub Comodato_presta_un_activo_en_la_ruta()
        Dim od = OrdenDistribucion_BL.nuevo(New OrdenDistribucion_BE With {.Idvendedor = 1})
        ' The loan of 3 units is tied to the distribution order, and the route's liquidation print
        ' lists those 3 units.
        Dim be As New Comodato_BE With {.Codigo_documento = "001", .Serie = 1, .Idpersona = 3, .Idvendedor = 1, .IdOrdenDistribucion = od, .Fecha_emision = Today,
            .Detalles = New List(Of Comodato_BE.detalleBE)({New Comodato_BE.detalleBE With {.codigo_producto = "1000100002", .Cantidad = 3, .Codigo_unimed = "01"}})}
        Dim id = Comodato_BL.nuevo(be)
        Assert.Equal(od, Comodato_BL.traerCabeceraPorID(id).IdOrdenDistribucion)
        Assert.Equal(3D, CDec(Comodato_BL.liquidacionComodatoPrint(od).Rows(0)("cantidad")))
        Assert.True(Comodato_BL.anular(id, 0))
        ' After annulment, the liquidation for the order has no loan rows.
        Assert.Equal(0, Comodato_BL.liquidacionComodato(od).Rows.Count)
    End Sub

    ''' <summary>Loans saved one after another, each with the number ComodatoEdit proposes (the series' numero_actual + 1), take consecutive numbers.</summary>
    <Fact>
    Public Sub Comodatos_seguidos_toman_numeros_seguidos_de_la_serie()
        ' Each call reads the series again, so the second loan is offered the first loan's number
        ' plus one.
        Dim nuevo = Function() Comodato_BL.traerCabeceraPorID(Comodato_BL.nuevo(New Comodato_BE With {.Codigo_documento = "033", .Serie = 1, .Idpersona = 15, .Idvendedor = 1,
            .Fecha_emision = Today, .Numero_documento = Documento_Serie_BL.traerSerie("033", 1, 0).NumeroActual + 1})).Numero_documento
        Dim primero = nuevo()
        Assert.Equal(primero + 1, nuevo())
    End Sub

    <Fact>
    Public Sub Liquidacion_de_la_ruta_cobra_sus_ventas_y_la_cierra()
        Dim od = OrdenDistribucion_BL.nuevo(New OrdenDistribucion_BE With {.Idvendedor = 1})
        ' The activated order gets a credit invoice of 118, which the liquidation's sales list
        ' shows as still owed.
        OrdenDistribucion_BL.activarOD(od)
        Dim id = Factura(od)
        Dim ventas = Documento_Transaccion_BL.liquidacionVentas("a.codigo_estado not in ('05') and a.codigo_forpag='003' and j.iddistribucion=" & od)
        Assert.Equal(118D, CDec(ventas.Rows(0)("saldo")))
        ' Collecting all 118 against both the invoice and the order records one movement of 118 on
        ' the order.
        Assert.True(Documento_Transaccion_BL.registraMovimientos(New List(Of Documento_Transaccion_BE.MovimientoBE)({Cobro(id, 118, od)})))
        Assert.Equal(118D, CDec(Documento_Transaccion_BL.ListaTodosMovimientosPorOD(od).Rows(0)("importe")))
        Dim BE = OrdenDistribucion_BL.obtenerCabecera(od)
        ' The liquidation totals are cash 118 into CAJA 1, liquidated today.
        BE.Total_efectivo = 118 : BE.Caja = "CAJA 1" : BE.Fecha_liquidacion = Today
        Assert.True(OrdenDistribucion_BL.actualizaCajaActualizaBanco(BE, Nothing, Nothing, Nothing))
        Assert.Equal(118D, CDec(OrdenDistribucion_BL.traerODLiquidacionCaja(Today, Today, "a.iddistribucion = " & od).Rows(0)("total_efectivo")))
        ' Treasury closes only what logistics dispatched.
        Assert.False(OrdenDistribucion_BL.aprobacionTesoreriaOD(od, Nothing))
        ' Once logistics has approved, treasury approval succeeds and the order moves to state 10.
        OrdenDistribucion_BL.aprobacionLogisticaOD(od)
        Assert.True(OrdenDistribucion_BL.aprobacionTesoreriaOD(od, Nothing))
        Assert.Equal("10", OrdenDistribucion_BL.listaCabecerasPorFecha(Today, Today, 1).Select("iddistribucion = " & od)(0)("codigo_estado"))
    End Sub

End Class
