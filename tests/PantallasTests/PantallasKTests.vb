' Drives the invoicing screens end to end against the database. Each test inserts its own guide
' rows or creates and approves an order through Pedidos_BL, then fills the screen's controls, or
' its non-public fields and handlers through reflection. It saves and reads the resulting invoice,
' guide and series rows back with SQL. Keys and names come from the clock so repeated runs get
' fresh ones, and some invoices are found as transactions above the maximum read before saving.
' Tests that write rows remove them in a Finally block, detail rows before their headers, and
' waits on grids or on BackgroundWorker1 come before any read.
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>Invoicing dispatch guides (FacturarGuias, FacturarGuiasMasiva), approved web orders (FacturarPedidos) and the company filter of FacturarPedidosLinio (part K).</summary>
Public Class PantallasKTests

    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so Entorno.Iniciar runs before each test.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub FacturarGuiasFacturaElSaldoDeLaGuiaMarcada()
        ' Ticks Mod 100000000 lies between 0 and 99999999, so id falls between 800000000 and
        ' 899999999, stays within Integer range and changes from run to run.
        Dim id = CInt(Now.Ticks Mod 100000000) + 800000000
        ' The guide header belongs to customer 1 and warehouse 1, the customer later chosen on the
        ' screen, so the guide can appear in its listing.
        Ejecutar("INSERT INTO kardex (idkardex, idalmacen, codigo_documento, numero_serie, numero_documento, fecha, idmovimiento, tipo_movimiento, idpersona, codigo_estado) " &
                 "VALUES (@k, 1, '005', 1, 78, @f, 2, 'S', 1, '01')", "@k", id, "@f", Now)
        ' One line of ten units with four already invoiced, priced at 40.06, leaves six for the
        ' screen to invoice.
        Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, codigo_unimed, cantidad, cantidad_facturada, precio_venta) VALUES (@k, 1, '1000100001', '01', 10, 4, 40.06)", "@k", id)
        Dim idt As Object = Nothing
        ' This is the highest transaction before saving; the invoice is then the one above it for
        ' customer 1 with document code 001, so an older invoice can't be picked.
        Dim antes = CInt(Ejecutar("SELECT COALESCE(MAX(idtransaccion), 0) FROM cabecera_documento"))
        Try
            Using pantalla As New FacturarGuias
                pantalla.Show()
                ' The customer's sale guides of the range the screen starts with (today) list the guide, made at this hour.
                Ctl(pantalla, "busCliente2").Codigo = "1"
                Dim vista = Ctl(pantalla, "gvPrincipal")
                Dim hasta = Now.AddSeconds(20)
                ' Setting the customer starts the search. The loop pumps messages every 50 ms
                ' until rows appear or 20 seconds pass, and on a timeout nothing gets ticked and
                ' the test goes on without hanging.
                While vista.RowCount = 0 AndAlso Now < hasta
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
                ' Only this test's guide is ticked, so other guides of customer 1 listed today
                ' stay out of the invoice.
                For h = 0 To vista.RowCount - 1
                    If CInt(vista.GetRowCellValue(h, "idkardex")) = id Then vista.SetRowCellValue(h, "ok", True)
                Next
                Ctl(pantalla, "busCliente").Codigo = "1"
                Ctl(pantalla, "busDocumento").Codigo = "001"
                Ctl(pantalla, "cbFormaPago").EditValue = "001"
                Ctl(pantalla, "cbMoneda").EditValue = "01"
                Ctl(pantalla, "txtTipoCambio").EditValue = 3.5D
                Ctl(pantalla, "deFechaVencimiento").EditValue = Now
                pantalla.Grabar_Venta()
                ' This runs right after Grabar_Venta returns; Nothing here means no matching
                ' invoice row, and the Assert.NotNull below fails.
                idt = Ejecutar("SELECT idtransaccion FROM cabecera_documento WHERE idtransaccion > @a AND idpersona = 1 AND codigo_documento = '001'", "@a", antes)
            End Using
            Assert.NotNull(idt)
            ' Ten sent, four invoiced before: the invoice takes the six left, and the guide has none left.
            Assert.Equal(6D, CDec(Ejecutar("SELECT cantidad FROM detalle_documento WHERE idtransaccion = @t AND codigo_producto = '1000100001'", "@t", idt)))
            ' 4 invoiced before plus 6 now gives 10, so the guide line is fully invoiced.
            Assert.Equal(10D, CDec(Ejecutar("SELECT cantidad_facturada FROM detalle_kardex WHERE idkardex = @k", "@k", id)))
            ' Six at 40.06 are 240.36: the subtotal (203.69) and the IGV (36.67, not 36.66) add up to the total.
            Assert.Equal(0D, CDec(Ejecutar("SELECT importe_subtotal + importe_impuesto - importe_total FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)))
            ' The invoice takes its series' number, so the next invoice is offered the one after it.
            Assert.Equal(CInt(Ejecutar("SELECT numero_documento FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)),
                         CInt(Ejecutar("SELECT s.numero_actual FROM documento_serie s JOIN cabecera_documento c ON c.codigo_documento = s.codigo_documento AND c.numero_serie = s.numero_serie WHERE c.idtransaccion = @t", "@t", idt)))
        Finally
            ' idt stays Nothing when no invoice was found; in that case only the guide rows are
            ' removed.
            If idt IsNot Nothing Then
                Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @t", "@t", idt)
                Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)
                ' The queued message keys IDORDER as text, hence CStr on the transaction id.
                Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue = 'DOCUMENTO_VENTA' AND IDORDER = @t", "@t", CStr(idt))
            End If
            ' Lines go before the guide header, and this runs whether or not an invoice was made.
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", id)
            Ejecutar("DELETE FROM kardex WHERE idkardex = @k", "@k", id)
        End Try
    End Sub

    <Fact>
    Public Sub FacturarGuiasMasivaFacturaLasGuiasMarcadasDelClienteEnUnaFactura()
        ' An order of ten served on two guides of five; Generar Documentos invoices both guides ticked in one invoice.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 1, .IDALMACEN = 1, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "001", .IMPORTE_TOTAL = 590,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 10, .PRECIO_UNITARIO = 59, .PRECIO_PUBLICO = 59, .IMPORTE_TOTAL = 590}})}
        ' The order is ten units at 59, 590 in all, for customer 1. After nuevo, BE.IDPEDIDO
        ' serves as the order's key for the guide lines and the cleanup.
        Dim BL As New Pedidos_BL
        BL.nuevo(BE)
        ' Two consecutive clock-derived keys; the array is built with a placeholder 0, and the
        ' second slot is then set to the first key plus one.
        Dim guias = {CInt(Now.Ticks Mod 100000000) + 810000000, 0}
        guias(1) = guias(0) + 1
        Dim antes = CInt(Ejecutar("SELECT COALESCE(MAX(idtransaccion), 0) FROM cabecera_documento"))
        Try
            For Each k In guias
                Ejecutar("INSERT INTO kardex (idkardex, idalmacen, codigo_documento, numero_serie, numero_documento, fecha, tipo_movimiento, idpersona, codigo_estado) " &
                         "VALUES (@k, 1, '005', 1, 79, CURRENT_DATE, 'S', 1, '01')", "@k", k)
                ' Each guide line carries five units and the order's id, so the two lines together
                ' cover the ten ordered.
                Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, codigo_unimed, cantidad, cantidad_facturada, idpedido) VALUES (@k, 1, '1000100001', '01', 5, 0, @p)", "@k", k, "@p", BE.IDPEDIDO)
            Next
            Using pantalla As New FacturarGuiasMasiva
                pantalla.Show()
                Ctl(pantalla, "busCliente2").Codigo = "1"
                Dim vista = Ctl(pantalla, "gvPrincipal")
                ' Other guides of customer 1 may be listed as well, so rows are ticked by idkardex
                ' rather than by position.
                Esperar(Function() vista.RowCount >= 2)
                For h = 0 To vista.RowCount - 1
                    If guias.Contains(CInt(vista.GetRowCellValue(h, "idkardex"))) Then vista.SetRowCellValue(h, "ok", True)
                Next
                Ctl(pantalla, "busCliente").Codigo = "1"
                Ctl(pantalla, "busDocumento").Codigo = "001"
                Ctl(pantalla, "deFechaVencimiento").EditValue = Now
                ' blbFacturarLetras_ItemClick is non-public, so reflection calls it with both
                ' arguments Nothing.
                Confirmando(Sub() pantalla.GetType().GetMethod("blbFacturarLetras_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(pantalla, {Nothing, Nothing}))
                ' Two instalments, then three: the schedule holds three, numbered 1 to 3.
                pantalla.Actualizar_Labels_cuotas(2, 30, 0)
                pantalla.Actualizar_Labels_cuotas(3, 30, 0)
                ' TB_Cuota is a non-public field, read through reflection.
                Dim cuotas = DirectCast(pantalla.GetType().GetField("TB_Cuota", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable)
                Assert.Equal({1, 2, 3}, cuotas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("cuota"))).ToArray())
            End Using
            Dim idt = Ejecutar("SELECT idtransaccion FROM cabecera_documento WHERE idtransaccion > @a AND idpersona = 1 AND codigo_documento = '001'", "@a", antes)
            ' Exactly one invoice for customer 1 with code 001 appeared after antes, so both
            ' guides went into a single invoice.
            Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM cabecera_documento WHERE idtransaccion > @a AND idpersona = 1 AND codigo_documento = '001'", "@a", antes)))
            ' It holds both guides' lines, which serve the order (its invoice reaches the order).
            Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM detalle_documento WHERE idtransaccion = @t AND idpedido = @p", "@t", idt, "@p", BE.IDPEDIDO)))
            ' cantidad_atendida is 5 + 5 from the two guides, which is the full ten ordered.
            Assert.Equal(10D, CDec(Ejecutar("SELECT cantidad_atendida FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)))
            ' Each guide is invoiced once, in full, and the screen does not offer it again.
            For Each k In guias
                Assert.Equal(5D, CDec(Ejecutar("SELECT cantidad_facturada FROM detalle_kardex WHERE idkardex = @k", "@k", k)))
            Next
            ' The wholesale query of guides still to invoice, limited to these two keys, returns
            ' no rows.
            Assert.Equal(0, Kardex_BL.salidasPorFacturarMayorista(0, "a.idkardex IN (" & guias(0) & ", " & guias(1) & ")").Rows.Count)
        Finally
            ' Cleanup goes by antes rather than idt, because idt is declared inside the Try and an
            ' invoice may exist even if an assertion failed first.
            Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion IN (SELECT idtransaccion FROM cabecera_documento WHERE idtransaccion > @a AND idpersona = 1 AND codigo_documento = '001')", "@a", antes)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion > @a AND idpersona = 1 AND codigo_documento = '001'", "@a", antes)
            ' Table names come from this fixed list; detail rows go first, then headers.
            For Each t In {"detalle_kardex", "kardex"}
                Ejecutar("DELETE FROM " & t & " WHERE idkardex IN (@k, @l)", "@k", guias(0), "@l", guias(1))
            Next
            ' The order is removed last, after the rows that point to it.
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    ''' <summary>FacturarGuiasMasiva: clicking a guide with a line its order lacks shows the error then (it waited for the next search,
    ''' which then showed it instead of listing).</summary>
    <Fact>
    Public Sub FacturarGuiasMasivaMuestraAlClicElErrorDeLaGuia()
        ' An order of one unit. No guide is inserted for it; instead the grid row pairs this order
        ' with seed guide 1.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 1, .IDALMACEN = 1, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "001", .IMPORTE_TOTAL = 59,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 1, .PRECIO_UNITARIO = 59, .PRECIO_PUBLICO = 59, .IMPORTE_TOTAL = 59}})}
        Call New Pedidos_BL().nuevo(BE)
        Try
            Using pantalla As New FacturarGuiasMasiva
                pantalla.Show()
                ' A listing with only idpedido, idkardex and idalmacen is bound straight to
                ' gcPrincipal, so no search runs.
                Dim tb As New DataTable
                For Each c In {"idpedido", "idkardex", "idalmacen"}
                    tb.Columns.Add(c, GetType(Integer))
                Next
                tb.Rows.Add(BE.IDPEDIDO, 1, 1)   ' the seed guide 1 has lines of other products
                Ctl(pantalla, "gcPrincipal").DataSource = tb
                ' Errores is captured before the click, so Except leaves only the errors the click
                ' raised.
                Dim antes = Errores()
                ' gcPrincipal_Click_1 is non-public, so reflection calls it with sender Nothing
                ' and EventArgs.Empty while the single row is bound.
                pantalla.GetType().GetMethod("gcPrincipal_Click_1", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(pantalla, {Nothing, EventArgs.Empty})
                Assert.NotEmpty(Errores().Except(antes))
            End Using
        Finally
            ' The test inserted no guide rows, so only the order is removed.
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    ''' <summary>FacturarGuiasMasiva: ticking a guide whose line's parent is in the price list at 10% gives the line 10%, though a later item
    ''' of the list matches no line (that item set it back to 0).</summary>
    <Fact>
    Public Sub FacturarGuiasMasivaDejaElDescuentoDeLaListaAunqueOtroItemNoCoincida()
        ' The key falls between 830000000 and 929999999 and changes from run to run.
        Dim id = CInt(Now.Ticks Mod 100000000) + 830000000
        Ejecutar("INSERT INTO kardex (idkardex, idalmacen, codigo_documento, numero_serie, numero_documento, fecha, tipo_movimiento, idpersona, codigo_estado) " &
                 "VALUES (@k, 1, '005', 1, 80, CURRENT_DATE, 'S', 1, '01')", "@k", id)
        ' The line holds five units of product 1000100001, none of them invoiced.
        Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, codigo_unimed, cantidad, cantidad_facturada) VALUES (@k, 1, '1000100001', '01', 5, 0)", "@k", id)
        Try
            Using pantalla As New FacturarGuiasMasiva
                pantalla.Show()
                ' lista becomes the screen's TBListaPrecios and tb its TB; both are set through
                ' reflection before the grid is bound.
                Dim lista As New DataTable, tb As New DataTable
                lista.Columns.Add("codigo_producto", GetType(String))
                lista.Columns.Add("precio", GetType(Decimal))
                lista.Columns.Add("porc_descuento", GetType(Decimal))
                ' 10001000 is the first eight characters of 1000100001.
                lista.Rows.Add("10001000", 50D, 10D)   ' the parent of 1000100001
                lista.Rows.Add("90009000", 60D, 5D)    ' no line's parent
                tb.Columns.Add("ok", GetType(Boolean))
                tb.Columns.Add("idkardex", GetType(Integer))
                tb.Columns.Add("idalmacen", GetType(Integer))
                tb.Columns.Add("documento", GetType(String))
                ' documento 1-80 matches the series 1 and number 80 inserted above.
                tb.Rows.Add(False, id, 1, "1-80")
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                pantalla.GetType().GetField("TBListaPrecios", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, lista)
                ' The grid shows the same tb that TB holds, so a tick made through the view
                ' changes the table the screen reads.
                Ctl(pantalla, "gcPrincipal").DataSource = tb
                Ctl(pantalla, "gvPrincipal").SetRowCellValue(0, "ok", True)
                ' After the tick, TBDet holds the guide's line, and it is read through reflection.
                Dim det = DirectCast(pantalla.GetType().GetField("TBDet", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable)
                ' The 10 comes from the first list item; 5 or 0 here would mean a later item
                ' overwrote it.
                Assert.Equal(10D, CDec(det.Rows(0)("porcentaje_descuento")))
            End Using
        Finally
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", id)
            Ejecutar("DELETE FROM kardex WHERE idkardex = @k", "@k", id)
        End Try
    End Sub

    ''' <summary>FacturarGuiasMasiva and FacturarGuias: two guides ticked with the same product, ten with four invoiced and five with none, leave six
    ''' and five to invoice (each line took the first guide's line: the Masiva its quantity as if invoiced, 0 and -5; FacturarGuias 6 and 1).</summary>
    <Fact>
    Public Sub FacturarGuiasDejaPorFacturarElSaldoDeCadaGuia()
        ' Two consecutive clock-derived keys; the second slot is set to the first key plus one.
        Dim guias = {CInt(Now.Ticks Mod 100000000) + 840000000, 0}
        guias(1) = guias(0) + 1
        Dim tb As New DataTable
        tb.Columns.Add("ok", GetType(Boolean))
        tb.Columns.Add("idkardex", GetType(Integer))
        tb.Columns.Add("idalmacen", GetType(Integer))
        tb.Columns.Add("documento", GetType(String))
        Try
            ' Each tuple is (key, quantity, already invoiced): (g0, 10, 4) leaves 6 and (g1, 5, 0)
            ' leaves 5.
            For Each g In {(guias(0), 10, 4), (guias(1), 5, 0)}
                Ejecutar("INSERT INTO kardex (idkardex, idalmacen, codigo_documento, numero_serie, numero_documento, fecha, tipo_movimiento, idpersona, codigo_estado) " &
                         "VALUES (@k, 1, '005', 1, 81, CURRENT_DATE, 'S', 1, '01')", "@k", g.Item1)
                Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, codigo_unimed, cantidad, cantidad_facturada) VALUES (@k, 1, '1000100001', '01', @c, @f)",
                         "@k", g.Item1, "@c", g.Item2, "@f", g.Item3)
                tb.Rows.Add(False, g.Item1, 1, "1-81")
            Next
            ' The same setup runs on both screens; Using disposes each screen before the next one
            ' is shown.
            For Each pantalla As Form In {New FacturarGuiasMasiva, New FacturarGuias}
                Using pantalla
                    pantalla.Show()
                    ' Each screen gets its own copy of tb, so the ticks made on the first screen
                    ' are not already set when the second one starts.
                    pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb.Copy())
                    ' The grid is bound to the very table just stored in TB, read back through the
                    ' same field.
                    Ctl(pantalla, "gcPrincipal").DataSource = pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla)
                    Ctl(pantalla, "gvPrincipal").SetRowCellValue(0, "ok", True)
                    Ctl(pantalla, "gvPrincipal").SetRowCellValue(1, "ok", True)
                    Dim det = DirectCast(pantalla.GetType().GetField("TBDet", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable)
                    ' For each key, atender_ahora is taken from the first TBDet line of that
                    ' guide. The results follow the order of guias, so the expected values are 10
                    ' - 4 and 5 - 0.
                    Assert.Equal({6D, 5D}, guias.Select(Function(k) CDec(det.Select("idkardex = " & k)(0)("atender_ahora"))).ToArray())
                End Using
            Next
        Finally
            For Each t In {"detalle_kardex", "kardex"}
                Ejecutar("DELETE FROM " & t & " WHERE idkardex IN (@k, @l)", "@k", guias(0), "@l", guias(1))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub FacturarPedidosFacturaElPedidoWebAprobadoConSuGuia()
        ' A web order of the customer without a delivery address, in the web warehouse, with no document to generate yet.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 15, .IDALMACEN = 91, .IDECOMMERCE = 1, .IDORDER = CInt(Now.Ticks Mod 100000000), .IDPEDIDO_TIPO = 2, .CODIGO_MONEDA = "01", .IMPORTE_TOTAL = 177,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 3, .PRECIO_PUBLICO = 59, .IMPORTE_TOTAL = 177}})}
        ' The order is for customer 15 in warehouse 91: three at 59, 177 in all. nuevo,
        ' envioAprobacion and aprobarPedido run in that order, and approval must return True
        ' before the screen opens.
        Dim BL As New Pedidos_BL
        BL.nuevo(BE)
        BL.envioAprobacion(BE.IDPEDIDO, "ADMIN")
        Assert.True(BL.aprobarPedido(BE.IDPEDIDO, 0))
        ' The approved order is what the approval tray publishes on pedidos_up.
        Assert.Equal(BE.IDPEDIDO, General.ListaDetMQ_Pedido_Aprobar.IDPEDIDO)
        Dim idt As Object = Nothing
        Try
            Using pantalla As New FacturarPedidos
                pantalla.Show()
                Ctl(pantalla, "cbAlmacen").EditValue = "91"   ' the web warehouse whose orders are listed (Buscar asks for it; saving lists them again)
                ' TRAERPEDIDOS_Online loads today's listing, filtered to states 25 or 37 and to
                ' this order's id, and it is bound as the screen's TB instead of running a search.
                Dim tb = BL.TRAERPEDIDOS_Online(Today, Today, " a.codigo_estado in ('25','37') and a.idpedido = " & BE.IDPEDIDO)
                tb.Columns.Add("ok", GetType(Boolean))
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                Ctl(pantalla, "gcPrincipal").DataSource = tb
                ' verDetalle fills gvDetalle for the listed order; the loop pumps messages for up
                ' to 20 seconds until its rows appear.
                pantalla.verDetalle()
                Dim hasta = Now.AddSeconds(20)
                While Ctl(pantalla, "gvDetalle").RowCount = 0 AndAlso Now < hasta
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
                Ctl(pantalla, "busDocumento").Codigo = "001"
                Ctl(pantalla, "cboMotivo").EditValue = "01"
                Ctl(pantalla, "rgDocumentoAlmacen").EditValue = "005"
                Ctl(pantalla, "cbFormaPago").EditValue = "001"
                ' This is the guide number offered before saving; after saving, the guide's series
                ' must hold it as numero_actual.
                Dim guia = CInt(Ctl(pantalla, "txtNumeroDocumentoAlmacen").EditValue)
                pantalla.Grabar_Venta()
                ' Terminado is given BackgroundWorker1 after Grabar_Venta, before any row is read.
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                ' The invoice is found through the order id on its lines, not through a
                ' transaction maximum.
                idt = Ejecutar("SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p", "@p", BE.IDPEDIDO)
                Assert.NotNull(idt)
                Assert.Equal(177D, CDec(Ejecutar("SELECT importe_total FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)))
                ' The goods leave the web warehouse on a guide, and the guide's series moves on to its number.
                Assert.Equal(3D, CDec(Ejecutar("SELECT d.cantidad FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE k.idtransaccion = @t AND k.codigo_documento = '005' AND k.idalmacen = 91", "@t", idt)))
                Assert.Equal(guia, CInt(Ejecutar("SELECT s.numero_actual FROM documento_serie s JOIN kardex k ON k.codigo_documento = s.codigo_documento AND k.numero_serie = s.numero_serie WHERE k.idtransaccion = @t", "@t", idt)))
                ' The guide is invoiced with the invoice that made it: Facturar Guías does not offer it again.
                Assert.Equal(0, Kardex_BL.salidasPorFacturar(0, "a.idtransaccion = " & CInt(idt)).Rows.Count)
            End Using
        Finally
            If idt IsNot Nothing Then
                ' Guide lines are reached through their headers' idtransaccion, so they are
                ' deleted before those headers.
                Ejecutar("DELETE FROM detalle_kardex WHERE idkardex IN (SELECT idkardex FROM kardex WHERE idtransaccion = @t)", "@t", idt)
                Ejecutar("DELETE FROM kardex WHERE idtransaccion = @t", "@t", idt)
                Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @t", "@t", idt)
                Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)
            End If
            ' The order goes last, whether or not an invoice was saved.
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    <Fact>
    Public Sub FacturarPedidosFacturaLaLineaInafectaSinIGV()
        ' A web order (prices with IGV) with an exempt line of 10.00: the invoice keeps it apart, with no IGV, and comes to the order's 69.00.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 15, .IDALMACEN = 91, .IDECOMMERCE = 1, .IDORDER = CInt(Now.Ticks Mod 100000000), .IDPEDIDO_TIPO = 2, .CODIGO_MONEDA = "01", .IMPORTE_TOTAL = 69,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 1, .PRECIO_PUBLICO = 59, .IMPORTE_TOTAL = 59},
                                                           New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100002", .CANTIDAD = 1, .PRECIO_PUBLICO = 10, .FLAG_INAFECTO = "S", .IMPORTE_TOTAL = 10}})}
        ' This follows the same approval path as above, but the result of aprobarPedido is not
        ' checked here.
        Dim BL As New Pedidos_BL
        BL.nuevo(BE)
        BL.envioAprobacion(BE.IDPEDIDO, "ADMIN")
        BL.aprobarPedido(BE.IDPEDIDO, 0)
        Dim idt As Object = Nothing
        Try
            Using pantalla As New FacturarPedidos
                pantalla.Show()
                Ctl(pantalla, "cbAlmacen").EditValue = "91"
                Dim tb = BL.TRAERPEDIDOS_Online(Today, Today, " a.codigo_estado in ('25','37') and a.idpedido = " & BE.IDPEDIDO)
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                Ctl(pantalla, "gcPrincipal").DataSource = tb
                pantalla.verDetalle()
                ' Here the detail load is awaited through BackgroundWorker1 instead of by polling
                ' gvDetalle.
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                Ctl(pantalla, "busDocumento").Codigo = "001"
                Ctl(pantalla, "cboMotivo").EditValue = "01"
                Ctl(pantalla, "rgDocumentoAlmacen").EditValue = "005"
                Ctl(pantalla, "cbFormaPago").EditValue = "001"
                pantalla.Grabar_Venta()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                idt = Ejecutar("SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p", "@p", BE.IDPEDIDO)
                ' The 59 with IGV splits into 50.00 plus 9.00 (50 × 1.18 = 59), the exempt 10.00
                ' stays apart, and 50 + 9 + 10 = 69. Joining the values with || into one string
                ' also compares their two-decimal text.
                Assert.Equal("50.00 9.00 10.00 69.00", CStr(Ejecutar("SELECT importe_subtotal || ' ' || importe_impuesto || ' ' || importe_inafecto || ' ' || importe_total FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)))
            End Using
        Finally
            If idt IsNot Nothing Then
                Ejecutar("DELETE FROM detalle_kardex WHERE idkardex IN (SELECT idkardex FROM kardex WHERE idtransaccion = @t)", "@t", idt)
                Ejecutar("DELETE FROM kardex WHERE idtransaccion = @t", "@t", idt)
                Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @t", "@t", idt)
                Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)
            End If
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
        End Try
    End Sub

    <Fact>
    Public Sub MotivoNuevoDeLaBoletaFacturaElPedidoWebSinRuc()
        ' A reason added on the documents screen (no code of its own, the other checks left unticked) for the receipt of a web order without RUC.
        Dim nombre = "WEB " & Now.Ticks Mod 100000000
        ' Codigo_documento is set in the initializer, before Show.
        Using motivo As New DocumentosMotivosEdit With {.Codigo_documento = "002"}
            motivo.Show()
            Ctl(motivo, "txtMotivo").EditValue = nombre
            ' Only the guide check is set to S; the other checks stay unticked.
            Ctl(motivo, "chkContraGuia").EditValue = "S"
            motivo.guardar()
        End Using
        ' The reason gets its code when saved, so it is looked up by document 002 and by its name.
        Dim codigo = Ejecutar("SELECT codigo_motivo FROM documento_motivo WHERE codigo_documento = '002' AND motivo = @m", "@m", nombre)
        ' Customer 1 in warehouse 91, an order set to generate document 002, one unit at 59.
        Dim BE As New Pedidos_BE With {.IDPERSONA = 1, .IDALMACEN = 91, .IDECOMMERCE = 1, .IDORDER = CInt(Now.Ticks Mod 100000000), .IDPEDIDO_TIPO = 2, .CODIGO_MONEDA = "01",
            .CODIGO_FORPAG = "001", .CODIGO_DOCUMENTO_GENERAR = "002", .IMPORTE_TOTAL = 59,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 1, .PRECIO_PUBLICO = 59, .IMPORTE_TOTAL = 59}})}
        Dim BL As New Pedidos_BL
        BL.nuevo(BE)
        BL.envioAprobacion(BE.IDPEDIDO, "ADMIN")
        BL.aprobarPedido(BE.IDPEDIDO, 0)
        Dim idt As Object = Nothing
        Try
            ' This check sits inside the Try, so the order and the reason are still removed if the
            ' reason was not saved.
            Assert.NotNull(codigo)
            Using pantalla As New FacturarPedidos
                pantalla.Show()
                Ctl(pantalla, "cbAlmacen").EditValue = "91"   ' the web warehouse whose orders are listed (Buscar asks for it; saving lists them again)
                Dim tb = BL.TRAERPEDIDOS_Online(Today, Today, " a.codigo_estado in ('25','37') and a.idpedido = " & BE.IDPEDIDO)
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                Ctl(pantalla, "gcPrincipal").DataSource = tb
                pantalla.verDetalle()
                Dim hasta = Now.AddSeconds(20)
                While Ctl(pantalla, "gvDetalle").RowCount = 0 AndAlso Now < hasta
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
                ' Against a guide: no warehouse movement to choose (a check left unticked, read as empty, stopped the reason's setup before).
                Ctl(pantalla, "cboMotivo").EditValue = codigo
                Assert.False(Ctl(pantalla, "cbMovimiento").Enabled)
                pantalla.Grabar_Venta()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                idt = Ejecutar("SELECT idtransaccion FROM detalle_documento WHERE idpedido = @p", "@p", BE.IDPEDIDO)
                ' The saved document takes the order's code 002.
                Assert.Equal("002", Ejecutar("SELECT codigo_documento FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt))
            End Using
        Finally
            If idt IsNot Nothing Then
                Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @t", "@t", idt)
                Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @t", "@t", idt)
            End If
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", BE.IDPEDIDO)
            ' The reason is removed by name, since its code was assigned when it was saved.
            Ejecutar("DELETE FROM documento_motivo WHERE codigo_documento = '002' AND motivo = @m", "@m", nombre)
        End Try
    End Sub

    <Fact>
    Public Sub FacturarPedidosLinioMuestraSoloLasLineasDeLaEmpresa()
        ' Only the screen's controls are used; nothing is written to the database.
        Using pantalla As New FacturarPedidosLinio
            pantalla.Show()
            Dim det As New DataTable
            det.Columns.Add("idempresa", GetType(Integer))
            det.Columns.Add("codigo_producto", GetType(String))
            det.Rows.Add(1, "A")
            det.Rows.Add(2, "B")
            ' The company is chosen before the order's lines arrive.
            Ctl(pantalla, "cboEmpresas").EditValue = 2
            Ctl(pantalla, "gcDetalle").DataSource = det
            ' Of the two lines, for companies 1 and 2, only B of company 2 is left.
            Assert.Equal(1, CInt(Ctl(pantalla, "gvDetalle").RowCount))
            Assert.Equal("B", Ctl(pantalla, "gvDetalle").GetRowCellValue(0, "codigo_producto"))
        End Using
    End Sub

End Class
