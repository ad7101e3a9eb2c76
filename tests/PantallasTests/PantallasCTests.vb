' Drives transfer, reception and consignment screens on warehouses, orders, kardex and sales that
' the tests insert. Each edit screen gets the members and the copied detail table its list would
' set, then the test checks Tag and the stock movements written. Quantities are followed end to
' end: what is pending or counted bounds what a save accepts, and the resulting kardex rows and
' dispatched or served amounts are read back, several as aggregated strings. Two tests drive the
' order lists themselves, whose data come from a worker, so they wait with Esperar or Terminado
' before replacing the grid's data with only the test's orders. Person ids come from the clock in
' separate ranges per test, and every Finally deletes children before parents.
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>The transfer screens that their lists open and nobody declared (TransferenciaTiendaEdit and the names
''' that share it, TransferenciasConsignacionEdit, LiquidacionConsignacionEdit, RecepcionDespachosPicking), opened with the members
''' their callers set, on data the test makes.</summary>
Public Class PantallasCTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Makes a warehouse of branch 1 for a single test and returns its id; that test deletes it,
    ''' with any kardex rows in it, in its Finally.
    ''' </summary>
    Private Shared Function Almacen(nombre As String) As Integer
        Return CInt(Ejecutar("INSERT INTO almacen (almacen, idsucursal) VALUES (@n, 1) RETURNING idalmacen", "@n", nombre))
    End Function

    <Fact>
    Public Sub DespachoDeTransferenciaRechazaMasDeLoPendienteYRegistraLoDespachado()
        Dim id = CInt(Ejecutar("INSERT INTO reposicion_cabecera (idalmacen_origen, idalmacen_destino, codigo_estado, fecha_emision, idtipo, glosa) " &
                               "VALUES (1, 2, '01', @f, 5, 'PRUEBA HC') RETURNING idreposicion", "@f", Now))
        ' Pending per line is ordered minus dispatched: HC-A 10 − 4 = 6, HC-B 3 − 0 = 3.
        Ejecutar("INSERT INTO reposicion_detalle (idreposicion, iditem, codigo_producto, cantidad, cantidad_despachada) VALUES (@r, 1, 'HC-A', 10, 4), (@r, 2, 'HC-B', 3, 0)", "@r", id)
        Try
            Using pantalla As New TransferenciaTiendaEdit
                ' The screen gets a copy of the detail lines, together with both warehouses, the
                ' date and the transfer type, as its caller would pass them.
                pantalla.TB = Reposiciones_BL.Listar_Todos_Detalle(id).Copy
                pantalla.fecha_TRF = Now
                pantalla.idalmacen_origen = 1
                pantalla.idalmacen_destino = 2
                pantalla.almacen_origen = "ORIGEN"
                pantalla.almacen_destino = "DESTINO"
                pantalla.Id = id
                pantalla.idtipo = 5
                pantalla.tipo = "TIENDA"
                pantalla.Show()
                Assert.Equal(6D, CDec(pantalla.TB.Rows(0)("pendiente")))

                ' 7 is more than the 6 pending, so the save must be refused with Tag "0".
                pantalla.TB.Rows(0)("por_despachar") = 7
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("0", pantalla.Tag)

                ' 6 and 1 lie within the 6 and 3 pending, so the save is accepted. Dispatched
                ' becomes 4 + 6 = 10 and 0 + 1 = 1, the "10,1" checked below, and the header's
                ' state must become '09'.
                pantalla.TB.Rows(0)("por_despachar") = 6
                pantalla.TB.Rows(1)("por_despachar") = 1
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
                ' After the save, the lines keep the amounts typed rather than being reset.
                Assert.Equal(1D, CDec(pantalla.TB.Rows(1)("por_despachar")))
            End Using
            Assert.Equal("09", Ejecutar("SELECT codigo_estado FROM reposicion_cabecera WHERE idreposicion = @r", "@r", id))
            Assert.Equal("10,1", Ejecutar("SELECT STRING_AGG(CAST(CAST(cantidad_despachada AS int) AS varchar), ',' ORDER BY iditem) FROM reposicion_detalle WHERE idreposicion = @r", "@r", id))
        Finally
            Ejecutar("DELETE FROM reposicion_detalle WHERE idreposicion = @r", "@r", id)
            Ejecutar("DELETE FROM reposicion_cabecera WHERE idreposicion = @r", "@r", id)
        End Try
    End Sub

    <Fact>
    Public Sub TransferenciaEnConsignacionSaleDelOrigenEntraAlConsignatarioYAtiendeElPedido()
        Dim origen = Almacen("HC ORIGEN"), consignatario = Almacen("HC CONSIGNATARIO")
        ' Ticks mod 100000000 plus 500000000 lands between 500000000 and 599999999. That fits an
        ' Integer and stays apart from the 600000000 range the consignment settlement test uses.
        Dim persona = CInt(Now.Ticks Mod 100000000) + 500000000
        ' The consignee's warehouse is tied to the transfer only through this setting for the
        ' order's person; the screen itself is given just the order and its lines.
        Ejecutar("INSERT INTO configuracion_consignacion (idpersona, idalmacen, codigo_estado) VALUES (@p, @a, '01')", "@p", persona, "@a", consignatario)
        Dim pedido = CInt(Ejecutar("INSERT INTO pedido (fecha, idpersona, idalmacen, idtipo_transferencia) VALUES (@f, @p, @a, 1) RETURNING idpedido", "@f", Now, "@p", persona, "@a", origen))
        ' Ordered 5 and served 1, so 4 are pending; dispatching 3 must raise cantidad_atendida to
        ' 1 + 3 = 4.
        Ejecutar("INSERT INTO pedido_detalle (idpedido, secuencia, codigo_producto, cantidad, cantidad_atendida) VALUES (@p, 1, 'HC-A', 5, 1)", "@p", pedido)
        Try
            Using pantalla As New TransferenciasConsignacionEdit
                ' As TransferenciasConsignacion sets it: the order's lines, its id, the warehouses its list does not give as 0.
                pantalla.TB = New Pedidos_BL().tranferenciaPedidosId(pedido).Copy
                pantalla.fecha_TRF = Now
                pantalla.Id = pedido
                pantalla.flag_txd = "N"
                pantalla.Show()
                pantalla.TB.Rows(0)("por_despachar") = 3
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            ' Ordering by tipo_movimiento descending puts S before E. The string therefore reads
            ' the exit of 3 from the origin first, then the entry of 3 to the consignee, both tied
            ' to the order through detalle_kardex.idpedido.
            Assert.Equal(origen & "S3," & consignatario & "E3", Ejecutar("SELECT STRING_AGG(CAST(k.idalmacen AS varchar) || k.tipo_movimiento || CAST(CAST(d.cantidad AS int) AS varchar), ',' " &
                                                                       "ORDER BY k.tipo_movimiento DESC) FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex WHERE d.idpedido = @p", "@p", pedido))
            Assert.Equal(4D, CDec(Ejecutar("SELECT cantidad_atendida FROM pedido_detalle WHERE idpedido = @p", "@p", pedido)))
        Finally
            Ejecutar("DELETE FROM detalle_kardex WHERE idpedido = @p", "@p", pedido)
            ' Kardex headers carry no order column, so they are found through the two test
            ' warehouses instead.
            Ejecutar("DELETE FROM kardex WHERE idalmacen IN (@a, @b)", "@a", origen, "@b", consignatario)
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", pedido)
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", pedido)
            Ejecutar("DELETE FROM configuracion_consignacion WHERE idpersona = @p", "@p", persona)
            Ejecutar("DELETE FROM almacen WHERE idalmacen IN (@a, @b)", "@a", origen, "@b", consignatario)
        End Try
    End Sub

    ''' <summary>Pedidos en Consignación: the lines of the order clicked are dropped when the keyboard moves to another order, so Recepcionar
    ''' never sends one order's lines under another's header.</summary>
    <Fact>
    Public Sub ElDetalleDeUnPedidoNoQuedaBajoOtroPedidoDeLaLista()
        ' Two orders of today in warehouse 1, and only the first gets a line, so any line showing
        ' under the second must be the first's.
        Dim pedidos = {1, 2}.Select(Function(i) CInt(Ejecutar("INSERT INTO pedido (fecha, idalmacen, idtipo_transferencia) VALUES (@f, 1, 1) RETURNING idpedido", "@f", Now))).ToArray()
        Ejecutar("INSERT INTO pedido_detalle (idpedido, secuencia, codigo_producto, cantidad) VALUES (@p, 1, 'HC-A', 5)", "@p", pedidos(0))
        Try
            Using pantalla As New TransferenciasConsignacion
                pantalla.Show()
                ' Waits for the screen's own first load before its data are replaced with just
                ' these two orders.
                Esperar(Function() Ctl(pantalla, "gcPrincipal").DataSource IsNot Nothing)
                Ctl(pantalla, "gcPrincipal").DataSource = New Pedidos_BL().tranferenciaPedidos(Today, Today, "a.idpedido IN (" & String.Join(",", pedidos) & ")")
                Dim vista = Ctl(pantalla, "gvPrincipal"), detalle = Function() CType(Ctl(pantalla, "gcDetalle").DataSource, DataTable)
                ' Maps an order id to its row handle by scanning the view's rows, since the view's
                ' order need not follow the ids.
                Dim fila = Function(id As Integer) Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idpedido")) = id)
                vista.FocusedRowHandle = fila(pedidos(0))
                pantalla.detalle()
                ' The lines are read on a worker, so messages are pumped until the first order's
                ' line has arrived.
                Esperar(Function() detalle() IsNot Nothing AndAlso detalle().Rows.Count > 0)
                vista.FocusedRowHandle = fila(pedidos(1))
                ' Checked at once with no messages pumped, so the lines must be gone as part of
                ' the focus change itself.
                Assert.Equal(0, detalle().Rows.Count)
            End Using
        Finally
            Ejecutar("DELETE FROM pedido_detalle WHERE idpedido = @p", "@p", pedidos(0))
            Ejecutar("DELETE FROM pedido WHERE idpedido IN (@a, @b)", "@a", pedidos(0), "@b", pedidos(1))
        End Try
    End Sub

    ''' <summary>Pedidos en Consignación (both lists) > Anular, confirmed, annuls the order focused (05): they gave the business layer a column the
    ''' list lacks.</summary>
    <Fact>
    Public Sub AnularUnPedidoDeLaListaLoAnula()
        Dim pedido = CInt(Ejecutar("INSERT INTO pedido (fecha, idalmacen, idtipo_transferencia) VALUES (@f, 1, 1) RETURNING idpedido", "@f", Now))
        Try
            For Each pantalla As Form In New Form() {New TransferenciasConsignacion, New TransferenciasConsignacionComercial}
                ' Puts the order back to '01' before each screen, so the second screen again
                ' annuls an open order instead of finding it already annulled.
                Ejecutar("UPDATE pedido SET codigo_estado = '01' WHERE idpedido = @p", "@p", pedido)
                Using pantalla
                    pantalla.Show()
                    ' Lets the load started on Show end first, so its result does not land after
                    ' the one-order DataSource is set.
                    Terminado(Ctl(pantalla, "hiloDatos"))
                    Ctl(pantalla, "gcPrincipal").DataSource = New Pedidos_BL().tranferenciaPedidos(Today, Today, "a.idpedido = " & pedido)
                    Ctl(pantalla, "gvPrincipal").FocusedRowHandle = 0
                    ' anular is called late-bound through CObj, since the loop variable is typed
                    ' Form; Confirmando answers its confirmation.
                    Confirmando(Sub() CObj(pantalla).anular())
                    ' Waits for any work anular started to end before the screen is disposed and
                    ' the state is read.
                    Terminado(Ctl(pantalla, "hiloDatos"))
                End Using
                Assert.Equal("05", Ejecutar("SELECT codigo_estado FROM pedido WHERE idpedido = @p", "@p", pedido))
            Next
        Finally
            Ejecutar("DELETE FROM pedido WHERE idpedido = @p", "@p", pedido)
        End Try
    End Sub

    <Fact>
    Public Sub RecepcionPorPickingPideElPrivilegioEIngresaSoloLoContado()
        Dim transito = Almacen("HC TRANSITO"), destino = Almacen("HC DESTINO")
        ' A dispatch sitting in transit: an entry in the transit warehouse naming the destination,
        ' with movement 3, state '09' and two lines, HC-A 5 and HC-B 2.
        Dim idk = CInt(Ejecutar("INSERT INTO kardex (idalmacen, idalmacen_destino, codigo_documento, numero_serie, numero_documento, fecha, idmovimiento, tipo_movimiento, codigo_estado) " &
                                "VALUES (@t, @d, '007', 1, 77, @f, 3, 'E', '09') RETURNING idkardex", "@t", transito, "@d", destino, "@f", Now))
        Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, codigo_unimed, cantidad) VALUES (@k, 1, 'HC-A', '01', 5), (@k, 2, 'HC-B', '01', 2)", "@k", idk)
        Try
            Using pantalla As New RecepcionDespachosPicking
                ' As RecepcionDespachos opens it for module 5008 after "picking" is chosen.
                pantalla.idkardex = idk
                pantalla.idAlmacen2 = transito
                pantalla.idAlmacenDestino = destino
                pantalla.idKardexOrigen = 0
                ' TB is a copy of the dispatch's lines as read for the transit warehouse; the
                ' other members are set as the caller sets them for picking.
                pantalla.TB = Kardex_BL.Listar_Todos_Detalles(idk, transito).Copy
                pantalla.flag_total = "N"
                pantalla.flag_picking = "S"
                pantalla.Show()
                ' Only HC-A is counted, 4 of its 5; HC-B keeps the value it was read with.
                pantalla.TB.Rows(0)("cantidad_recibida") = 4
                Ctl(pantalla, "btnGrabar").PerformClick()
                ' With no write privilege on the destination for movement 3, the save must be
                ' refused.
                Assert.Equal("0", pantalla.Tag)

                ' Grants the running user, taken from usuario_id in the app settings, write on the
                ' destination for movement 3, the dispatch's own movement; the same screen then
                ' saves again.
                Ejecutar("INSERT INTO almacen_privilegio (idalmacen, codigo_usuario, idmovimiento, flag_w) VALUES (@d, @u, 3, 'S')", "@d", destino, "@u", ConfigurationManager.AppSettings("usuario_id"))
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            ' The destination must get entries for HC-A 4 alone, so the uncounted HC-B is not
            ' received. The dispatch's state must then be '10'.
            Assert.Equal("HC-A4", Ejecutar("SELECT STRING_AGG(d.codigo_producto || CAST(CAST(d.cantidad AS int) AS varchar), ',') FROM kardex k JOIN detalle_kardex d ON d.idkardex = k.idkardex " &
                                           "WHERE k.idalmacen = @d AND k.tipo_movimiento = 'E'", "@d", destino))
            Assert.Equal("10", Ejecutar("SELECT codigo_estado FROM kardex WHERE idkardex = @k", "@k", idk))
        Finally
            ' All receipt rows are found through the two test warehouses, because the id of the
            ' new kardex is never read.
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex IN (SELECT idkardex FROM kardex WHERE idalmacen IN (@a, @b))", "@a", transito, "@b", destino)
            Ejecutar("DELETE FROM kardex WHERE idalmacen IN (@a, @b)", "@a", transito, "@b", destino)
            Ejecutar("DELETE FROM almacen_privilegio WHERE idalmacen = @d", "@d", destino)
            Ejecutar("DELETE FROM almacen WHERE idalmacen IN (@a, @b)", "@a", transito, "@b", destino)
        End Try
    End Sub

    <Fact>
    Public Sub LiquidacionNuevaTomaLasVentasDelPeriodoDelAlmacenDelConsignatario()
        Dim alm = Almacen("HC CONSIGNA")
        ' Ticks mod 100000000 plus 600000000 lands between 600000000 and 699999999.
        Dim persona = CInt(Now.Ticks Mod 100000000) + 600000000
        Ejecutar("INSERT INTO configuracion_consignacion (idpersona, idalmacen, codigo_estado) VALUES (@p, @a, '01')", "@p", persona, "@a", alm)
        Dim ids As New List(Of Integer)
        ' Two sales in the consignee's warehouse, on 10 June and 2 July 2001. Each has a total of
        ' 50 and one line of 2 units with a discount of 5.
        For Each f In {New Date(2001, 6, 10), New Date(2001, 7, 2)}
            Dim t = CInt(Ejecutar("INSERT INTO cabecera_documento (idempresa, idsucursal, idalmacen, codigo_documento, numero_serie, numero_documento, fecha_documento, importe_total, tipo_cambio, codigo_estado) " &
                                  "VALUES (1, 1, @a, '03', 1, 5, @f, 50, 3.75, '01') RETURNING idtransaccion", "@a", alm, "@f", f))
            Ejecutar("INSERT INTO detalle_documento (idtransaccion, secuencia, codigo_producto, producto, cantidad, importe_total, importe_descuento) VALUES (@t, 1, 'HC-A', 'PRODUCTO HC', 2, 50, 5)", "@t", t)
            ids.Add(t)
        Next
        Dim id = 0
        Try
            Using pantalla As New LiquidacionConsignacionEdit
                ' As LiquidacionConsignacion's Nuevo opens it: bare.
                pantalla.Show()
                Ctl(pantalla, "cboConsignatario").EditValue = persona
                ' Only June 2001 is asked for, so the July sale must be left out of the
                ' settlement.
                Ctl(pantalla, "deDesde").EditValue = New Date(2001, 6, 1)
                Ctl(pantalla, "deHasta").EditValue = New Date(2001, 6, 30)
                Ctl(pantalla, "txtAcuerdo").EditValue = 20
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
                id = CInt(pantalla.Id)
            End Using
            ' Exactly one detail row with a total of 50, which is the June sale's importe_total as
            ' stored.
            Dim det = New Liquidaciones_BL().listarLiquidacionesDetalles(id)
            Assert.Equal(1, det.Rows.Count)
            Assert.Equal(50D, CDec(det.Rows(0)("IMPORTE_TOTAL")))
        Finally
            ' id is still 0 here when the save never returned one.
            Ejecutar("DELETE FROM liquidacion_consignacion_detalle WHERE idliquidacion = @i", "@i", id)
            Ejecutar("DELETE FROM liquidacion_consignacion WHERE idliquidacion = @i", "@i", id)
            For Each t In ids
                Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @t", "@t", t)
                Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @t", "@t", t)
            Next
            Ejecutar("DELETE FROM configuracion_consignacion WHERE idpersona = @p", "@p", persona)
            Ejecutar("DELETE FROM almacen WHERE idalmacen = @a", "@a", alm)
        End Try
    End Sub

End Class
