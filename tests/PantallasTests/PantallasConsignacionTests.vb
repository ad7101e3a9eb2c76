Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

''' <summary>Comercial > Partes de Salida (consignaciones): a new consignment (ConsignacionEdit) takes a priced line from
''' the line dialog (Tran_Documento_Venta_No_Registrado) and Grabar writes it with its amounts.</summary>
Public Class PantallasConsignacionTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub Consignacion_nueva_con_una_linea_se_graba()
        Dim glosa = "CONSIGNACION " & Now.Ticks
        ' The line dialog and the confirmation are modal: each is answered as a user does when it shows.
        Dim responder As EventHandler = Sub(s, e)
                                            For Each f In Application.OpenForms.OfType(Of Tran_Documento_Venta_No_Registrado).Where(Function(x) x.Visible).ToList()
                                                Ctl(f, "busGeneral").Codigo = "1000100001"
                                                Ctl(f, "txtCantidad").EditValue = 2D
                                                Ctl(f, "btnGrabar").PerformClick()
                                            Next
                                            For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion).ToList()
                                                f.Aceptar(True)
                                            Next
                                        End Sub
        ' The line dialog refuses a product with no stock in the warehouse (almacen_saldo): the test brings its own, whatever other tests left.
        Ejecutar("INSERT INTO almacen_saldo (idalmacen, codigo_producto, saldo) VALUES (1, '1000100001', 0) ON CONFLICT DO NOTHING")
        Dim antes = CDec(Ejecutar("SELECT saldo FROM almacen_saldo WHERE idalmacen = 1 AND codigo_producto = '1000100001'"))
        Ejecutar("UPDATE almacen_saldo SET saldo = 1000 WHERE idalmacen = 1 AND codigo_producto = '1000100001'")
        Try
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, responder
                t.Start()
                ' As consignaciones.Nuevo opens it.
                Using pantalla As New ConsignacionEdit With {.Codigo_documento = "008", .Flag_consignacion = "S"}
                    pantalla.Show()
                    Ctl(pantalla, "busCliente").Codigo = "15"
                    Ctl(pantalla, "txtObs").EditValue = glosa
                    Ctl(pantalla, "btnNuevo").PerformClick()
                    Ctl(pantalla, "btnGrabar").PerformClick()
                End Using
            End Using
            Dim id = CInt(Ejecutar("SELECT idkardex FROM kardex WHERE glosa = @g AND flag_consignacion = 'S' AND codigo_documento = '008'", "@g", glosa))
            Assert.Equal(2D, CDec(Ejecutar("SELECT cantidad FROM detalle_kardex WHERE idkardex = @id AND codigo_producto = '1000100001'", "@id", id)))
            Assert.True(CDec(Ejecutar("SELECT importe_impuesto FROM detalle_kardex WHERE idkardex = @id", "@id", id)) > 0D)
            Assert.Equal(0D, CDec(Ejecutar("SELECT importe_total - importe_subtotal - importe_impuesto FROM detalle_kardex WHERE idkardex = @id", "@id", id)))
        Finally
            Ejecutar("UPDATE almacen_saldo SET saldo = @s WHERE idalmacen = 1 AND codigo_producto = '1000100001'", "@s", antes)
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex IN (SELECT idkardex FROM kardex WHERE glosa = @g)", "@g", glosa)
            Ejecutar("DELETE FROM kardex WHERE glosa = @g", "@g", glosa)
        End Try
    End Sub

    ''' <summary>A consignment's tax is on its taxed lines only: 100 taxed and 50 exempt (flag_inafecto S) at 18 % show 18 of tax (the exempt 50 was taxed too).</summary>
    <Fact>
    Public Sub Consignacion_no_cobra_impuesto_a_la_linea_inafecta()
        Using pantalla As New ConsignacionEdit With {.Codigo_documento = "008", .Flag_consignacion = "S"}
            pantalla.Show()
            Ctl(pantalla, "cbIGV").EditValue = 18D
            Dim tb As DataTable = Ctl(pantalla, "gcPrincipal").DataSource
            For Each linea In {(100D, "N"), (50D, "S")}
                Dim fila = tb.NewRow()
                fila("cantidad") = 1D : fila("precio_unitario") = linea.Item1 : fila("porc_descuento") = 0D : fila("flag_inafecto") = linea.Item2
                tb.Rows.Add(fila)
            Next
            pantalla.Actualizar_Labels()
            Assert.Equal(18D, CDec(Ctl(pantalla, "txtImpuesto").EditValue))
        End Using
    End Sub

    ''' <summary>Price with IGV, a line of 118 and a global discount of 10 at 18 %: 100 net less 10 and 16.20 of tax make a total of 106.20 (it was 116.20,
    ''' the discount left out).</summary>
    <Fact>
    Public Sub Consignacion_con_igv_incluido_resta_el_descuento_global_del_total()
        Using pantalla As New ConsignacionEdit With {.Codigo_documento = "008", .Flag_consignacion = "S"}
            pantalla.Show()
            Ctl(pantalla, "cbIGV").EditValue = 18D
            Ctl(pantalla, "chIncluyeIGV").Checked = True
            Dim tb As DataTable = Ctl(pantalla, "gcPrincipal").DataSource
            Dim fila = tb.NewRow()
            fila("cantidad") = 1D : fila("precio_unitario") = 118D : fila("porc_descuento") = 0D : fila("flag_inafecto") = "N"
            tb.Rows.Add(fila)
            Ctl(pantalla, "txtDescuentoGlobal").EditValue = 10D
            pantalla.Actualizar_Labels()
            Assert.Equal(106.2D, Math.Round(CDec(Ctl(pantalla, "txtTotal").EditValue), 2))
        End Using
    End Sub

    ''' <summary>A new consignment whose lines Importar brings from a sheet of codigo_producto, cantidad and precio_unitario (two rows): Aceptar
    ''' adds both, priced by the customer's list, and Grabar saves them.</summary>
    <Fact>
    Public Sub Consignacion_con_lineas_importadas_se_graba()
        Dim glosa = "CONSIGNACION " & Now.Ticks, hoja = IO.Path.Combine(IO.Path.GetTempPath(), "consignacion" & Now.Ticks & ".xlsx")
        Dim filas As New DataTable
        filas.Columns.Add("codigo_producto") : filas.Columns.Add("cantidad") : filas.Columns.Add("precio_unitario")
        filas.Rows.Add("2000100001", "1", "149") : filas.Rows.Add("3000100001", "4", "2.5")
        Using g As New DevExpress.XtraGrid.GridControl With {.MainView = New DevExpress.XtraGrid.Views.Grid.GridView, .DataSource = filas}
            g.ExportToXlsx(hoja)
        End Using
        ' the import dialog's Abrir (once) on the sheet typed into the file dialog it opens, then its Aceptar
        Dim abierto = False
        Dim importar As EventHandler = Sub(s, e)
                                           For Each f In Application.OpenForms.OfType(Of Importar_Excel).Where(Function(x) Not abierto).ToList()
                                               abierto = True
                                               f.Abrir()
                                               f.Aceptar()
                                           Next
                                       End Sub
        Dim archivo As EventHandler = Sub(s, e)
                                          For Each f In Application.OpenForms.OfType(Of Importar_Excel).ToList()
                                              Dim d As FileDialog = Ctl(f, "OpenFileDialog1")
                                              Dim campo = Function(n As String) GetType(FileDialog).GetField(n, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(d)
                                              If Not CType(campo("form"), Form).Visible Then Continue For
                                              CType(campo("fileNameComboBox"), ComboBox).Text = hoja
                                              CType(campo("openSaveButton"), Button).PerformClick()
                                          Next
                                      End Sub
        Try
            Using pantalla As New ConsignacionEdit With {.Codigo_documento = "008", .Flag_consignacion = "S"}, t1 As New Timer With {.Interval = 200}, t2 As New Timer With {.Interval = 200}
                AddHandler t1.Tick, importar
                AddHandler t2.Tick, archivo
                t1.Start() : t2.Start()
                pantalla.Show()
                Ctl(pantalla, "busCliente").Codigo = "15"
                Ctl(pantalla, "txtObs").EditValue = glosa
                Ctl(pantalla, "btnImportar").PerformClick()
                t1.Stop() : t2.Stop()
                Confirmando(Sub() Ctl(pantalla, "btnGrabar").PerformClick())
            End Using
            Assert.Equal("2000100001 1;3000100001 4", Convert.ToString(Ejecutar("SELECT string_agg(d.codigo_producto || ' ' || CAST(d.cantidad AS int), ';' ORDER BY d.codigo_producto) " &
                                                                           "FROM detalle_kardex d JOIN kardex k ON k.idkardex = d.idkardex WHERE k.glosa = @g", "@g", glosa)))
        Finally
            Kardex_BL.Anula(CInt(Ejecutar("SELECT COALESCE(MAX(idkardex), 0) FROM kardex WHERE glosa = @g", "@g", glosa)), 0)
            IO.File.Delete(hoja)
        End Try
    End Sub

    ''' <summary>Liquidación de Consignaciones (25, its menu row): a consignment line ticked with 2 of its 3 Por Facturar, Genera Factura opens
    ''' Reg. Doc. Ventas with them as a consignment sale, whose Grabar invoices them and settles them (1 still offered) without taking the goods
    ''' out again; the invoice annulled in Reg. Doc. Ventas (51), the 3 are offered again and the stock is as it was.</summary>
    <Fact>
    Public Sub Liquidacion_factura_la_consignacion_y_la_salda()
        Dim consignacion = ConsignacionDeTresCajas()
        Dim stock = Kardex_BL.buscarStock("6000100001", 1)
        Dim pendiente = Function() CDec(Kardex_BL.traerDetallePorCliente(15, "f.idkardex = " & consignacion).Rows(0)("cantidad"))
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                Enfocar(vista, consignacion)
                MarcarEnfocada(liquidacion)
                vista.SetFocusedRowCellValue("por_facturar", 2D)
                Ctl(liquidacion, "btnFactura").PerformClick()
                Confirmando(AddressOf Application.OpenForms.OfType(Of Tran_Documento_Venta_Edit).Last().Grabar)
            End Using
            Dim factura = Ejecutar("SELECT MAX(idtransaccion) FROM detalle_documento WHERE idkardex = @k AND cantidad = 2", "@k", consignacion)
            Assert.Equal("S 30.00", CStr(Ejecutar("SELECT flag_consignacion || ' ' || importe_total FROM cabecera_documento WHERE idtransaccion = @t", "@t", factura)))
            Assert.Equal({1D, stock}, {pendiente(), Kardex_BL.buscarStock("6000100001", 1)})
            PantallasFinanzasTests.AnularEnRegDocVentas(CInt(factura))
            Assert.Equal({3D, stock}, {pendiente(), Kardex_BL.buscarStock("6000100001", 1)})
        Finally
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>A consignment saved with its seller, payment and prices without IGV (flag_precio_imponible S), one line at 10 % off: 25's Ver Documento
    ''' shows them as saved; 25 shows the line's discount and a Total only for what is ticked; Genera Factura bills AGUA 5 x 3.00, JEAN 2 x 80.00 and
    ''' ZAPATILLA 1 x 140.00 at 10 % off as the consignment does: 301.00 before IGV, 355.18 with it.</summary>
    <Fact>
    Public Sub Liquidacion_factura_la_consignacion_sin_igv_con_su_descuento()
        Dim linea = Function(producto As String, cantidad As Decimal, precio As Decimal, descuento As Decimal) New Kardex_BE.DetalleBE With {.Codigo_Producto = producto,
            .Codigo_UniMed = "01", .Glosa_detalle = "", .Cantidad = cantidad, .Precio_Unitario = precio, .Porc_descuento = descuento,
            .Importe_subtotal = cantidad * precio * (100 - descuento) / 100, .Importe_impuesto = Math.Round(cantidad * precio * (100 - descuento) * 0.18D / 100, 2),
            .Importe_total = Math.Round(cantidad * precio * (100 - descuento) * 1.18D / 100, 2)}
        Dim consignacion = Kardex_BL.NuevaConsignacion(New Kardex_BE With {.IdAlmacen = 1, .IdMovimiento = 7, .Codigo_Documento = "008", .Fecha = Now, .Codigo_Moneda = "01",
            .Tipo_Cambio_Almacen = 3.5D, .Tipo_Persona = 1, .IdPersona = 15, .Idvendedor = 1, .Codigo_forpag = "002", .flag_precio_imponible = "S",
            .Detalles = New List(Of Kardex_BE.DetalleBE) From {linea("3000100001", 5, 3, 0), linea("1000100002", 3, 80, 0), linea("2000100001", 2, 140, 10)}})
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                Dim fila = Function(producto As String) Enumerable.Range(0, vista.RowCount).Single(Function(i) CInt(vista.GetRowCellValue(i, "idkardex")) = consignacion AndAlso
                                                                                                        CStr(vista.GetRowCellValue(i, "codigo_producto")) = producto)
                ' Ver Documento reopens the consignment.
                vista.FocusedRowHandle = fila("2000100001")
                Ctl(liquidacion, "btnDocumento").PerformClick()
                Using consignada = Application.OpenForms.OfType(Of ConsignacionEdit).Last()
                    Assert.Equal({"1", "002", "S"}, {CStr(Ctl(consignada, "cboVendedor").Codigo), CStr(Ctl(consignada, "cbFormaPago").EditValue), CStr(Ctl(consignada, "chIncluyeIGV").EditValue)})
                End Using
                Assert.Equal({10D, 0D}, {CDec(vista.GetRowCellValue(fila("2000100001"), "porc_descuento")), CDec(vista.GetRowCellValue(fila("2000100001"), "importe_total"))})
                For Each facturar In {("3000100001", 5D), ("1000100002", 2D), ("2000100001", 1D)}
                    vista.FocusedRowHandle = fila(facturar.Item1)
                    MarcarEnfocada(liquidacion)
                    vista.SetFocusedRowCellValue("por_facturar", facturar.Item2)
                Next
                Assert.Equal(126D, CDec(vista.GetRowCellValue(fila("2000100001"), "importe_total")))
                Ctl(liquidacion, "btnFactura").PerformClick()
                Confirmando(AddressOf Application.OpenForms.OfType(Of Tran_Documento_Venta_Edit).Last().Grabar)
            End Using
            Dim factura = Ejecutar("SELECT MAX(idtransaccion) FROM detalle_documento WHERE idkardex = @k", "@k", consignacion)
            Assert.Equal("355.18 126.00", CStr(Ejecutar("SELECT c.importe_total || ' ' || d.importe_subtotal FROM cabecera_documento c JOIN detalle_documento d ON d.idtransaccion = c.idtransaccion " &
                                                        "WHERE c.idtransaccion = @t AND d.codigo_producto = '2000100001'", "@t", factura)))
            PantallasFinanzasTests.AnularEnRegDocVentas(CInt(factura))   ' an invoiced consignment is not annulled
        Finally
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>Partes de Salida (36, its menu row): a consignment of 3, 2 invoiced with Genera Factura and 1 returned with Genera Devolución in
    ''' Liquidación de Consignaciones (25); its row clicked in 36 shows no Error, that return under Devoluciones, that invoice under Documentos de
    ''' Venta and no guide; the invoice annulled in Reg. Doc. Ventas (51), it is gone from Documentos de Venta.</summary>
    <Fact>
    Public Sub Partes_de_salida_muestra_la_devolucion_y_la_factura_de_la_consignacion()
        Dim consignacion = ConsignacionDeTresCajas()
        Dim devolucion = 0
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                Enfocar(vista, consignacion)
                MarcarEnfocada(liquidacion)
                vista.SetFocusedRowCellValue("por_facturar", 2D)
                Ctl(liquidacion, "btnFactura").PerformClick()
                Confirmando(AddressOf Application.OpenForms.OfType(Of Tran_Documento_Venta_Edit).Last().Grabar)
                Terminado(Ctl(liquidacion, "BackgroundWorker1"))
                Enfocar(vista, consignacion)
                vista.SetFocusedRowCellValue("por_devolver", 1D)
                Confirmando(Sub() Ctl(liquidacion, "btnDevolucion").PerformClick())
                Terminado(Ctl(liquidacion, "BackgroundWorker1"))
                devolucion = CInt(Ejecutar("SELECT MAX(idkardex) FROM kardex WHERE codigo_documento = '007' AND idpersona = 15 AND flag_consignacion = 'S'"))
                Dim factura = CInt(Ejecutar("SELECT MAX(idtransaccion) FROM detalle_documento WHERE idkardex = @k", "@k", consignacion))

                Dim partes = PartesDeSalidaEn(principal, consignacion), antes = Errores()
                Clic(partes)
                Assert.Empty(Errores().Except(antes))
                Assert.Equal({devolucion}, Ids(partes, "gcDevoluciones", "idkardex"))
                Assert.Equal({factura}, Ids(partes, "gcVentas", "idtransaccion"))
                Assert.Empty(Ids(partes, "gcGuias", "idkardex"))
                PantallasFinanzasTests.AnularEnRegDocVentas(factura)
                Clic(partes)
                Assert.Empty(Ids(partes, "gcVentas", "idtransaccion"))
            End Using
        Finally
            Kardex_BL.Anula(devolucion, 0)
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>A return of 2 of a consignment's 3 made with Genera Devolución in Liquidación de Consignaciones (25), annulled in Mov. Internos (199):
    ''' 25 offers the 3 again, Partes de Salida (36) lists no return under the consignment and the 2 are out of stock again.</summary>
    <Fact>
    Public Sub Devolucion_de_la_liquidacion_anulada_vuelve_a_ofrecer_sus_unidades()
        Dim consignacion = ConsignacionDeTresCajas()
        Dim stock = Kardex_BL.buscarStock("6000100001", 1)
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                Enfocar(vista, consignacion)
                MarcarEnfocada(liquidacion)
                vista.SetFocusedRowCellValue("por_devolver", 2D)
                Confirmando(Sub() Ctl(liquidacion, "btnDevolucion").PerformClick())
                Terminado(Ctl(liquidacion, "BackgroundWorker1"))
                PantallasComprasInventarioTests.AnularEnMovInternos(CInt(Ejecutar("SELECT MAX(idkardex) FROM kardex WHERE codigo_documento = '007' AND idpersona = 15 AND flag_consignacion = 'S'")))
                liquidacion.actualizar()
                Terminado(Ctl(liquidacion, "BackgroundWorker1"))
                Enfocar(vista, consignacion)
                Assert.Equal(3D, CDec(vista.GetFocusedRowCellValue("cantidad")))
                Dim partes = PartesDeSalidaEn(principal, consignacion)
                Clic(partes)
                Assert.Empty(Ids(partes, "gcDevoluciones", "idkardex"))
            End Using
            Assert.Equal(stock, Kardex_BL.buscarStock("6000100001", 1))
        Finally
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>Liquidación de Consignaciones (25): consignments out of warehouses 1, 2 and 1 again, all ticked, Genera Devolución refused while
    ''' warehouse 2's line has no Por Devolver and then with 1 on each, makes one return for each warehouse, 2 into warehouse 1 and 1 into 2
    ''' (warehouse 1's was made twice).</summary>
    <Fact>
    Public Sub Devolucion_de_consignaciones_de_dos_almacenes_hace_una_por_almacen()
        Dim ids = {ConsignacionDeTresCajas(), Consignacion("6000100001", 3, 15, 0, 38.14D, 6.86D, Nothing, almacen:=2), ConsignacionDeTresCajas()}
        Dim desde = CInt(Ejecutar("SELECT MAX(idkardex) FROM kardex"))
        Dim devoluciones = Function(campos As String) CStr(Ejecutar("SELECT string_agg(" & campos & ", ';' ORDER BY k.idalmacen) FROM kardex k WHERE k.idkardex > @k AND k.codigo_documento = '007' " &
                                                                  "AND k.idpersona = 15 AND k.flag_consignacion = 'S'", "@k", desde) & "")
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                For Each k In ids
                    Enfocar(vista, k)
                    MarcarEnfocada(liquidacion)
                    If k <> ids(1) Then vista.SetFocusedRowCellValue("por_devolver", 1D)
                Next
                ' Refused for warehouse 2's line, ticked with no Por Devolver: nothing is saved (warehouse 1's was, and saved again below).
                Confirmando(Sub() Ctl(liquidacion, "btnDevolucion").PerformClick())
                Enfocar(vista, ids(1))
                vista.SetFocusedRowCellValue("por_devolver", 1D)
                Confirmando(Sub() Ctl(liquidacion, "btnDevolucion").PerformClick())
                Terminado(Ctl(liquidacion, "BackgroundWorker1"))
            End Using
            Assert.Equal("1 2;2 1", devoluciones("k.idalmacen || ' ' || (SELECT CAST(SUM(d.cantidad) AS int) FROM detalle_kardex d WHERE d.idkardex = k.idkardex)"))
        Finally
            For Each d In devoluciones("CAST(k.idkardex AS varchar)").Split({";"c}, StringSplitOptions.RemoveEmptyEntries) : Kardex_BL.Anula(CInt(d), 0) : Next
            For Each k In ids : Kardex_BL.Anula(k, 0) : Next
        End Try
    End Sub

    ''' <summary>Control de Muestras (274, its menu row): a consignment of 3 and its return of 1 made with Genera Devolución in Liquidación de
    ''' Consignaciones (25); Ver Detalle on the product's row, customer and warehouse entered, Actualizar lists both with no Error, the exit
    ''' and then the return, the customer holding 1 less after it (SALDO).</summary>
    <Fact>
    Public Sub Control_de_muestras_detalla_la_consignacion_y_su_devolucion()
        Dim consignacion = ConsignacionDeTresCajas(), devolucion = 0
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                Enfocar(vista, consignacion)
                MarcarEnfocada(liquidacion)
                vista.SetFocusedRowCellValue("por_devolver", 1D)
                Confirmando(Sub() Ctl(liquidacion, "btnDevolucion").PerformClick())
                Terminado(Ctl(liquidacion, "BackgroundWorker1"))
                devolucion = CInt(Ejecutar("SELECT MAX(idkardex) FROM kardex WHERE codigo_documento = '007' AND idpersona = 15 AND flag_consignacion = 'S'"))
                Dim muestras As ControlMuestras = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "ControlMuestras"))
                Ctl(muestras, "busCliente").Codigo = "15"
                Ctl(muestras, "cbAlmacen").EditValue = "1"
                Ctl(muestras, "btnActualizar").PerformClick()
                Terminado(Ctl(muestras, "hiloDatos"))
                Dim lista = DirectCast(Ctl(muestras, "gcPrincipal").DataSource, DataTable)
                Ctl(muestras, "gvPrincipal").FocusedRowHandle = lista.Rows.IndexOf(lista.Select("CODIGO_PRODUCTO = '6000100001'")(0))
                Ctl(muestras, "btnEditar").PerformClick()
                Using detalle = Application.OpenForms.OfType(Of ControlMuestrasEdit).Last()
                    Ctl(detalle, "busCliente").Codigo = "15"
                    Ctl(detalle, "cbAlmacen").EditValue = "1"
                    Dim antes = Errores()
                    Ctl(detalle, "btnActualizar").PerformClick()
                    Terminado(Ctl(detalle, "hiloDatos"))
                    Assert.Empty(Errores().Except(antes))
                    Dim filas = DirectCast(Ctl(detalle, "gcPrincipal").DataSource, DataTable)
                    Dim salida = filas.Select("IDKARDEX = " & consignacion).Single(), ingreso = filas.Select("IDKARDEX = " & devolucion).Single()
                    Assert.Equal(3D, CDec(salida("CANTIDAD_SALIDA")))
                    Assert.Equal(1D, CDec(ingreso("CANTIDAD_INGRESO")))
                    Assert.True(CLng(ingreso("ID")) > CLng(salida("ID")))
                    Assert.Equal(CDec(salida("SALDO")) - 1D, CDec(ingreso("SALDO")))
                End Using
            End Using
        Finally
            Kardex_BL.Anula(devolucion, 0)
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>A saved consignment opened from Partes de Salida (36, its menu row): Generar Guías makes its 005 guide, whose series-number its line
    ''' shows as N° Guía, and leaves the warehouse's balance as it was; Generar Guías again makes none; its row clicked in 36 lists that guide under Guías.</summary>
    <Fact>
    Public Sub Generar_guias_de_la_consignacion_y_partes_de_salida_la_lista()
        Dim consignacion = ConsignacionDeTresCajas()
        Dim guia = 0
        Try
            Using principal As New Principal
                principal.Show()
                Dim partes = PartesDeSalidaEn(principal, consignacion)
                partes.Editar()
                Using consignada = Application.OpenForms.OfType(Of ConsignacionEdit).Last()
                    Dim saldo = Function() CDec(Ejecutar("SELECT saldo FROM almacen_saldo WHERE idalmacen = 1 AND codigo_producto = '6000100001'")), antes = saldo()
                    Confirmando(Sub() Ctl(consignada, "btnGeneraGuias").PerformClick())
                    Confirmando(Sub() Ctl(consignada, "btnGeneraGuias").PerformClick())   ' again: every line has its guide, none more is made
                    Assert.Equal(antes, saldo())   ' the goods left with the consignment: the guide takes none out again
                    guia = CInt(Ejecutar("SELECT COALESCE(MAX(idkardex), 0) FROM kardex WHERE idkardex_consignacion = @k AND codigo_documento = '005'", "@k", consignacion))
                    Assert.Equal(CStr(Ejecutar("SELECT numero_serie || '-' || numero_documento FROM kardex WHERE idkardex = @g", "@g", guia)),
                                 CStr(DirectCast(Ctl(consignada, "gcPrincipal").DataSource, DataTable).Rows(0)("guia_remision")))
                End Using
                Clic(partes)
                Assert.Equal({guia}, Ids(partes, "gcGuias", "idkardex"))
            End Using
        Finally
            Kardex_BL.Anula(guia, 0)
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>A saved consignment of 3 CAJA opened from Partes de Salida (36): its line edited ([F2]) to 2 JEAN CLASICO NEGRO 32 (1000100002) at 59.00
    ''' and Grabar save it as edited; the 3 CAJA are back in stock and the 2 JEAN out.</summary>
    <Fact>
    Public Sub Partes_de_salida_edita_la_linea_de_la_consignacion()
        Dim consignacion = ConsignacionDeTresCajas()
        Dim stock = Function() {Kardex_BL.buscarStock("6000100001", 1), Kardex_BL.buscarStock("1000100002", 1)}, antes = stock()
        Dim responder As EventHandler = Sub(s, e)
                                            For Each f In Application.OpenForms.OfType(Of Tran_Documento_Venta_No_Registrado).Where(Function(x) x.Visible).ToList()
                                                Ctl(f, "busGeneral").Codigo = "1000100002"
                                                Ctl(f, "txtPU").EditValue = 59D
                                                Ctl(f, "txtCantidad").EditValue = 2D
                                                Ctl(f, "btnGrabar").PerformClick()
                                            Next
                                        End Sub
        Try
            Using principal As New Principal, t As New Timer With {.Interval = 200}
                principal.Show()
                PartesDeSalidaEn(principal, consignacion).Editar()
                Using consignada = Application.OpenForms.OfType(Of ConsignacionEdit).Last()
                    AddHandler t.Tick, responder
                    t.Start()
                    Ctl(consignada, "btnEditar").PerformClick()
                    t.Stop()
                    Confirmando(Sub() Ctl(consignada, "btnGrabar").PerformClick())
                End Using
            End Using
            Assert.Equal("1000100002 2 59", CStr(Ejecutar("SELECT codigo_producto || ' ' || CAST(cantidad AS int) || ' ' || CAST(precio_unitario AS int) FROM detalle_kardex WHERE idkardex = @k", "@k", consignacion)))
            Assert.Equal({antes(0) + 3, antes(1) - 2}, stock())
        Finally
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>Partes de Salida (36): Anular (Sí) of a consignment of 3 CAJA, 2 of them invoiced in Liquidación de Consignaciones (25), gives no sold
    ''' unit back: the stock and the warehouse's balance stay as they were.</summary>
    <Fact>
    Public Sub Partes_de_salida_anular_la_consignacion_facturada_no_devuelve_lo_vendido()
        Dim consignacion = ConsignacionDeTresCajas(), factura = 0
        Dim stock = Function() {Kardex_BL.buscarStock("6000100001", 1), CDec(Ejecutar("SELECT saldo FROM almacen_saldo WHERE idalmacen = 1 AND codigo_producto = '6000100001'"))}, antes = stock()
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                Enfocar(vista, consignacion)
                MarcarEnfocada(liquidacion)
                vista.SetFocusedRowCellValue("por_facturar", 2D)
                Ctl(liquidacion, "btnFactura").PerformClick()
                Confirmando(AddressOf Application.OpenForms.OfType(Of Tran_Documento_Venta_Edit).Last().Grabar)
                factura = CInt(Ejecutar("SELECT MAX(idtransaccion) FROM detalle_documento WHERE idkardex = @k", "@k", consignacion))
                Confirmando(AddressOf PartesDeSalidaEn(principal, consignacion).Anular)
            End Using
            Assert.Equal(antes, stock())
        Finally
            If factura > 0 Then PantallasFinanzasTests.AnularEnRegDocVentas(factura)
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>Partes de Salida (36): Imprimir [F6] of a saved consignment of 3 CAJA previews it through the layout of its type (5028): its line's
    ''' product, quantity, unit, price and total, the customer and the document number.</summary>
    <Fact>
    Public Sub Partes_de_salida_imprime_la_consignacion()
        Dim consignacion = ConsignacionDeTresCajas()
        Try
            Using principal As New Principal
                principal.Show()
                PartesDeSalidaEn(principal, consignacion).Editar()
                Using consignada = Application.OpenForms.OfType(Of ConsignacionEdit).Last()
                    Ctl(consignada, "btnImprimir").PerformClick()
                    Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "Salida por consignación")
                    Dim texto = vista.Controls.OfType(Of TextBox).Single().Text
                    vista.Close()
                    Dim linea = DirectCast(Ctl(consignada, "gcPrincipal").DataSource, DataTable).Rows(0)   ' its total as 36 shows it
                    Assert.Contains($"6000100001  CAJA PLASTICA  3.00  01  15.00  {CDec(linea("importe_total")):n2}", texto)
                    Assert.Contains("CLIENTE DEMO S.A.C.", texto)
                    Assert.Contains("Nro: " & CInt(Ejecutar("SELECT numero_documento FROM kardex WHERE idkardex = @k", "@k", consignacion)).ToString("000000"), texto)
                End Using
            End Using
        Finally
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>A consignment to customer 15 of 3 CAJA (6000100001) at 15.00, as 36 saves it.</summary>
    Private Shared Function ConsignacionDeTresCajas() As Integer
        Return Consignacion("6000100001", 3, 15, 0, 38.14D, 6.86D, Nothing)
    End Function

    ''' <summary>A consignment to customer 15 of one line, as 36 saves it; flag: its prices without IGV (S) or with it (N); otra: the units of a
    ''' second line of the same product and price, after it (its amounts pro rata); costo: the unit cost in soles its goods go out at (in dollars at its rate, 3.5);
    ''' almacen: the warehouse it goes out of.</summary>
    Private Shared Function Consignacion(producto As String, cantidad As Decimal, precio As Decimal, descuento As Decimal, subtotal As Decimal, impuesto As Decimal, flag As String,
                                         Optional otra As Decimal = 0, Optional costo As Decimal = 0, Optional almacen As Integer = 1) As Integer
        Dim linea = Function(c As Decimal) New Kardex_BE.DetalleBE With {.Codigo_Producto = producto, .Codigo_UniMed = "01", .Glosa_detalle = "", .Partida = "", .Cantidad = c,
            .Precio_Unitario = precio, .Porc_descuento = descuento, .Importe_subtotal = subtotal * c / cantidad, .Importe_impuesto = impuesto * c / cantidad, .Importe_total = (subtotal + impuesto) * c / cantidad,
            .Costo_Movimiento = costo * c, .Costo_MovimientoD = costo * c / 3.5D}
        Return Kardex_BL.NuevaConsignacion(New Kardex_BE With {.IdAlmacen = almacen, .IdMovimiento = 7, .Codigo_Documento = "008", .Fecha = Now, .Codigo_Moneda = "01",
            .Tipo_Cambio_Almacen = 3.5D, .Tipo_Persona = 1, .IdPersona = 15, .Codigo_forpag = "001", .flag_precio_imponible = flag,
            .Detalles = {linea(cantidad), linea(otra)}.Where(Function(d) d.Cantidad > 0).ToList()})
    End Function

    ''' <summary>Focuses the (first) line of the consignment in 25's grid.</summary>
    Private Shared Sub Enfocar(vista As Object, consignacion As Integer)
        vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idkardex")) = consignacion)
    End Sub

    ''' <summary>Liquidación de Consignaciones (25, its menu row) with customer 15's consignments listed.</summary>
    Private Shared Function LiquidacionDelCliente(principal As Principal) As LiquidiacionConsignaciones
        Dim liquidacion As LiquidiacionConsignaciones = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "LiquidiacionConsignaciones"))
        Ctl(liquidacion, "deFechaFin").EditValue = Today.AddDays(1)   ' Al: tomorrow
        Ctl(liquidacion, "cboClientes").Codigo = "15"
        Terminado(Ctl(liquidacion, "BackgroundWorker1"))
        Return liquidacion
    End Function

    ''' <summary>Ticks the focused line of 25 as a click on its check box does.</summary>
    Private Shared Sub MarcarEnfocada(liquidacion As LiquidiacionConsignaciones)
        Dim vista = Ctl(liquidacion, "gvLiquidacion"), celdas = CType(Ctl(liquidacion, "gcLiquidacion"), Control).Controls.OfType(Of DataGridView)().Single()
        Marcar(celdas.Rows(vista.FocusedRowHandle).Cells(vista.VisibleColumns.IndexOf(vista.Columns("ok"))))
    End Sub

    ''' <summary>Partes de Salida (36, its menu row) with the consignment's row focused.</summary>
    Private Shared Function PartesDeSalidaEn(principal As Principal, consignacion As Integer) As consignaciones
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the list colours its rows by them
        Dim partes As consignaciones = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "consignaciones"))
        Terminado(Ctl(partes, "BackgroundWorker1"))
        Dim lista = DirectCast(Ctl(partes, "gcConsignaciones").DataSource, DataTable)
        Ctl(partes, "gvConsignaciones").FocusedRowHandle = lista.Rows.IndexOf(lista.Select("idkardex = " & consignacion)(0))
        Return partes
    End Function

    ''' <summary>A click on 36's focused row: its three grids under the list (detalles) loaded.</summary>
    Private Shared Sub Clic(partes As consignaciones)
        partes.detalles()
        Terminado(Ctl(partes, "BackgroundWorker2"))
    End Sub

    ''' <summary>The ids (campo) one of 36's grids under the list shows.</summary>
    Private Shared Function Ids(partes As consignaciones, grilla As String, campo As String) As Integer()
        Return DirectCast(Ctl(partes, grilla).DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(campo))).ToArray()
    End Function

    ''' <summary>Liquidación de Consignaciones (25): a consignment of CAJA on two lines (3 and 4), only the first ticked, Genera Factura and Grabar
    ''' settle its 3 and 25 still offers the other's 4.</summary>
    <Fact>
    Public Sub Liquidacion_de_una_de_dos_lineas_del_producto_deja_la_otra_ofrecida()
        Dim id = Consignacion("6000100001", 3, 15, 0, 38.14D, 6.86D, Nothing, 4), factura = 0
        Dim pendientes = Function() Kardex_BL.traerDetallePorCliente(15, "f.idkardex = " & id).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("cantidad"))).ToArray()
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal)
                Enfocar(Ctl(liquidacion, "gvLiquidacion"), id)
                MarcarEnfocada(liquidacion)
                Ctl(liquidacion, "btnFactura").PerformClick()
                Confirmando(AddressOf Application.OpenForms.OfType(Of Tran_Documento_Venta_Edit).Last().Grabar)
            End Using
            factura = CInt(Ejecutar("SELECT MAX(idtransaccion) FROM detalle_documento WHERE idkardex = @k", "@k", id))
            Assert.Equal({0D, 4D}, pendientes())
        Finally
            If factura > 0 Then PantallasFinanzasTests.AnularEnRegDocVentas(factura)
            Kardex_BL.Anula(id, 0)
        End Try
    End Sub

    ''' <summary>Liquidación de Consignaciones (25): a consignment of 3 CAJA that went out at 14.00 a unit (US$ 4.00) ticked and invoiced with Genera Factura
    ''' and Reg. Doc. Ventas' Grabar: its automatic return (007) brings the 3 back at that cost, as Genera Devolución does (they entered at 0), and
    ''' the sale's exit leaves by the sales movement (2, VENTA; it had none).</summary>
    <Fact>
    Public Sub Liquidacion_facturada_devuelve_la_consignacion_a_su_costo()
        Dim id = Consignacion("6000100001", 3, 15, 0, 38.14D, 6.86D, Nothing, costo:=14D), factura = 0
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                Enfocar(vista, id)
                MarcarEnfocada(liquidacion)
                Ctl(liquidacion, "btnFactura").PerformClick()
                Confirmando(AddressOf Application.OpenForms.OfType(Of Tran_Documento_Venta_Edit).Last().Grabar)
            End Using
            factura = CInt(Ejecutar("SELECT MAX(idtransaccion) FROM detalle_documento WHERE idkardex = @k", "@k", id))
            Assert.Equal("42.000000 12.000000 2", CStr(Ejecutar("SELECT d.costo_movimiento || ' ' || d.costo_movimientod || ' ' || s.idmovimiento FROM cabecera_documento c " &
                                                               "JOIN kardex s ON s.idkardex = c.idkardex JOIN detalle_kardex d ON d.idkardex = s.idkardex_consignacion WHERE c.idtransaccion = @t", "@t", factura)))
        Finally
            If factura > 0 Then PantallasFinanzasTests.AnularEnRegDocVentas(factura)
            Kardex_BL.Anula(id, 0)
        End Try
    End Sub

    ''' <summary>Liquidación de Consignaciones (25): the line of a consignment whose guide Generar Guías made in Partes de Salida (36) shows that
    ''' guide's series-number as Guía Remisión.</summary>
    <Fact>
    Public Sub Liquidacion_muestra_la_guia_de_la_linea()
        Dim consignacion = ConsignacionDeTresCajas(), guia = 0
        Try
            Using principal As New Principal
                principal.Show()
                PartesDeSalidaEn(principal, consignacion).Editar()
                Using consignada = Application.OpenForms.OfType(Of ConsignacionEdit).Last()
                    Confirmando(Sub() Ctl(consignada, "btnGeneraGuias").PerformClick())
                End Using
                guia = CInt(Ejecutar("SELECT MAX(idkardex) FROM kardex WHERE idkardex_consignacion = @k AND codigo_documento = '005'", "@k", consignacion))
                Dim vista = Ctl(LiquidacionDelCliente(principal), "gvLiquidacion")
                Enfocar(vista, consignacion)
                Assert.Equal(CStr(Ejecutar("SELECT numero_serie || '-' || numero_documento FROM kardex WHERE idkardex = @g", "@g", guia)), CStr(vista.GetFocusedRowCellValue("guia_remision")))
            End Using
        Finally
            Kardex_BL.Anula(guia, 0)
            Kardex_BL.Anula(consignacion, 0)
        End Try
    End Sub

    ''' <summary>Liquidación de Consignaciones (25): JEAN NEGRO of a consignment priced without IGV (S) at 120.00 with 10 % off and of one priced
    ''' with it (N) at 118.00, both ticked, Genera Factura bills each at its consignment's amount: 127.44 + 118.00.</summary>
    <Fact>
    Public Sub Liquidacion_factura_cada_linea_en_la_base_de_su_consignacion()
        Dim ids = {Consignacion("1000100002", 1, 120, 10, 108, 19.44D, "S"), Consignacion("1000100002", 1, 118, 0, 100, 18, "N")}
        Try
            Using principal As New Principal
                principal.Show()
                Dim liquidacion = LiquidacionDelCliente(principal), vista = Ctl(liquidacion, "gvLiquidacion")
                For Each k In ids
                    Enfocar(vista, k)
                    MarcarEnfocada(liquidacion)
                Next
                Ctl(liquidacion, "btnFactura").PerformClick()
                Assert.Equal(245.44D, CDec(Ctl(Application.OpenForms.OfType(Of Tran_Documento_Venta_Edit).Last(), "txtTotal").EditValue))
            End Using
        Finally
            For Each k In ids : Kardex_BL.Anula(k, 0) : Next
        End Try
    End Sub

End Class
