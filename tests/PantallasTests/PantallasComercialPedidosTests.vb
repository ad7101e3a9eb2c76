Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>Invoicing approved orders in part and in full (FacturarPedidos), the Tortevex import, reopening a promotion, the points
''' settings' branches and editing a company customer.</summary>
Public Class PantallasComercialPedidosTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>Picks the approved web order in the open FacturarPedidos, serves the quantities given (Nothing: what is offered) and invoices them
    ''' as the document given against a guide (Nothing: the order's document to generate with its default motive); gives the lines offered.</summary>
    Private Shared Function Facturar(pantalla As FacturarPedidos, idpedido As Integer, documento As String, ParamArray atender() As Object) As DataTable
        pantalla.Show()
        Ctl(pantalla, "cbAlmacen").EditValue = "91"   ' the web warehouse whose orders are listed (Buscar asks for it; saving lists them again)
        Dim tb = New Pedidos_BL().TRAERPEDIDOS_Online(Today, Today, " a.codigo_estado in ('25','37') and a.idpedido = " & idpedido)
        pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
        Ctl(pantalla, "gcPrincipal").DataSource = tb
        pantalla.verDetalle()
        Terminado(Ctl(pantalla, "BackgroundWorker1"))
        Dim det = DirectCast(pantalla.GetType().GetField("TBDet", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable).Copy()
        For i = 0 To atender.Length - 1
            If atender(i) IsNot Nothing Then Ctl(pantalla, "gvDetalle").SetRowCellValue(i, "atender_ahora", atender(i))
        Next
        If documento IsNot Nothing Then
            Ctl(pantalla, "busDocumento").Codigo = documento
            Ctl(pantalla, "cboMotivo").EditValue = "02"
        End If
        ' Totals are shown to the cent (207.90 with IGV included is 176.19 + 31.71, not 176.1864...).
        det.ExtendedProperties("neto") = Ctl(pantalla, "txtImporteNeto").Text
        Ctl(pantalla, "cbFormaPago").EditValue = "001"
        pantalla.Grabar_Venta()
        Terminado(Ctl(pantalla, "BackgroundWorker1"))
        Return det
    End Function

    ''' <summary>An approved web order of the customer in the web warehouse (91), of one unit of the product at 59, to be invoiced as the document
    ''' given (Nothing: none), paid through the gateway given.</summary>
    Private Shared Function PedidoWeb(persona As Integer, documento As String, producto As String, gateway As String) As Integer
        Dim BE As New Pedidos_BE With {.IDPERSONA = persona, .IDALMACEN = 91, .IDECOMMERCE = 1, .IDORDER = CInt(Now.Ticks Mod 100000000), .IDPEDIDO_TIPO = 2,
            .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "001", .CODIGO_DOCUMENTO_GENERAR = documento, .PAYMENT_GATEWAY = gateway, .IMPORTE_TOTAL = 59, .Detalles = New List(Of Pedidos_BE.DetalleBE)(
            {New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = producto, .CANTIDAD = 1, .PRECIO_PUBLICO = 59, .IMPORTE_TOTAL = 59}})}
        Dim BL As New Pedidos_BL
        BL.nuevo(BE) : BL.envioAprobacion(BE.IDPEDIDO, "ADMIN") : BL.aprobarPedido(BE.IDPEDIDO, 0)
        Return BE.IDPEDIDO
    End Function

    ''' <summary>Deletes the orders and the invoices made from them, with their guides and payments.</summary>
    Private Shared Sub BorrarPedidos(ped As IEnumerable(Of Integer))
        For Each p In ped
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex IN (SELECT idkardex FROM kardex WHERE idtransaccion IN (SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p))", "@p", p)
            Ejecutar("DELETE FROM kardex WHERE idtransaccion IN (SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p)", "@p", p)
            Ejecutar("DELETE FROM movimiento_documento WHERE idtransaccion IN (SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p)", "@p", p)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion IN (SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p)", "@p", p)
            Ejecutar("DELETE FROM detalle_documento WHERE idpedido = @p", "@p", p)
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", p)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", p)
        Next
    End Sub

    ''' <summary>The payments (form and amount) of the invoices of the order; DBNull for none.</summary>
    Private Shared Function Pagos(idpedido As Integer) As Object
        Return Ejecutar("SELECT string_agg(m.codigo_forma_pagoventa || ' ' || m.importe, ',') FROM movimiento_documento m JOIN detalle_documento d ON d.idtransaccion = m.idtransaccion WHERE d.idpedido = @p", "@p", idpedido)
    End Function

    <Fact>
    Public Sub FacturarPedidosOfreceLoQueQuedaYElPedidoServidoSaleDeLaLista()
        Dim BE As New Pedidos_BE With {.IDPERSONA = 15, .IDALMACEN = 91, .IDECOMMERCE = 1, .IDORDER = CInt(Now.Ticks Mod 100000000), .IDPEDIDO_TIPO = 2, .CODIGO_MONEDA = "01",
            .CODIGO_FORPAG = "001", .IMPORTE_TOTAL = 295, .Detalles = New List(Of Pedidos_BE.DetalleBE)({
                New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 3, .PRECIO_PUBLICO = 59, .IMPORTE_TOTAL = 177},
                New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100002", .CANTIDAD = 2, .PRECIO_PUBLICO = 59, .IMPORTE_TOTAL = 118}})}
        Dim BL As New Pedidos_BL
        BL.nuevo(BE)
        BL.envioAprobacion(BE.IDPEDIDO, "ADMIN")
        BL.aprobarPedido(BE.IDPEDIDO, 0)
        Try
            Using pantalla As New FacturarPedidos
                ' One unit of the first line and the whole second line: the order is partly served.
                Facturar(pantalla, BE.IDPEDIDO, "001", 1D, Nothing)
                Assert.Equal("37", Ejecutar("SELECT codigo_estado FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO))
                ' Offered again with only what is left, then invoiced from the same screen (the order's seller, none, was a fixed 2154 that
                ' the seller finder emptied, so the second invoice stopped on "" to Integer): served in full, it leaves the list.
                Dim det = Facturar(pantalla, BE.IDPEDIDO, "001")
                Assert.Equal({2D, 0D}, det.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("atender_ahora"))).ToArray())
                Assert.Equal("10", Ejecutar("SELECT codigo_estado FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO))
                Assert.Equal(0, BL.TRAERPEDIDOS_Online(Today, Today, " a.codigo_estado in ('25','37') and a.idpedido = " & BE.IDPEDIDO).Rows.Count)
            End Using
        Finally
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion IN (SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p)", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM detalle_documento WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    <Fact>
    Public Sub FacturarPedidosFacturaConBoletaElPedidoWebSinEmpresaYSuSalidaDelAlmacenWeb()
        ' A store order with no company to invoice: the loader asks for a receipt (002), prices with IGV included; given a global discount
        ' of 5.00 in PedidosEdit (5.90 with IGV), as the order's total (202.00) has it taken off.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 1, .IDALMACEN = 91, .IDECOMMERCE = 1, .IDORDER = CInt(Now.Ticks Mod 100000000), .IDPEDIDO_TIPO = 2, .CODIGO_MONEDA = "01",
            .CODIGO_FORPAG = "001", .CODIGO_DOCUMENTO_GENERAR = "002", .FLAG_PRECIO_IMPONIBLE = "N", .PORCENTAJE_IMPUESTO = 18, .DESCUENTO_IMPORTE = 5D, .IMPORTE_TOTAL = 202D,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 3, .PRECIO_PUBLICO = 69.3D, .IMPORTE_TOTAL = 207.9D}})}
        Dim BL As New Pedidos_BL
        BL.nuevo(BE)
        BL.envioAprobacion(BE.IDPEDIDO, "ADMIN")
        BL.aprobarPedido(BE.IDPEDIDO, 0)
        Try
            ' The receipt's default motive (VENTA, it had none) sells from stock: the goods leave the web warehouse on a guide.
            Using pantalla As New FacturarPedidos
                ' Shown as saved: 202.00 less its IGV, where 207.90 was shown and saved with the discount recorded.
                Assert.Equal("171.19", Facturar(pantalla, BE.IDPEDIDO, Nothing).ExtendedProperties("neto"))
            End Using
            Dim idt = Ejecutar("SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Assert.Equal("002 202.00", Ejecutar("SELECT codigo_documento || ' ' || importe_total FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt))
            Assert.Equal(3D, CDec(Ejecutar("SELECT d.cantidad FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.idtransaccion = @t AND k.codigo_documento = '005' AND k.idalmacen = 91", "@t", idt)))
        Finally
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex IN (SELECT idkardex FROM kardex WHERE idtransaccion IN (SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p))", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM kardex WHERE idtransaccion IN (SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p)", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion IN (SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p)", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM detalle_documento WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    ''' <summary>After a save FacturarPedidos (64) shows the lines of the order its list then focuses and offers the guide's next number, so a
    ''' second Nuevo invoices that order with its own line on its own guide (the invoiced order's lines stayed under the next order, and the
    ''' guide number was left empty: Debe indicar Nro Serie.).</summary>
    <Fact>
    Public Sub FacturarPedidosTrasGrabarFacturaElPedidoEnfocadoConSusLineasYSuGuia()
        ' Two web orders for a receipt, whose motive VENTA sells on a guide; b, the newer, is invoiced first.
        Dim ped = {PedidoWeb(1, "002", "1000100001", Nothing), PedidoWeb(1, "002", "1000100002", Nothing)}
        Try
            Using pantalla As New FacturarPedidos
                pantalla.Show()
                Ctl(pantalla, "cbAlmacen").EditValue = "91"
                Ctl(pantalla, "btnBuscar").PerformClick()
                Terminado(Ctl(pantalla, "hiloDatos"))
                Dim gv = Ctl(pantalla, "gvPrincipal")
                gv.FocusedRowHandle = Enumerable.Range(0, gv.RowCount).First(Function(i) CInt(gv.GetRowCellValue(i, "idpedido")) = ped(1))
                pantalla.verDetalle()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                pantalla.Grabar_Venta()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                Assert.Equal(ped(0), CInt(gv.GetFocusedRowCellValue("idpedido")))
                Assert.Equal("1000100001", CStr(CType(Ctl(pantalla, "gcDetalle").DataSource, DataTable).Rows(0)("codigo_producto")))
                Assert.Equal(CInt(Ejecutar("SELECT numero_actual + 1 FROM documento_serie WHERE codigo_documento = '005' AND numero_serie = @s", "@s", CInt(Ctl(pantalla, "cboSeriesAlmacen").EditValue))),
                             CInt(Ctl(pantalla, "txtNumeroDocumentoAlmacen").EditValue))
                pantalla.Grabar_Venta()
            End Using
            Assert.Equal("1000100001 1 005", Ejecutar("SELECT d.codigo_producto || ' ' || CAST(d.cantidad AS int) || ' ' || k.codigo_documento FROM detalle_documento d " &
                                                      "JOIN kardex k ON k.idtransaccion = d.idtransaccion WHERE d.idpedido = @p", "@p", ped(0)))
        Finally
            BorrarPedidos(ped)
        End Try
    End Sub

    ''' <summary>A web order paid through another gateway, invoiced in 64 after one paid through Mercado Pago, saves no payment line (it took
    ''' the earlier order's 019 line, as if collected).</summary>
    <Fact>
    Public Sub FacturarPedidosNoDaAlPedidoDeOtraPasarelaElPagoDelAnterior()
        Dim ped = {PedidoWeb(15, Nothing, "1000100001", "mercado_pago"), PedidoWeb(15, Nothing, "1000100001", "visa_net")}
        Try
            Using pantalla As New FacturarPedidos
                Facturar(pantalla, ped(0), "001")
                Facturar(pantalla, ped(1), "001")
            End Using
            Assert.Equal("019 59.00", Pagos(ped(0)))
            Assert.Equal(DBNull.Value, Pagos(ped(1)))
        Finally
            BorrarPedidos(ped)
        End Try
    End Sub

    ''' <summary>FacturarPedidosLinio (65) bills two web orders one after the other from one window: after a save the detail shows the order the
    ''' list then focuses, with its own seller, and the guide's next number is offered, so the second is saved with its own line on a guide and
    ''' without the first's Mercado Pago payment (the seller was a fixed 2154 that the finder emptied and the guide number was left empty: ""
    ''' to Integer; the first's 019 line stayed for the next order).</summary>
    <Fact>
    Public Sub FacturarPedidosLinioFacturaElSegundoPedidoConSusLineasYSinElPagoDelPrimero()
        Dim ped = {PedidoWeb(1, "002", "1000100001", "visa_net"), PedidoWeb(1, "002", "1000100002", "mercado_pago")}
        Try
            Using pantalla As New FacturarPedidosLinio
                pantalla.Show()
                Ctl(pantalla, "cbAlmacen").EditValue = "91"
                Ctl(pantalla, "btnBuscar").PerformClick()
                Terminado(Ctl(pantalla, "hiloDatos"))
                Dim gv = Ctl(pantalla, "gvPrincipal")
                gv.FocusedRowHandle = Enumerable.Range(0, gv.RowCount).First(Function(i) CInt(gv.GetRowCellValue(i, "idpedido")) = ped(1))
                pantalla.verDetalle()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                pantalla.Grabar_Venta()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                Assert.Equal(ped(0), CInt(gv.GetFocusedRowCellValue("idpedido")))
                pantalla.Grabar_Venta()
            End Using
            Assert.Equal("1000100001 1 005", Ejecutar("SELECT d.codigo_producto || ' ' || CAST(d.cantidad AS int) || ' ' || k.codigo_documento FROM detalle_documento d " &
                                                      "JOIN kardex k ON k.idtransaccion = d.idtransaccion WHERE d.idpedido = @p", "@p", ped(0)))
            Assert.Equal(DBNull.Value, Pagos(ped(0)))
        Finally
            BorrarPedidos(ped)
        End Try
    End Sub

    ''' <summary>Ventas Formas Pago (88) counts the Mercado Pago payment (019) of a web order invoiced in 64, under its name (no payment form 019
    ''' was seeded, so the day's 019 payments were left out).</summary>
    <Fact>
    Public Sub VentasFormasPagoCuentaElPagoMercadoPagoDeUnPedidoWeb()
        Dim pagos = Function()
                        Using pantalla As New VentasFormasPago
                            pantalla.Show()
                            Ctl(pantalla, "btnBuscar").PerformClick()
                            Terminado(Ctl(pantalla, "hiloDatos"))
                            Return CType(Ctl(pantalla, "gcPrincipal").DataSource, DataTable).Select("codigo_forma_pagoventa = '019' AND codigo_moneda = '01'")
                        End Using
                    End Function
        Dim antes = pagos().Sum(Function(r) CInt(r("cantidad")))
        Dim ped = PedidoWeb(15, Nothing, "1000100001", "mercado_pago")
        Try
            Using pantalla As New FacturarPedidos
                Facturar(pantalla, ped, "001")
            End Using
            Assert.Equal("MERCADO PAGO " & (antes + 1), String.Join(",", pagos().Select(Function(r) r("forma_pagoventa") & " " & CInt(r("cantidad")))))
        Finally
            BorrarPedidos({ped})
        End Try
    End Sub

    <Fact>
    Public Sub PedidosTortevexProcesoCreaElPedidoDeLaTiendaYSuGuiaSeFacturaASusPrecios()
        Dim orden = CStr(Now.Ticks Mod 1000000000)
        Using pantalla As New PedidosTortevexProceso
            pantalla.Show()
            Dim tb As New DataTable
            For Each c In {"sucursal_tortevex", "sku", "codigo_producto"}
                tb.Columns.Add(c, GetType(String))
            Next
            For Each c In {"cantidad", "precio_unitario", "precio_publico", "importe"}
                tb.Columns.Add(c, GetType(Decimal))
            Next
            tb.Rows.Add("002", "A1", "1000100001", 2D, 50D, 59D, 100D)
            tb.Rows.Add("002", "A2", "1000100002", 1D, 50D, 59D, 50D)
            tb.Rows.Add("002", "A3", "2000100001", 3D, 50D, 59D, 150D)
            tb.Rows.Add("999", "A1", "1000100001", 1D, 50D, 59D, 50D)   ' a store with no delivery place of the customer
            pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
            Ctl(pantalla, "cbFormaPago").EditValue = "001"
            Ctl(pantalla, "cbAlmacen").EditValue = 1
            Ctl(pantalla, "txtOrdenCliente").EditValue = orden
            pantalla.grabar()
        End Using
        Dim id = Ejecutar("SELECT idpedido FROM pedido WHERE orden_cliente = @o ORDER BY idpedido", "@o", orden), guia = 0
        Try
            Assert.NotNull(id)
            ' The order is the store's (Tortevex's store 002 is its second delivery place) and carries the three lines;
            ' store 999's order has no delivery place (it kept 002's).
            Assert.Equal(2, CInt(Ejecutar("SELECT idlocal FROM pedido WHERE idpedido = @p", "@p", id)))
            Assert.Equal(0, CInt(Ejecutar("SELECT idlocal FROM pedido WHERE orden_cliente = @o AND idpedido <> @p", "@o", orden, "@p", id)))
            Assert.Equal(3, CInt(Ejecutar("SELECT COUNT(*) FROM pedido_detalle WHERE idpedido = @p", "@p", id)))
            ' Each line keeps its total with the order's IGV (100 + 18 ...; it stayed 0.00), as the order's 354.00.
            Assert.Equal(354D, CDec(Ejecutar("SELECT SUM(importe_total) FROM pedido_detalle WHERE idpedido = @p", "@p", id)))
            ' Its guide, as GuiasPedidos writes it (the order's lines, no sale price), carries the order's prices with IGV (59 a unit),
            ' which Facturar Guías invoices before the customer's price list (69.90).
            guia = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "005", .IdMovimiento = 2, .Tipo_Persona = 1, .IdPersona = 774, .Fecha = Now,
                .Detalles = New Pedidos_BL().traerDetallePorId(id).Rows.Cast(Of DataRow)().Select(Function(f) New Kardex_BE.DetalleBE With {
                    .Codigo_Producto = CStr(f("codigo_producto")), .Cantidad = CDec(f("cantidad")), .idpedido = CInt(id)}).ToList()}, Nothing, Nothing, Nothing, Nothing)
            Using pantalla As New FacturarGuias
                pantalla.Show()
                Dim tb = Kardex_BL.salidasPorFacturar(0, "a.idkardex = " & guia)
                tb.Columns.Add("ok", GetType(Boolean))
                tb.Rows(0)("ok") = False
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                pantalla.GetType().GetField("TBListaPrecios", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, ListaPrecio_BL.traerListaPreciosDetalleItem(1, 2, ""))
                Ctl(pantalla, "gcPrincipal").DataSource = tb
                Ctl(pantalla, "gvPrincipal").SetRowCellValue(0, "ok", True)
                Dim det = DirectCast(Ctl(pantalla, "gcDetalle").DataSource, DataTable)
                Assert.Equal({59D, 59D, 59D}, det.Rows.Cast(Of DataRow)().Select(Function(f) CDec(f("precio_publico"))).ToArray())
            End Using
        Finally
            If guia > 0 Then Kardex_BL.eliminar(guia)
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido IN (SELECT idpedido FROM pedido WHERE orden_cliente = @o)", "@o", orden)
            Ejecutar("DELETE FROM pedido WHERE orden_cliente = @o", "@o", orden)
        End Try
    End Sub

    ''' <summary>PedidosTortevexProceso: a file listing store 002, then 999, then 002 again saves one order per store, 002's with both its
    ''' lines (002's second run saved its whole order again).</summary>
    <Fact>
    Public Sub PedidosTortevexProcesoGrabaUnPedidoPorTiendaAunqueSusFilasNoEstenJuntas()
        Dim orden = CStr(Now.Ticks Mod 1000000000)
        Try
            Using pantalla As New PedidosTortevexProceso
                pantalla.Show()
                Dim tb As New DataTable
                For Each c In {"sucursal_tortevex", "sku", "codigo_producto"}
                    tb.Columns.Add(c, GetType(String))
                Next
                For Each c In {"cantidad", "precio_unitario", "precio_publico", "importe"}
                    tb.Columns.Add(c, GetType(Decimal))
                Next
                tb.Rows.Add("002", "A1", "1000100001", 2D, 50D, 59D, 100D)
                tb.Rows.Add("999", "A1", "1000100001", 1D, 50D, 59D, 50D)
                tb.Rows.Add("002", "A2", "1000100002", 1D, 50D, 59D, 50D)
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                Ctl(pantalla, "cbFormaPago").EditValue = "001"
                Ctl(pantalla, "cbAlmacen").EditValue = 1
                Ctl(pantalla, "txtOrdenCliente").EditValue = orden
                pantalla.grabar()
            End Using
            Assert.Equal("0 1;2 2", Ejecutar("SELECT STRING_AGG(idlocal || ' ' || (SELECT COUNT(*) FROM pedido_detalle d WHERE d.idpedido = p.idpedido), ';' ORDER BY idlocal) FROM pedido p WHERE orden_cliente = @o", "@o", orden))
        Finally
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido IN (SELECT idpedido FROM pedido WHERE orden_cliente = @o)", "@o", orden)
            Ejecutar("DELETE FROM pedido WHERE orden_cliente = @o", "@o", orden)
        End Try
    End Sub

    ''' <summary>PedidosTortevexProceso: the code lookup of a file whose sku no customer sku matches counts it on the screen and lists the file
    ''' (the count was written from the lookup's thread, which, checked as .NET checks it under a debugger, failed the lookup).</summary>
    <Fact>
    Public Sub PedidosTortevexProcesoCuentaLosSkuSinCodigoYListaElArchivo()
        Dim revisa = Control.CheckForIllegalCrossThreadCalls
        Control.CheckForIllegalCrossThreadCalls = True
        Try
            Using pantalla As New PedidosTortevexProceso
                pantalla.Show()
                Dim tb As New DataTable
                For Each c In {"sucursal_tortevex", "sku", "codigo_producto"} : tb.Columns.Add(c, GetType(String)) : Next
                tb.Rows.Add("002", "SIN CODIGO " & Now.Ticks, Nothing)
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                pantalla.buscarCodigo()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                Assert.Equal("SE ENCONTRARON 1 CÓDIGOS CON PROBLEMAS.", CStr(Ctl(pantalla, "lblErrores").Text))
                Assert.Same(tb, Ctl(pantalla, "gcVentas").DataSource)
            End Using
        Finally
            Control.CheckForIllegalCrossThreadCalls = revisa
        End Try
    End Sub

    <Fact>
    Public Sub MotorPromocionesEditReabreSusTemporadasYSucursales()
        Dim id = CInt(Ejecutar("INSERT INTO motor_promocion (idtipo_promocion, descripcion, fecha_inicio, fecha_fin) VALUES (1, 'PROMO I60', CURRENT_DATE, CURRENT_DATE + 1) RETURNING idmotor"))
        Try
            Ejecutar("INSERT INTO motor_promocion_parametro (idmotor, idmotor_parametro, flag_temporadas, flag_lista_negra, flag_lista_productos, flag_tipocompra, flag_tipo_compra, flag_lista_precio_oferta) " &
                     "VALUES (@m, 1, 'S', 'N', 'N', 'N', 'N', 'N')", "@m", id)
            Dim temporada = CInt(Ejecutar("SELECT MIN(i.iditem) FROM caracteristica c JOIN caracteristica_item i ON i.idcaracteristica = c.idcaracteristica WHERE c.identificador = 'TEMPORADAS' AND i.codigo_estado = '01'"))
            Ejecutar("INSERT INTO motor_promocion_parametro_caracteristica (idmotor, idmotor_parametro, valor) VALUES (@m, 1, @v)", "@m", id, "@v", CStr(temporada))
            Ejecutar("INSERT INTO motor_promocion_sucursal (idmotor, idempresa, idsucursal) VALUES (@m, 1, 2)", "@m", id)
            Using pantalla As New MotorPromocionesEdit With {.Id = id}
                pantalla.Show()
                Dim temporadas = DirectCast(pantalla.GetType().GetField("TBTemporadas", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable)
                Dim sucursales = DirectCast(pantalla.GetType().GetField("TBListaSucursales", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable)
                Assert.Equal({temporada}, temporadas.Select("ACTIVO = True").Select(Function(r) CInt(r("IDITEM"))).ToArray())
                Assert.Equal({2}, sucursales.Select("ACTIVO = True").Select(Function(r) CInt(r("IDSUCURSAL"))).ToArray())
            End Using
        Finally
            For Each t In {"motor_promocion_sucursal", "motor_promocion_parametro_caracteristica", "motor_promocion_parametro", "motor_promocion"}
                Ejecutar("DELETE FROM " & t & " WHERE idmotor = @m", "@m", id)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub MotorPromocionesEditReabreUnaPromocionConBanderasSinValor()
        ' Only the season flag is set; the list and product flags are NULL, as the business layer stores the flags it is not given.
        Dim id = CInt(Ejecutar("INSERT INTO motor_promocion (idtipo_promocion, descripcion, fecha_inicio, fecha_fin) VALUES (1, 'PROMO NULOS', CURRENT_DATE, CURRENT_DATE + 1) RETURNING idmotor"))
        Try
            Ejecutar("INSERT INTO motor_promocion_parametro (idmotor, idmotor_parametro, flag_temporadas, flag_lista_negra, flag_lista_productos, flag_tipocompra, flag_2do_producto) " &
                     "VALUES (@m, 1, 'S', NULL, NULL, NULL, NULL)", "@m", id)
            Dim temporada = CInt(Ejecutar("SELECT MIN(i.iditem) FROM caracteristica c JOIN caracteristica_item i ON i.idcaracteristica = c.idcaracteristica WHERE c.identificador = 'TEMPORADAS' AND i.codigo_estado = '01'"))
            Ejecutar("INSERT INTO motor_promocion_parametro_caracteristica (idmotor, idmotor_parametro, valor) VALUES (@m, 1, @v)", "@m", id, "@v", CStr(temporada))
            Using pantalla As New MotorPromocionesEdit With {.Id = id}
                pantalla.Show()
                Dim temporadas = DirectCast(pantalla.GetType().GetField("TBTemporadas", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable)
                Assert.Equal({temporada}, temporadas.Select("ACTIVO = True").Select(Function(r) CInt(r("IDITEM"))).ToArray())
                Assert.Equal("N", CStr(Ctl(pantalla, "chkFlag2doProducto").EditValue))
            End Using
        Finally
            For Each t In {"motor_promocion_parametro_caracteristica", "motor_promocion_parametro", "motor_promocion"}
                Ejecutar("DELETE FROM " & t & " WHERE idmotor = @m", "@m", id)
            Next
        End Try
    End Sub

    ''' <summary>Promociones lists the promotions of the range it shows (this month): one of 2001 is left out.</summary>
    <Fact>
    Public Sub PromocionesListaSoloLasDelRangoDeFechas()
        Dim vigente = CInt(Ejecutar("INSERT INTO motor_promocion (idtipo_promocion, descripcion, codigo_estado, fecha_inicio, fecha_fin) VALUES (1, 'PROMO RANGO', '01', CURRENT_DATE, CURRENT_DATE + 1) RETURNING idmotor"))
        Dim antigua = CInt(Ejecutar("INSERT INTO motor_promocion (idtipo_promocion, descripcion, codigo_estado, fecha_inicio, fecha_fin) VALUES (1, 'PROMO 2001', '01', '2001-01-01', '2001-01-31') RETURNING idmotor"))
        Try
            Using pantalla As New Promociones
                pantalla.Show()
                Esperar(Function() Ctl(pantalla, "gcPrincipal").DataSource IsNot Nothing)
                Dim ids = DirectCast(Ctl(pantalla, "gcPrincipal").DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("IDMOTOR"))).ToList()
                Assert.Contains(vigente, ids)
                Assert.DoesNotContain(antigua, ids)
            End Using
        Finally
            Ejecutar("DELETE FROM motor_promocion WHERE idmotor IN (@a, @b)", "@a", vigente, "@b", antigua)
        End Try
    End Sub

    ''' <summary>Promociones, Eliminar on the focused promotion, confirmed, deletes it.</summary>
    <Fact>
    Public Sub PromocionesEliminaLaPromocionElegida()
        Dim id = CInt(Ejecutar("INSERT INTO motor_promocion (idtipo_promocion, descripcion, codigo_estado, fecha_inicio, fecha_fin) VALUES (1, 'PROMO BORRAR', '01', CURRENT_DATE, CURRENT_DATE + 1) RETURNING idmotor"))
        Try
            Using pantalla As New Promociones
                pantalla.Show()
                Esperar(Function() Ctl(pantalla, "gcPrincipal").DataSource IsNot Nothing)
                Dim vista = Ctl(pantalla, "gvPrincipal")
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "IDMOTOR")) = id)
                Confirmando(Sub() pantalla.eliminar())
                Terminado(Ctl(pantalla, "hiloDatos"))
            End Using
            Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM motor_promocion WHERE idmotor = @m", "@m", id)))
        Finally
            Ejecutar("DELETE FROM motor_promocion WHERE idmotor = @m", "@m", id)
        End Try
    End Sub

    ''' <summary>PromocionesCruzadasEdit stores Stock Max as its check shows it: unchecked, N.</summary>
    <Fact>
    Public Sub PromocionesCruzadasEditGrabaStockMaxDesmarcado()
        Dim nombre = "CRUZADA STOCK " & Now.Ticks
        Try
            Using pantalla As New PromocionesCruzadasEdit
                pantalla.Show()
                Ctl(pantalla, "txtNombre").EditValue = nombre
                Ctl(pantalla, "chkStockMax").Checked = False
                pantalla.guardar()
            End Using
            Assert.Equal("N", CStr(Ejecutar("SELECT flag_stock_max FROM promocion_cruzada WHERE nom_promocion = @n", "@n", nombre)))
        Finally
            For Each t In {"promocion_cruzada_sucursal", "promocion_cruzada_categoria"}
                Ejecutar("DELETE FROM " & t & " WHERE idpromocion_cruzada IN (SELECT idpromocion_cruzada FROM promocion_cruzada WHERE nom_promocion = @n)", "@n", nombre)
            Next
            Ejecutar("DELETE FROM promocion_cruzada WHERE nom_promocion = @n", "@n", nombre)
        End Try
    End Sub

    <Fact>
    Public Sub MotorPromocionesEditGrabaSoloLaSucursalYLaFormaDePagoMarcadas()
        Dim descripcion = "PROMO MARCADAS " & Now.Ticks
        Try
            Using pantalla As New MotorPromocionesEdit
                pantalla.Show()
                Ctl(pantalla, "txtDescripcion").EditValue = descripcion
                Ctl(pantalla, "deFechaInicio").EditValue = Today
                Ctl(pantalla, "deFechaFin").EditValue = Today.AddDays(1)
                Ctl(pantalla, "cbTipoPromocion").EditValue = 1
                Dim campo = Function(n As String) DirectCast(pantalla.GetType().GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable)
                campo("TBListaSucursales").Select("IDSUCURSAL = 2")(0)("ACTIVO") = True
                campo("TBListaFormaPago").Select("codigo_forma_pagoventa = '002'")(0)("ACTIVO") = True
                ' A promotion outside a white list needs at least one parameter: manual.
                Ctl(pantalla, "chkFlagManual").Checked = True
                pantalla.GetType().GetMethod("Guardar", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(pantalla, Nothing)
            End Using
            Dim id = Ejecutar("SELECT idmotor FROM motor_promocion WHERE descripcion = @d", "@d", descripcion)
            Assert.NotNull(id)
            ' Only the rows ticked are stored: one branch, one payment form and no season or purchase type.
            Assert.Equal("2", CStr(Ejecutar("SELECT string_agg(CAST(idsucursal AS varchar), ',') FROM motor_promocion_sucursal WHERE idmotor = @m", "@m", id)))
            Assert.Equal("002", CStr(Ejecutar("SELECT string_agg(codigo_forma_pagoventa, ',') FROM motor_promocion_forma_pago WHERE idmotor = @m", "@m", id)))
            Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM motor_promocion_parametro_caracteristica WHERE idmotor = @m", "@m", id)))
        Finally
            For Each t In {"sucursal", "forma_pago", "parametro_caracteristica", "parametro", "categoria_linea", "categoria_linea2", "marca"}
                Ejecutar("DELETE FROM motor_promocion_" & t & " WHERE idmotor IN (SELECT idmotor FROM motor_promocion WHERE descripcion = @d)", "@d", descripcion)
            Next
            Ejecutar("DELETE FROM motor_promocion WHERE descripcion = @d", "@d", descripcion)
        End Try
    End Sub

    <Fact>
    Public Sub ParametrosPuntosMarcaSoloLasSucursalesEnlazadas()
        Dim BL As New ParametrosPuntos_BL
        Dim BE = BL.traerPorID(1)
        Dim antes = BL.traerSucursales()
        Try
            BE.sucursales = New List(Of ParametrosPuntos_BE.SucursalesBE)({New ParametrosPuntos_BE.SucursalesBE With {.idsucursal = 1}})
            If BE.idparametro = 0 Then BL.nuevo(BE) Else BL.actualizar(BE)
            Using pantalla As New ParametrosPuntos
                pantalla.Show()
                Dim tb = DirectCast(Ctl(pantalla, "gcPrincipal").DataSource, DataTable)
                Assert.Equal({1}, tb.Select("ok = True").Select(Function(r) CInt(r("idsucursal"))).ToArray())
            End Using
        Finally
            BE.sucursales = antes.Rows.Cast(Of DataRow)().Select(Function(r) New ParametrosPuntos_BE.SucursalesBE With {.idsucursal = CInt(r("idsucursal"))}).ToList()
            BL.actualizar(BE)
        End Try
    End Sub

    <Fact>
    Public Sub RegDocVentasConMotivoVentaSacaLaMercaderiaConGuia()
        Using pantalla As New Tran_Documento_Venta_Edit With {.Id_Registro = 0, .Codigo_documento = "", .Flag_consignacion = "N"}
            pantalla.Show()
            Ctl(pantalla, "busDocumento").Codigo = "001"
            Ctl(pantalla, "cboMotivo").EditValue = "01"
            Assert.Equal("005", Ctl(pantalla, "rgDocumentoAlmacen").EditValue)
            Assert.NotNull(Ctl(pantalla, "cboSeriesAlmacen").EditValue)
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas: VENTA (01, against stock) picked with Consignación ticked is kept and unticks Consignación (the untick put the
    ''' default motive, VENTA CONTRA GUIA, in its place).</summary>
    <Fact>
    Public Sub RegDocVentasConConsignacionMarcadaTomaElMotivoVenta()
        Using pantalla As New Tran_Documento_Venta_Edit With {.Id_Registro = 0, .Codigo_documento = "", .Flag_consignacion = "N"}
            pantalla.Show()
            Ctl(pantalla, "busDocumento").Codigo = "001"
            Ctl(pantalla, "chkConsignacion").EditValue = "S"
            Ctl(pantalla, "cboMotivo").EditValue = "01"
            Assert.Equal({"01", "N"}, {CStr(Ctl(pantalla, "cboMotivo").EditValue), CStr(Ctl(pantalla, "chkConsignacion").EditValue)})
        End Using
    End Sub

    ''' <summary>Reg. Doc. Ventas (its menu row's Nuevo): an invoice against a guide (VENTA CONTRA GUIA) whose line Agregar takes from the guide
    ''' (VisorGuias) leaves the guide invoiced and not offered again.</summary>
    <Fact>
    Public Sub RegDocVentasContraGuiaDejaLaGuiaFacturada()
        Dim guia = Kardex_BL.Nuevo(New TelviZo.BusinessEntities.Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 2, .Codigo_Documento = "005", .Numero_Serie = 1, .Fecha = Now,
            .Codigo_Moneda = "01", .IdPersona = 15, .Detalles = New List(Of TelviZo.BusinessEntities.Kardex_BE.DetalleBE)({
            New TelviZo.BusinessEntities.Kardex_BE.DetalleBE With {.Codigo_Producto = "2000100001", .Codigo_UniMed = "01", .Glosa_detalle = "", .Cantidad = 7}})}, Nothing, Nothing, Nothing, Nothing)
        Using principal As New Principal, t As New Timer With {.Interval = 200}
            principal.Show()
            Dim lista As Tran_Documento_Venta = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Tran_Documento_Venta"))
            lista.Nuevo()
            Dim F = Application.OpenForms.OfType(Of Tran_Documento_Venta_Edit).Last()
            Ctl(F, "busDocumento").Codigo = "001"
            Ctl(F, "cboMotivo").EditValue = "02"
            Ctl(F, "busCliente").Codigo = "15"
            ' The picker, its guides read, has the test's guide ticked and added.
            AddHandler t.Tick, Sub()
                                   For Each v In Application.OpenForms.OfType(Of VisorGuias).Where(Function(x) TypeOf Ctl(x, "gcGuias").DataSource Is DataTable).ToList()
                                       DirectCast(Ctl(v, "gcGuias").DataSource, DataTable).Select("idkardex = " & guia)(0)("ok") = True
                                       v.agregar()
                                   Next
                               End Sub
            t.Start()
            Ctl(F, "btnAgregar").PerformClick()
            t.Stop()
            Confirmando(Sub() F.Grabar())
        End Using
        Assert.Equal(0D, CDec(Ejecutar("SELECT SUM(cantidad - cantidad_facturada) FROM detalle_kardex WHERE idkardex = @k", "@k", guia)))
        Assert.Equal(0, Kardex_BL.salidasPorFacturar(0, "a.idkardex = " & guia).Rows.Count)
    End Sub

    ''' <summary>Guías Corporativas (192, its menu row): Anular of a guide whose lines were invoiced is refused and leaves it as it was.</summary>
    <Fact>
    Public Sub GuiasCorporativasNoAnulaUnaGuiaFacturada()
        Dim guia = Kardex_BL.Nuevo(New TelviZo.BusinessEntities.Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 2, .Codigo_Documento = "005", .Numero_Serie = 1, .Fecha = Now,
            .Codigo_Moneda = "01", .IdPersona = 15, .Detalles = New List(Of TelviZo.BusinessEntities.Kardex_BE.DetalleBE)({
            New TelviZo.BusinessEntities.Kardex_BE.DetalleBE With {.Codigo_Producto = "2000100001", .Codigo_UniMed = "01", .Glosa_detalle = "", .Cantidad = 5}})}, Nothing, Nothing, Nothing, Nothing)
        Ejecutar("UPDATE detalle_kardex SET cantidad_facturada = cantidad WHERE idkardex = @k", "@k", guia)   ' as an invoice against it leaves it
        General.TB_Estados = Estado_BL.Listar_Todos()
        Try
            Using principal As New Principal
                principal.Show()
                Dim lista As GuiaRemisionCorporativo = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "GuiaRemisionCorporativo"))
                Terminado(Ctl(lista, "BackgroundWorker1"))
                Dim vista = Ctl(lista, "GridView1")
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idkardex")) = guia)
                Dim antes = Application.OpenForms.Cast(Of Form).ToList()
                Confirmando(Sub() Ctl(lista, "btnAnular").PerformClick())
                Assert.Contains("No puede Anular una Guía que fue Facturada.", Application.OpenForms.Cast(Of Form).Except(antes).Select(Function(f) f.Controls.OfType(Of Label).FirstOrDefault()?.Text))
                Terminado(Ctl(lista, "BackgroundWorker1"))
            End Using
            Assert.Equal("01", Ejecutar("SELECT codigo_estado FROM kardex WHERE idkardex = @k", "@k", guia))
        Finally
            Kardex_BL.EliminaDocumento(guia)
        End Try
    End Sub

    <Fact>
    Public Sub PedidosEditGuardaElTotalYElDescuentoDeCadaLinea()
        Using pantalla As New PedidosEdit
            pantalla.Show()
            Dim tb = New Pedidos_BL().traerDetallePorId(0).Clone()
            tb.Rows.Add(tb.NewRow())
            For Each c As DataColumn In tb.Columns
                If c.DataType Is GetType(Decimal) Then tb.Rows(0)(c) = 0D Else If c.DataType Is GetType(String) Then tb.Rows(0)(c) = "N" Else If c.DataType Is GetType(Integer) Then tb.Rows(0)(c) = 0
            Next
            tb.Rows(0)("codigo_producto") = "1000100001" : tb.Rows(0)("cantidad") = 2D : tb.Rows(0)("importe") = 100D : tb.Rows(0)("importe_total") = 118D : tb.Rows(0)("porcentaje_descuento") = 10D : tb.Rows(0)("descuento") = 10D
            pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
            pantalla.preparar()
            Dim BE = DirectCast(pantalla.GetType().GetField("BE", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), Pedidos_BE)
            Assert.Equal({118D, 10D, 10D}, {BE.Detalles(0).IMPORTE_TOTAL, BE.Detalles(0).PORCENTAJE_DESCUENTO, BE.Detalles(0).DESCUENTO})   ' the line's discount was dropped
        End Using
    End Sub

    ''' <summary>A line of 100.00 at prices without IGV ("Precios incl. IGV" unticked, S) comes to 118.00; a global discount of 5.00 (net)
    ''' takes 5.90 off the order's total, as with prices with IGV (the total stayed 118.00 while net and IGV took the discount).</summary>
    <Fact>
    Public Sub PedidosEditConPreciosSinIGVQuitaElDescuentoGlobalDelTotal()
        Using pantalla As New PedidosEdit
            pantalla.Show()
            Dim tb = Linea(100D)
            pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
            Ctl(pantalla, "chIncluyeIGV").EditValue = "S"
            Ctl(pantalla, "txtDescuentoGlobal").EditValue = 5D
            pantalla.actualizaLabels()
            Assert.Equal(118D, CDec(tb.Rows(0)("importe_total")))
            Assert.Equal({95D, 17.1D, 112.1D}, {"txtImporteNeto", "txtImporteImpuesto", "txtImporteTotal"}.Select(Function(t) Decimal.Round(CDec(Ctl(pantalla, t).EditValue), 2)).ToArray())
        End Using
    End Sub

    ''' <summary>A line marked free (flag_titulo S) at prices without IGV keeps its zeroed price: the order's total is 0.00 (the price came back
    ''' from precio_unitario and the line was charged 118.00).</summary>
    <Fact>
    Public Sub PedidosEditConPreciosSinIGVNoCobraLaLineaGratuita()
        Using pantalla As New PedidosEdit
            pantalla.Show()
            Dim tb = Linea(100D)
            pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
            Ctl(pantalla, "gcPedido").DataSource = tb
            Ctl(pantalla, "chIncluyeIGV").EditValue = "S"
            Ctl(pantalla, "gvPedido").FocusedRowHandle = 0
            Ctl(pantalla, "gvPedido").SetFocusedRowCellValue("flag_titulo", "S")
            Assert.Equal({0D, 100D}, {CDec(tb.Rows(0)("importe_total")), CDec(tb.Rows(0)("precio_titulo"))})
            Assert.Equal(0D, CDec(Ctl(pantalla, "txtImporteTotal").EditValue))
        End Using
    End Sub

    ''' <summary>An order line as Agregar adds it: one unit of 1000100001 at the price given.</summary>
    Private Shared Function Linea(precio As Decimal) As DataTable
        Dim tb = New Pedidos_BL().traerDetallePorId(0).Clone()
        tb.Rows.Add(tb.NewRow())
        For Each c As DataColumn In tb.Columns
            If c.DataType Is GetType(Decimal) Then tb.Rows(0)(c) = 0D Else If c.DataType Is GetType(String) Then tb.Rows(0)(c) = "N" Else If c.DataType Is GetType(Integer) Then tb.Rows(0)(c) = 0
        Next
        tb.Rows(0)("codigo_producto") = "1000100001" : tb.Rows(0)("cantidad") = 1D : tb.Rows(0)("precio_unitario") = precio : tb.Rows(0)("precio_publico") = precio
        Return tb
    End Function

    <Fact>
    Public Sub ClienteEditGrabaATortevexConSusLocales()
        Using pantalla As New ClienteEdit With {.Id_Registro = 774}
            pantalla.Show()
            For Each t In {"txtNombreComercial:TORTEVEX", "txtDireccionEntrega:AV. PETIT THOUARS 4350", "txtCiudad:LIMA", "txtEmail:compras@tortevex.example"}
                Ctl(pantalla, t.Split(":"c)(0)).EditValue = t.Split(":"c)(1)
            Next
            For Each c In {"cboClienteCanalCliente:1", "cboListaPrecios:1", "cboTipoPrecio:2", "cboPais:167", "cboDepartamento:1150", "cboProvincia:2501", "cboDistrito:350122"}
                Ctl(pantalla, c.Split(":"c)(0)).Codigo = c.Split(":"c)(1)
            Next
            Ctl(pantalla, "cbZona").EditValue = 2
            ' Its stores are saved again (a NULL place stopped the save) and keep their code in Tortevex's files and their warehouse.
            pantalla.Grabar()
            Assert.Equal("1", pantalla.Tag)
        End Using
        Assert.Equal("001/2 002/0", Ejecutar("SELECT string_agg(codigo || '/' || idalmacen, ' ' ORDER BY secuencia) FROM persona_local WHERE idpersona = 774"))
    End Sub

    <Fact>
    Public Sub PedidosEditReabreElPedidoEnSuClienteYVendedorYGuardaSuTransferencia()
        ' Saved as PedidosEdit prepares it: a customer's order with a seller.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 15, .IDVENDEDOR = 1, .FLAG_CLIENTE = "S", .FLAG_VENDEDOR = "S", .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "001", .IDPEDIDO_TIPO = 1,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 1, .PRECIO_UNITARIO = 59, .IMPORTE_TOTAL = 59}})}
        Dim BL As New Pedidos_BL
        BL.nuevo(BE)
        Try
            Using pantalla As New PedidosEdit With {.Idpedido = BE.IDPEDIDO, .ClienteP = 1}
                pantalla.Show()
                ' It reopened on Proveedor/Comprador, with no Razón Social or seller.
                Assert.Equal({0, 0}, {Ctl(pantalla, "rgCliente").SelectedIndex, Ctl(pantalla, "rgComprador").SelectedIndex})
                Assert.Equal({"CLIENTE DEMO S.A.C.", "1"}, {CStr(Ctl(pantalla, "cboAuxiliar").Descripcion), CStr(Ctl(pantalla, "cboVendedor").Codigo)})
            End Using
            ' A transfer of supplies chosen when editing is kept (it stayed 0).
            BE.IDINTERFACE_PEDIDO = 3 : BE.IDTIPO_TRANSFERENCIA = 33
            BL.actualizar(BE)
            Assert.Equal(33, CInt(Ejecutar("SELECT idtipo_transferencia FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)))
        Finally
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    <Fact>
    Public Sub PedidosEditMayoristaTomaElAlmacenDeCadaTransferenciaQueOfrece()
        For Each trf As DataRow In New Interfaces_BL().traerInterfaces3().Rows
            Using pantalla As New PedidosEdit
                pantalla.Show()
                ' Chosen before the type, which clears the warehouse: it stayed chosen, so choosing it again set no warehouse.
                Ctl(pantalla, "cboTRF").EditValue = trf("idinterfaces")
                Ctl(pantalla, "cbPedidoTipo").EditValue = 1
                Ctl(pantalla, "cboTRF").EditValue = trf("idinterfaces")
                ' Almacén showed nothing: TELAS gives no warehouse, and the distribution centre's was not among those listed.
                Assert.NotEqual("", CStr(Ctl(pantalla, "cbAlmacen").Text))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub PedidosEditGrabaUnPedidoMayoristaDelClienteDemo()
        Dim BE As Pedidos_BE = Nothing
        Try
            Using padre As New Pedidos, pantalla As New PedidosEdit With {.Padre = padre}
                pantalla.Show()
                Ctl(pantalla, "cboAuxiliar").Codigo = 15
                ' The demo customer had no delivery place (Debe seleccionar Dir. Entrega.) and no price list for the lines Agregar picks.
                Ctl(pantalla, "cboAgencia3").EditValue = DirectCast(Ctl(pantalla, "cboAgencia3").Properties.DataSource, DataTable).Rows(0)("SECUENCIA")
                Assert.Equal(1, CInt(Ctl(pantalla, "cboAuxiliar").Tabla.Rows(0)("idlista")))
                Ctl(pantalla, "cbFormaPago").EditValue = "001"
                Ctl(pantalla, "cboVendedor").Codigo = 1
                Ctl(pantalla, "cbPedidoTipo").EditValue = 1
                Ctl(pantalla, "cboTRF").EditValue = 1
                Dim tb = New Pedidos_BL().traerDetallePorId(0).Clone()
                tb.Rows.Add(tb.NewRow())
                For Each c As DataColumn In tb.Columns
                    If c.DataType Is GetType(Decimal) Then tb.Rows(0)(c) = 0D Else If c.DataType Is GetType(String) Then tb.Rows(0)(c) = "N" Else If c.DataType Is GetType(Integer) Then tb.Rows(0)(c) = 0
                Next
                tb.Rows(0)("codigo_producto") = "1000100001" : tb.Rows(0)("cantidad") = 1D : tb.Rows(0)("precio_unitario") = 69.9D : tb.Rows(0)("importe_total") = 69.9D
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                pantalla.guardar()
                BE = DirectCast(pantalla.GetType().GetField("BE", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), Pedidos_BE)
            End Using
            Assert.Equal("15/1/150131", Ejecutar("SELECT idpersona || '/' || idpersona_local || '/' || ubigeo_torbetor FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO))
        Finally
            If BE IsNot Nothing Then
                Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
                Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            End If
        End Try
    End Sub

    <Fact>
    Public Sub ManClienteEditNoPideCumpleanosAUnaEmpresa()
        Using pantalla As New Man_Cliente_Edit With {.Id_Registro = 15}
            pantalla.Show()
            Assert.Equal("N", Ctl(pantalla, "chkNoCumple").EditValue)
        End Using
    End Sub

End Class
