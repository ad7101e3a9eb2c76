Imports TelviZo.BusinessLogic
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>Point of sale and distribution: goods in through Ingreso de Mercadería (a product picked becomes a line and Generar
''' Guía saves it), and the analyses of distribution (100) and liquidation (101) over the guides of an order.</summary>
Public Class PantallasDistribucionTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>The POS warehouse's balance of the product (almacen_saldo).</summary>
    Private Shared Function Saldo(ByVal Producto As String) As Decimal
        Return CDec(If(Ejecutar("SELECT saldo FROM almacen_saldo WHERE idalmacen = 1 AND codigo_producto = @p", "@p", Producto), 0D))
    End Function

    ''' <summary>Opens the POS guide screen, picks the product in busGeneral as many times as given and the movement, and generates the guide
    ''' (its confirmation answered Sí); the guide's glosa.</summary>
    Private Shared Function Guia(ByVal pantalla As Form, ByVal Producto As String, ByVal Veces As Integer, ByVal Movimiento As String) As String
        Dim glosa = pantalla.Name & " " & Now.Ticks
        Dim responder As EventHandler = Sub(s, e)
                                            For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion).ToList()
                                                f.Aceptar(True)
                                            Next
                                        End Sub
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, responder
            t.Start()
            Using pantalla
                pantalla.Show()
                For i = 1 To Veces
                    Ctl(pantalla, "busGeneral").Codigo = Producto
                Next
                Ctl(pantalla, "busMovimiento").Codigo = Movimiento
                Ctl(pantalla, "txtComentario").EditValue = glosa
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
        End Using
        Return glosa
    End Function

    <Fact>
    Public Sub Ingreso_de_mercaderia_agrega_el_producto_y_sube_el_stock()
        Dim antes = Saldo("1000100002")
        Dim glosa = Guia(New IngresoProductos, "1000100002", 2, "1")
        Assert.Equal(2D, CDec(Ejecutar("SELECT d.cantidad FROM guia_almacen g JOIN guia_almacen_detalle d ON d.codigo_guia_almacen = g.codigo_guia_almacen " &
                                       "WHERE g.glosa = @g AND g.tipo_mov_i_s = 'I' AND d.codigo_producto = '1000100002'", "@g", glosa)))
        Assert.Equal(antes + 2D, Saldo("1000100002"))
    End Sub

    <Fact>
    Public Sub Ingreso_de_mercaderia_cuenta_una_unidad_por_lectura_aunque_se_pulse_la_caja_del_producto()
        Using pantalla As New IngresoProductos
            pantalla.Show()
            Dim caja = DirectCast(Ctl(pantalla, "busGeneral"), Control)
            Dim texto = caja.Controls.Find("popTexto", True)(0).Controls.OfType(Of TextBox)().First()
            For i = 1 To 3
                ' a click in the box, still showing the last product's name, places the caret; the scan that follows adds one unit
                GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(texto, {EventArgs.Empty})
                Ctl(pantalla, "busGeneral").Codigo = "1000100002"
            Next
            Assert.Equal(3D, CDec(DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows(0)("cantidad")))
        End Using
    End Sub

    <Fact>
    Public Sub Salida_de_mercaderia_agrega_el_producto_y_baja_el_stock_de_su_almacen()
        ' The exit checks the stock that the warehouse's kardex gives (Varios_BL.ObenerStock): a goods entry of Partes brings it.
        Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 1, .Codigo_Documento = "PI", .Fecha = Now, .Codigo_Moneda = "01",
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100002", .Cantidad = 1}})}, Nothing, Nothing, Nothing, Nothing)
        Dim antes = Saldo("1000100002")
        Dim glosa = Guia(New SalidaProductos, "1000100002", 1, "6")
        Assert.Equal("1", Ejecutar("SELECT codigo_almacen FROM guia_almacen WHERE glosa = @g AND tipo_mov_i_s = 'S'", "@g", glosa))
        Assert.Equal(antes - 1D, Saldo("1000100002"))
    End Sub

    ''' <summary>Salida de Mercadería read by a scanner: each code typed into the product box (over what the box holds) and Enter adds one unit.</summary>
    <Fact>
    Public Sub Salida_de_mercaderia_cuenta_una_unidad_por_lectura_seguida()
        Using pantalla As New SalidaProductos
            pantalla.Show()
            Dim caja = DirectCast(Ctl(pantalla, "busGeneral"), Control)
            Dim texto = caja.Controls.Find("popTexto", True)(0).Controls.OfType(Of TextBox)().First()
            caja.Focus()
            For i = 1 To 3
                texto.SelectedText = "2000100001"
                GetType(Control).GetMethod("OnKeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(texto, {New KeyEventArgs(Keys.Enter)})
                Application.DoEvents()
            Next
            Assert.Equal(3D, CDec(DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows(0)("cantidad")))
        End Using
    End Sub

    ''' <summary>Salida de Mercadería, Eliminar (answered Sí): the first of two products is deleted; a third product read after it and
    ''' deleted in turn leaves the second one listed.</summary>
    <Fact>
    Public Sub Salida_de_mercaderia_elimina_solo_el_producto_elegido()
        Confirmando(Sub()
                        Using pantalla As New SalidaProductos
                            pantalla.Show()
                            Dim tabla = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable)
                            Dim vista = Ctl(pantalla, "GridView2")
                            Ctl(pantalla, "busGeneral").Codigo = "1000100001"
                            Ctl(pantalla, "busGeneral").Codigo = "1000100002"
                            vista.FocusedRowHandle = 0
                            pantalla.Eliminar()
                            Ctl(pantalla, "busGeneral").Codigo = "2000100001"
                            vista.FocusedRowHandle = 1
                            pantalla.Eliminar()
                            Assert.Equal({"1000100002"}, tabla.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codigo_producto"))))
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub Comisiones_da_la_comision_del_vendedor_por_sus_ventas_al_contado()
        Dim BE = Venta.Nueva(10, Today, "0001", Venta.Pago("001", "01", 10))
        BE.Idvendedor = 3
        DocumentoVenta_BL.NuevoComercial(BE, Nothing, Nothing)
        Using pantalla As New Comisiones
            pantalla.Show()
            Ctl(pantalla, "deDesde").EditValue = Today
            Ctl(pantalla, "deHasta").EditValue = Today
            Ctl(pantalla, "cboVendedor").Codigo = "3"
            pantalla.hilo_inicio()
            pantalla.hilo_fin()
            ' The demo jeans pay 2 a unit sold cash (producto.comision).
            Dim unidades = CDec(Documento_Transaccion_BL.ComisionesPorVendedorPorFechas(3, Today, Today).Compute("SUM(cantidad_contado)", "comision = 2"))
            Assert.Equal(unidades * 2D, CDec(Ctl(pantalla, "txtComisionVentaContado").EditValue))
            Assert.True(unidades > 0D)
        End Using
    End Sub

    ''' <summary>Record de Cliente (119, its menu row), as it runs under its credential (Talratro): the seller's product in bottles (05, a box of 12)
    ''' sold 30 on an invoice and 6 returned on a credit note lists 24 units, 2 boxes and 0 bottles, 120.00, all its units sold.</summary>
    <Fact>
    Public Sub RecordDeClienteListaLoVendidoMenosSuNotaDeCredito()
        Const producto = "3000100001"
        ' The seller as Vendedor (59) saves one linked to a customer, whom the screen's finder offers.
        Dim vendedor As New ClienteVendedor_BE With {.Vendedor = "VENDEDOR CLIENTE", .Idpersona = 15, .Codigo_Estado = "01"}
        ClienteVendedor_BL.Nuevo(vendedor, False)
        For Each d In {New With {.Codigo = "001", .Cantidad = 30}, New With {.Codigo = "003", .Cantidad = 6}}
            Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE With {.Codigo_Documento = d.Codigo, .Numero_Serie = 1, .Fecha_Documento = Today, .IdPersona = 15,
                .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .IdVendedor = vendedor.Codigo_Vendedor, .Importe_Total = d.Cantidad * 5, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE) From {
                New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = producto, .Cantidad = d.Cantidad, .Precio_Unitario = 5, .Importe_Total = d.Cantidad * 5}}})
        Next
        Dim credencial = General.CredencialSistema
        General.CredencialSistema = General.eCredencial.Talratro
        Try
            Using principal As New Principal
                principal.Show()
                Dim record As RercordClientes = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "RercordClientes"))
                Ctl(record, "deDesde").EditValue = Today
                Ctl(record, "deHasta").EditValue = Today
                Ctl(record, "cboVendedor").Codigo = CStr(vendedor.Codigo_Vendedor)
                record.actualizar()
                Terminado(Ctl(record, "BackgroundWorker1"))
                Dim fila = DirectCast(Ctl(record, "gcComisiones").DataSource, DataTable).Select("codigo_producto = '" & producto & "'").Single()
                Assert.Equal({24D, 2D, 0D, 120D, 100D}, {"cantidad_total", "total_cajas", "total_botellas", "importe_total", "porc_venta"}.Select(Function(c) CDec(fila(c))))
            End Using
        Finally
            General.CredencialSistema = credencial
        End Try
    End Sub

    ''' <summary>Record de Cliente (119) under the demo credential, which adds no box columns: the seller's 30 sold and 6 returned list 24 units.</summary>
    <Fact>
    Public Sub RecordDeClienteSinCajasListaLoVendido()
        Const producto = "3000100001"
        Dim vendedor As New ClienteVendedor_BE With {.Vendedor = "VENDEDOR CLIENTE", .Idpersona = 15, .Codigo_Estado = "01"}
        ClienteVendedor_BL.Nuevo(vendedor, False)
        For Each d In {New With {.Codigo = "001", .Cantidad = 30}, New With {.Codigo = "003", .Cantidad = 6}}
            Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE With {.Codigo_Documento = d.Codigo, .Numero_Serie = 1, .Fecha_Documento = Today, .IdPersona = 15,
                .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D, .IdVendedor = vendedor.Codigo_Vendedor, .Importe_Total = d.Cantidad * 5, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE) From {
                New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = producto, .Cantidad = d.Cantidad, .Precio_Unitario = 5, .Importe_Total = d.Cantidad * 5}}})
        Next
        Using principal As New Principal
            principal.Show()
            Dim record As RercordClientes = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "RercordClientes"))
            Ctl(record, "deDesde").EditValue = Today
            Ctl(record, "deHasta").EditValue = Today
            Ctl(record, "cboVendedor").Codigo = CStr(vendedor.Codigo_Vendedor)
            record.actualizar()
            Terminado(Ctl(record, "BackgroundWorker1"))
            Dim fila = DirectCast(Ctl(record, "gcComisiones").DataSource, DataTable).Select("codigo_producto = '" & producto & "'").Single()
            Assert.Equal(24D, CDec(fila("cantidad_total")))
        End Using
    End Sub

    ''' <summary>Liquidación Separaciones (116), Actualizar: the responsible's separation in the warehouse is listed with its line still to dispatch;
    ''' Atender ahora 1, typed again as 1, leaves 1 of the 2 to dispatch (the new entry replaces the last one).</summary>
    <Fact>
    Public Sub Liquidacion_de_separaciones_lista_la_separacion_del_responsable()
        Dim id = New Separaciones_BL().nuevo(New Separaciones_BE With {.IDALMACEN = 2, .Responsable = "3", .GLOSA = "LIQ SEPARACION", .Detalles = New List(Of Separaciones_BE.DetallesBE) From {
            New Separaciones_BE.DetallesBE With {.Codigo_producto = "1000100002", .Cantidad = 2}}})
        Using pantalla As New LiquidiacionSeparaciones
            pantalla.Show()
            Ctl(pantalla, "cbAlmacen").EditValue = 2
            Ctl(pantalla, "cboResponsables").Codigo = "3"
            pantalla.actualizar()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Dim fila = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("idseparacion = " & id).Single()
            Assert.Equal(2D, CDec(fila("por_atender")))
            Dim vista = Ctl(pantalla, "GridView1")
            vista.FocusedRowHandle = vista.GetRowHandle(fila.Table.Rows.IndexOf(fila))
            vista.SetFocusedRowCellValue("atender_ahora", 1D)
            vista.SetFocusedRowCellValue("atender_ahora", 1D)
            Assert.Equal(1D, CDec(fila("por_atender")))
        End Using
    End Sub

    ''' <summary>Runs the action picking 4 units of 1000100002 in the product list (ProductosInvetarios) it opens, answering Sí to its confirmations.</summary>
    Friend Shared Sub Eligiendo(accion As Action)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of ProductosInvetarios).Where(Function(x) x.Visible).ToList()
                                       Dim tb = TryCast(Ctl(f, "gcProductos").DataSource, DataTable)
                                       If tb Is Nothing OrElse tb.Select("codigo_producto = '1000100002'").Length = 0 Then Ctl(f, "btnBuscar").PerformClick() : Continue For
                                       tb.Select("codigo_producto = '1000100002'")(0)("ok") = True
                                       tb.Select("codigo_producto = '1000100002'")(0)("cantidad") = 4D
                                       Ctl(f, "btnGrabar").PerformClick()
                                   Next
                                   For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion).ToList()
                                       f.Aceptar(True)
                                   Next
                               End Sub
            t.Start()
            accion()
        End Using
    End Sub

    ''' <summary>A saved itinerant guide (41) opened again in ParteEdit and in Mov. Internos shows its OD in the box, and Grabar saves the change
    ''' (its lines, saved with no purchase order or requirement, are read back with them).</summary>
    <Fact>
    Public Sub Guia_itinerante_guardada_muestra_su_OD_y_se_vuelve_a_grabar()
        Dim od = OrdenDistribucion_BL.nuevo(New OrdenDistribucion_BE With {.Idvendedor = 3, .Observacion = "RUTA REGRABAR"})
        OrdenDistribucion_BL.activarOD(od)
        For Each abrir In {Function(id As Integer) CType(New ParteEdit With {.IdRegistro = id, .Codigo_Documento = "005", .idalmacen = 1, .origenForm = 3}, Form),
                           Function(id As Integer) CType(New ParteEditMovInternos With {.IdRegistro = id, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 1}, Form)}
            Dim glosa = "REGRABAR " & Now.Ticks, id = 0
            Eligiendo(Sub()
                          Using pantalla = abrir(0)
                              pantalla.Show()
                              Ctl(pantalla, "cbMovimiento").EditValue = 41
                              Ctl(pantalla, "cboGeneral").Codigo = CStr(od)
                              Ctl(pantalla, "busAuxiliar").Codigo = "15"   ' its recipient, after the OD (picking its seller clears it)
                              Ctl(pantalla, "txtObs").EditValue = glosa
                              Ctl(pantalla, "btnNuevo").PerformClick()
                              CallByName(pantalla, "Grabar", CallType.Method)
                              id = CInt(CallByName(pantalla, "IdRegistro", CallType.Get))
                          End Using
                          Using pantalla = abrir(id)
                              pantalla.Show()
                              Assert.Equal(CStr(od), CStr(Ctl(pantalla, "cboGeneral").Codigo))
                              Ctl(pantalla, "txtObs").EditValue = glosa & " B"
                              CallByName(pantalla, "Grabar", CallType.Method)
                          End Using
                      End Sub)
            Assert.Equal(glosa & " B", CStr(Ejecutar("SELECT glosa FROM kardex WHERE idkardex = @k AND iddistribucion = @od", "@k", id, "@od", od)))
        Next
    End Sub

    <Fact>
    Public Sub Analisis_de_distribucion_lista_las_guias_de_las_ordenes()
        Dim od = OrdenDistribucion_BL.nuevo(New OrdenDistribucion_BE With {.Idvendedor = 3, .Observacion = "RUTA ANALISIS"})
        OrdenDistribucion_BL.activarOD(od)
        ' The guide carries its order: Mov. Internos with the itinerant exit (41), the OD picked in its box, 4 units picked in its product list.
        Eligiendo(Sub()
                      Using pantalla As New ParteEditMovInternos With {.IdRegistro = 0, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 1}
                          pantalla.Show()
                          Ctl(pantalla, "cbMovimiento").EditValue = 41
                          Ctl(pantalla, "cboGeneral").Codigo = CStr(od)
                          Ctl(pantalla, "btnNuevo").PerformClick()
                          pantalla.Grabar()
                      End Using
                  End Sub)
        Assert.Equal(CStr(od), CStr(Ejecutar("SELECT iddistribucion FROM kardex WHERE iddistribucion = @od AND idmovimiento = 41", "@od", CStr(od))))
        Using pantalla As New AnalisisDistribucion
            pantalla.Show()
            pantalla.hilo_inicio()
            Dim campo = Function(n As String) GetType(AnalisisDistribucion).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pantalla)
            Assert.Equal("", campo("msje_error"))
            Dim filas = DirectCast(campo("TB"), DataTable).Select("iddistribucion = " & od)
            Assert.Equal({"1. SALIDA", "3. CONSOLIDADO"}, filas.Select(Function(r) CStr(r("tipo_movimiento"))).OrderBy(Function(x) x))
            Assert.Equal(4D, CDec(filas.First(Function(r) CStr(r("tipo_movimiento")) = "1. SALIDA")("cantidad")))
        End Using
        ' Análisis de Liquidación (101) takes the seller's order in state 06 from its picker.
        Using pantalla As New AnalisisLiquidacion
            pantalla.Show()
            Ctl(pantalla, "cboVendedores").Codigo = "3"
            Ctl(pantalla, "cboOrdenDistribucion").Codigo = CStr(od)   ' the order chosen is analysed on the screen's worker
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Dim campo = Function(n As String) GetType(AnalisisLiquidacion).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pantalla)
            Assert.Equal("", campo("msje_error"))
            Assert.Equal(4D, CDec(DirectCast(campo("TB"), DataTable).Select("tipo_movimiento = '3. CONSOLIDADO'").Single()("cantidad")))
        End Using
    End Sub

    ''' <summary>Análisis de distribución: an order that sends out 30 bottles of a product sold by the case of 12 (2 cases and 6 bottles)
    ''' and gets none back keeps those 2 cases and 6 bottles in its balance (CONSOLIDADO).</summary>
    <Fact>
    Public Sub Analisis_de_distribucion_guarda_las_botellas_sueltas_que_salieron()
        Dim od = OrdenDistribucion_BL.nuevo(New OrdenDistribucion_BE With {.Idvendedor = 3, .Observacion = "RUTA BOTELLAS"})
        OrdenDistribucion_BL.activarOD(od)
        Dim producto = "AD" & (Now.Ticks Mod 100000000).ToString
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_categoria, categoria, codigo_estado) VALUES (@p, 'BOTELLA DE PRUEBA', '05', 6, 'ENVASES', '01')", "@p", producto)
        Dim k = CInt(Ejecutar("INSERT INTO kardex (idalmacen, codigo_documento, numero_serie, numero_documento, fecha, idmovimiento, tipo_movimiento, iddistribucion, codigo_estado) " &
                              "VALUES (1, '008', 1, 1, @f, 41, 'S', @od, '01') RETURNING idkardex", "@f", Now, "@od", od))
        Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, codigo_unimed, cantidad) VALUES (@k, 1, @p, '05', 30)", "@k", k, "@p", producto)
        Try
            Using pantalla As New AnalisisDistribucion
                pantalla.Show()
                pantalla.hilo_inicio()
                Dim campo = Function(n As String) GetType(AnalisisDistribucion).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pantalla)
                Assert.Equal("", campo("msje_error"))
                Dim saldo = DirectCast(campo("TB"), DataTable).Select("iddistribucion = " & od & " AND tipo_movimiento = '3. CONSOLIDADO'").Single()
                Assert.Equal({2D, 6D}, {CDec(saldo("cajas")), CDec(saldo("botellas"))})
            End Using
        Finally
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", k)
            Ejecutar("DELETE FROM kardex WHERE idkardex = @k", "@k", k)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @p", "@p", producto)
        End Try
    End Sub

    ''' <summary>Liquidación de Caja (114), Anular on a liquidation that treasury has closed: the order stays liquidated and the screen says
    ''' so (it said nothing, having removed the liquidation's bank movements first).</summary>
    <Fact>
    Public Sub Liquidacion_cerrada_por_tesoreria_no_se_anula_y_lo_dice()
        Dim od = OrdenDistribucion_BL.nuevo(New OrdenDistribucion_BE With {.Idvendedor = 3, .Observacion = "RUTA CERRADA"})
        Ejecutar("UPDATE orden_distribucion SET flag_liquidado = 'S', fecha_liquidacion = @f, flag_tesoreria = 'S' WHERE iddistribucion = @od", "@f", Today, "@od", od)
        Dim antes = Application.OpenForms.Cast(Of Form).ToList()
        Using pantalla As New LiquidacionCaja
            pantalla.Show()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Dim vista = Ctl(pantalla, "GridView1")
            vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "iddistribucion")) = od)
            Ctl(pantalla, "btnAnular").PerformClick()
            Assert.Contains("No se pudo anular la liquidacion.", Application.OpenForms.Cast(Of Form).Except(antes).Where(Function(f) f.Text = "Denegado").Select(Function(f) f.Controls.OfType(Of Label).First().Text))
        End Using
        Assert.Equal("S", CStr(Ejecutar("SELECT flag_liquidado FROM orden_distribucion WHERE iddistribucion = @od", "@od", od)))
    End Sub

    ''' <summary>Distribución: Grabar on a new distribution order (OrdenDistribucionEdit) with no seller chosen is refused and writes no
    ''' order.</summary>
    <Fact>
    Public Sub Orden_de_distribucion_sin_vendedor_no_se_graba()
        Dim ultimo = CInt(Ejecutar("SELECT COALESCE(MAX(iddistribucion), 0) FROM orden_distribucion"))
        Try
            Using pantalla As New OrdenDistribucionEdit
                pantalla.Show()
                Confirmando(Sub() Ctl(pantalla, "btnGuardar").PerformClick())
                Assert.Equal(0, pantalla.Iddistribucion)
            End Using
            Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM orden_distribucion WHERE iddistribucion > @u AND COALESCE(idvendedor, 0) = 0", "@u", ultimo)))
        Finally
            Ejecutar("DELETE FROM orden_distribucion WHERE iddistribucion > @u AND COALESCE(idvendedor, 0) = 0", "@u", ultimo)
        End Try
    End Sub

    ''' <summary>KPI's de Despacho y Distribución - Mensual (112): Consultar clicked twice at once runs once (the second click finds it closed)
    ''' and lists February 2025 day by day.</summary>
    <Fact>
    Public Sub Kpi_mensual_consultado_dos_veces_corre_una()
        Using pantalla As New DespachoDistribucion_Mensual
            pantalla.Show()
            Ctl(pantalla, "cbMes").EditValue = 2
            Ctl(pantalla, "cbAnio").EditValue = 11
            Ctl(pantalla, "BarLargeButtonItem1").PerformClick()
            Ctl(pantalla, "BarLargeButtonItem1").PerformClick()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Assert.Equal(2 + 28, CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Columns.Count)
        End Using
    End Sub

End Class
