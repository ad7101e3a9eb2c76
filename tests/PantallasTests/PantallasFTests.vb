' Tests report and list screens against rows the tests insert. Venta writes a sale header and one
' line. BorrarVentas removes both. Consultar shows the screen, sets the date range and the product
' filter, and calls Pulsar. Pulsar clicks the button and pumps messages until the button is
' enabled again or 60 s pass. Each test uses a product code built from the clock, or dates far in
' the past, so that its rows stand apart from other data. Deletes in Finally blocks remove those
' rows even when an assertion fails.
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>Report and list screens (AnalisisVentas, Movimientos ...) opened as the menu opens them, on data the test makes.</summary>
Public Class PantallasFTests

    Public Sub New()
        ' Runs before every test, since xUnit makes a new instance of the class for each one.
        Entorno.Iniciar()
    End Sub

    Private Shared Function Tabla(pantalla As Form, control As String) As DataTable
        ' DirectCast throws if the control's DataSource is something other than a DataTable.
        Return DirectCast(Ctl(pantalla, control).DataSource, DataTable)
    End Function

    ''' <summary>Presses the bar button and waits, pumping the window's messages, until the screen's worker gives the button back.</summary>
    Private Shared Sub Pulsar(pantalla As Form, boton As String)
        Dim b = Ctl(pantalla, boton)
        b.PerformClick()
        ' On timeout the loop simply ends; the test then fails on its assertions, not here.
        Dim limite = Now.AddSeconds(60)
        Do
            ' Pumping messages lets the screen's background work finish on the UI thread and
            ' enable the button again.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop Until b.Enabled OrElse Now > limite
    End Sub

    ''' <summary>A sale (header and one line of the product) on the day; returns its id.</summary>
    Private Shared Function Venta(dia As Date, codigo As String, cantidad As Decimal, total As Decimal) As Integer
        ' Every sale has the same header values (company 1, branch 1, type 03, series 1, number
        ' 77). Only the generated idtransaccion tells the sales apart.
        Dim id = CInt(Ejecutar("INSERT INTO cabecera_documento (idempresa, idsucursal, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, " &
                               "nombre, importe_total, tipo_cambio, codigo_estado) VALUES (1, 1, '03', 1, 77, 'B001-77', @f, 'CLIENTE PRUEBA', @t, 3.75, '12') RETURNING idtransaccion", "@f", dia, "@t", total))
        ' Unit price 1, with the subtotal and total both set to total, so the amount asserted is
        ' the one passed in.
        Ejecutar("INSERT INTO detalle_documento (idtransaccion, secuencia, codigo_producto, producto, cantidad, precio_unitario, importe_subtotal, importe_total) " &
                 "VALUES (@id, 1, @c, 'PRODUCTO PRUEBA', @q, 1, @t, @t)", "@id", id, "@c", codigo, "@q", cantidad, "@t", total)
        Return id
    End Function

    Private Shared Sub BorrarVentas(ParamArray ids() As Integer)
        For Each id In ids
            ' The lines are removed before their header, so no line is left pointing at a missing
            ' header.
            Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @id", "@id", id)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
        Next
    End Sub

    ''' <summary>Opens the report screen on one product's sales of the range and presses its refresh button.</summary>
    Private Shared Sub Consultar(pantalla As Form, desde As Date, hasta As Date, codigo As String, boton As String)
        ' The screen is shown first, so its load has run before the filters are set.
        pantalla.Show()
        Ctl(pantalla, "deFechaInicio").EditValue = desde
        Ctl(pantalla, "deFechaFin").EditValue = hasta
        Ctl(pantalla, "txtFiltro").EditValue = codigo
        Pulsar(pantalla, boton)
    End Sub

    <Fact>
    Public Sub AnalisisVentasActualizarLlenaElPivotConLasVentasDelRango()
        ' & binds more loosely than Mod, so the code is the prefix followed by up to eight digits
        ' of the tick count.
        Dim codigo = "PFAV" & Now.Ticks Mod 100000000
        ' A day in 2001, with a range around it that holds only this test's sale.
        Dim id = Venta(New Date(2001, 3, 15), codigo, 2, 30)
        Try
            Using pantalla As New AnalisisVentas
                Consultar(pantalla, New Date(2001, 3, 1), New Date(2001, 3, 31), codigo, "btnActualizar")
                ' Single requires exactly one row for this product in the range.
                Dim fila = Tabla(pantalla, "PivotGridControl1").Rows.Cast(Of DataRow).Single()
                Assert.Equal(codigo, fila("codigo_producto"))
                Assert.Equal(2D, CDec(fila("cantidad")))
                Assert.Equal(30D, CDec(fila("importe_total")))
            End Using
        Finally
            BorrarVentas(id)
        End Try
    End Sub

    <Fact>
    Public Sub DMVentasActualizarFiltraPorCodigoDeProducto()
        Dim codigo = "PFDV" & Now.Ticks Mod 100000000
        Dim id = Venta(New Date(2001, 4, 10), codigo, 3, 45)
        Try
            Using pantalla As New DMVentas
                Consultar(pantalla, New Date(2001, 4, 1), New Date(2001, 4, 30), codigo, "btnActualizar")
                Assert.Equal(45D, CDec(Tabla(pantalla, "PivotGridControl1").Rows.Cast(Of DataRow).Single()("importe_total")))
            End Using
        Finally
            BorrarVentas(id)
        End Try
    End Sub

    ''' <summary>The season chosen in the Temporada box (VERANO) keeps the sales of that season's product and leaves out the other's.</summary>
    <Fact>
    Public Sub DMVentasFiltraPorLaTemporadaElegida()
        ' Two products sold in August 1987. The test expects only 1000100001 to belong to the
        ' VERANO season.
        Dim ids = {Venta(New Date(1987, 8, 10), "1000100001", 2, 20), Venta(New Date(1987, 8, 11), "2000100001", 3, 30)}
        Try
            Using pantalla As New DMVentas
                pantalla.Show()
                ' The season is chosen by its description, and the next line checks that the box
                ' took it.
                Ctl(pantalla, "cboTemporadas").Buscar(False, "VERANO")
                Assert.Equal("VERANO", Ctl(pantalla, "cboTemporadas").Descripcion)
                ' The product filter is empty, so the season is the only thing that can leave the
                ' second product out.
                Consultar(pantalla, New Date(1987, 8, 1), New Date(1987, 8, 31), "", "btnActualizar")
                Assert.Equal({"1000100001"}, Tabla(pantalla, "PivotGridControl1").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codigo_producto"))).Distinct())
            End Using
        Finally
            BorrarVentas(ids)
        End Try
    End Sub

    <Fact>
    Public Sub DMTXD_B2BActualizarTomaLasVentasDelTXDMarcado()
        Dim codigo = "PFTX" & Now.Ticks Mod 100000000
        Dim id = Venta(New Date(2001, 5, 10), codigo, 1, 12)
        Try
            Using pantalla As New DMTXD_B2B
                pantalla.Show()
                ' The value matches the name that every Venta header carries.
                Ctl(pantalla, "cbTXD").EditValue = "CLIENTE PRUEBA"
                Consultar(pantalla, New Date(2001, 5, 1), New Date(2001, 5, 31), codigo, "btnActualizar")
                Assert.Equal(codigo, Tabla(pantalla, "PivotGridControl1").Rows.Cast(Of DataRow).Single()("codigo_producto"))
            End Using
        Finally
            BorrarVentas(id)
        End Try
    End Sub

    ''' <summary>The depth of a product: what it sold in the range against the same range a year before.</summary>
    <Fact>
    Public Sub DMProfundidadComparaConElAnioAnterior()
        Dim codigo = "PFPR" & Now.Ticks Mod 100000000
        ' June 2001 is the range, June 2000 is the same range a year before, and July 2001 is
        ' outside both. That gives 4 current units and 1 historical unit, and the 9 units must not
        ' count.
        Dim ids = {Venta(New Date(2001, 6, 10), codigo, 4, 40), Venta(New Date(2000, 6, 12), codigo, 1, 10), Venta(New Date(2001, 7, 10), codigo, 9, 90)}
        Try
            Using pantalla As New DMProfundidad
                Consultar(pantalla, New Date(2001, 6, 1), New Date(2001, 6, 30), codigo, "btnBuscar")
                Dim tb = Tabla(pantalla, "PivotGridControl1")
                ' Compute with an empty filter sums the column over every row of the pivot's
                ' table.
                Assert.Equal(4D, CDec(tb.Compute("SUM(venta_unid_actual)", "")))
                Assert.Equal(1D, CDec(tb.Compute("SUM(venta_unid_hist)", "")))
            End Using
        Finally
            BorrarVentas(ids)
        End Try
    End Sub

    ''' <summary>DMProfundidadGV with a row focused: Editar (its button shown) opens the row's idpartida, Eliminar answered Sí deletes that document.</summary>
    <Fact>
    Public Sub DMProfundidadGVEditaYEliminaLaFilaEnfocada()
        Dim id = Venta(New Date(1987, 9, 10), "1000100001", 1, 10)
        Try
            Using pantalla As New DMProfundidadGV, t As New Timer With {.Interval = 200}
                pantalla.Show()
                ' The grid is fed a table built by hand, with idpartida set to the sale's id,
                ' instead of a query.
                Dim tabla As New DataTable
                tabla.Columns.Add("idpartida", GetType(Integer))
                tabla.Columns.Add("documento")
                tabla.Rows.Add(id, "B001-77")
                Ctl(pantalla, "gcPrincipal").DataSource = tabla
                Dim abierto = 0
                ' The timer closes each CriteriosExteriorEdit it finds and records its Id, so
                ' editar can return.
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of CriteriosExteriorEdit).ToList()
                                           abierto = f.Id
                                           f.Close()
                                       Next
                                   End Sub
                Ctl(pantalla, "btnEditar").Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                t.Start()
                ' editar does not return until the dialog is closed; the timer runs in the
                ' meantime.
                pantalla.editar()
                t.Stop()
                Assert.Equal(id, abierto)
                ' Confirmando answers the confirmation that eliminar asks, and the query after it
                ' shows that the header is gone.
                Confirmando(Sub() pantalla.eliminar())
                Assert.Null(Ejecutar("SELECT idtransaccion FROM cabecera_documento WHERE idtransaccion = @id", "@id", id))
            End Using
        Finally
            ' If eliminar already removed the sale, these deletes match nothing and do no harm.
            BorrarVentas(id)
        End Try
    End Sub

    ''' <summary>Consumo por Partidas (317): a user who may export consumption by partidas (consumoPartidas inventarios) gets Exportar, and no
    ''' Imprimir without that right (the screen followed the rights of AnalisisStockFechaProducto).</summary>
    <Fact>
    Public Sub AnalisisPartidasSigueLosPermisosDeConsumoPorPartidas()
        ' The only right granted is Exportar on consumoPartidas_inventarios.
        ConAcceso(General.ePrograma.consumoPartidas_inventarios, eTipoAcceso.Exportar)
        Try
            Using pantalla As New AnalisisPartidas
                pantalla.Show()
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, Ctl(pantalla, "btnExportar").Visibility)
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, Ctl(pantalla, "btnImprimir").Visibility)
            End Using
        Finally
            ' Clearing the cached rights keeps the grant from carrying over into other tests.
            General.TB_Acceso = Nothing
        End Try
    End Sub

    ''' <summary>DM Actualizar's cost tabs: a product's average cost (weighted by the units sold) and its company.</summary>
    <Fact>
    Public Sub DMVentasEditDaElCostoPromedioYLaEmpresaDelProducto()
        Dim codigo = "PFCP" & Now.Ticks Mod 100000000
        ' One unit at cost 10 and three units at cost 20 give a weighted average of (1×10 + 3×20)
        ' / 4 = 17.5.
        Dim ids = {Venta(New Date(2001, 9, 3), codigo, 1, 30), Venta(New Date(2001, 9, 4), codigo, 3, 90)}
        Try
            ' The sale's quantity decides its cost: 1 unit costs 10, and the 3-unit sale costs 20.
            Ejecutar("UPDATE detalle_documento SET costo_unitario = CASE WHEN cantidad = 1 THEN 10 ELSE 20 END WHERE codigo_producto = @c", "@c", codigo)
            Using pantalla As New DMVentasEdit
                pantalla.Show()
                ' Each entry lists a tab, its company box, its search button and its result grid.
                For Each t In {({"XtraTabPage2", "cboEmpresa", "btnBuscar2", "gcCostosPromedios"}), ({"XtraTabPage3", "cboEmpCosMin", "btnBuscarMin", "gcCostoMin"})}
                    Ctl(pantalla, "XtraTabControl1").SelectedTabPage = Ctl(pantalla, t(0))
                    Ctl(pantalla, t(1)).EditValue = 1
                    Ctl(pantalla, t(2)).PerformClick()
                    Dim limite = Now.AddSeconds(60)
                    Do
                        Application.DoEvents()
                        Threading.Thread.Sleep(20)
                    Loop Until Not Ctl(pantalla, "hiloDatos").IsBusy OrElse Now > limite
                    Dim fila = Tabla(pantalla, t(3)).Select("CODIGO_PRODUCTO = '" & codigo & "'").Single()
                    Assert.Equal(Ejecutar("SELECT empresa FROM empresa WHERE idempresa = 1"), fila("EMPRESA"))
                    ' Only the average-cost tab carries the weighted cost; both tabs must show the
                    ' company's name.
                    If t(3) = "gcCostosPromedios" Then Assert.Equal(17.5D, CDec(fila("COSTO_UNITARIO_MN")))
                Next
            End Using
        Finally
            BorrarVentas(ids)
        End Try
    End Sub

    <Fact>
    Public Sub MovimientosBuscarMuestraDocumentosLineasYElDetalleDelDocumento()
        Dim codigo = "PFMV" & Now.Ticks Mod 100000000
        ' A kardex movement of type E, dated inside the August 2001 range searched below.
        Dim id = CInt(Ejecutar("INSERT INTO kardex (idalmacen, codigo_documento, numero_serie, numero_documento, fecha, idmovimiento, tipo_movimiento, glosa) " &
                               "VALUES (1, '001', 1, 5, @f, 1, 'E', 'PRUEBA') RETURNING idkardex", "@f", New Date(2001, 8, 3)))
        Try
            ' Five units at a movement cost of 10; the screen shows them as entradas and
            ' costo_entrada.
            Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, cantidad, costo_movimiento) VALUES (@id, 1, @c, 5, 10)", "@id", id, "@c", codigo)
            Using pantalla As New Movimientos
                Consultar(pantalla, New Date(2001, 8, 1), New Date(2001, 8, 31), codigo, "btnActualizar")
                Assert.Equal(id, CInt(Tabla(pantalla, "gcDocumentos").Rows.Cast(Of DataRow).Single()("idkardex")))
                Dim linea = Tabla(pantalla, "gcMovimientos").Rows.Cast(Of DataRow).Single()
                Assert.Equal(5D, CDec(linea("entradas")))
                Assert.Equal(10D, CDec(linea("costo_entrada")))
                ' Loads gcDetalle for the document focused in gcDocumentos.
                Ctl(pantalla, "btnVerDocumento").PerformClick()
                Assert.Equal(codigo, Tabla(pantalla, "gcDetalle").Rows(0)("codigo_producto"))
            End Using
        Finally
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @id", "@id", id)
            Ejecutar("DELETE FROM kardex WHERE idkardex = @id", "@id", id)
        End Try
    End Sub

    <Fact>
    Public Sub ListasDeCompensacionesLiquidacionesYLetrasSeLlenanAlAbrir()
        ' The tick count makes the glosa unique to this run.
        Dim glosa = "PRUEBA PF " & Now.Ticks
        Dim idc = CInt(Ejecutar("INSERT INTO compensacion (fecha, glosa, importe, codigo_moneda) VALUES (@f, @g, 10, '01') RETURNING idcompensacion", "@f", Now.Date, "@g", glosa))
        Dim idl = CInt(Ejecutar("INSERT INTO liquidacion (fecha, glosa, importe, codigo_moneda) VALUES (@f, @g, 20, '01') RETURNING idliquidacion", "@f", Now.Date, "@g", glosa))
        Dim idr = CInt(Ejecutar("INSERT INTO credito (fecha, glosa, importe, codigo_moneda) VALUES (@f, @g, 30, '01') RETURNING idcredito", "@f", Now.Date, "@g", glosa))
        Try
            Using compensaciones As New Tran_Compensacion, liquidaciones As New Tran_Liquidacion
                compensaciones.Show()
                ' The compensation list fills on Show, while the settlement list needs its
                ' Actualizar button pressed.
                Assert.Single(Tabla(compensaciones, "GridControl1").Select("idcompensacion = " & idc))
                liquidaciones.Show()
                Pulsar(liquidaciones, "btnActualizar")
                Assert.Single(Tabla(liquidaciones, "GridControl1").Select("idliquidacion = " & idl))
            End Using
            Using letras As New Tran_Documento_Letra_X_Cobrar
                letras.Show()
                Assert.Single(Tabla(letras, "GridControl2").Select("idcredito = " & idr))
            End Using
        Finally
            Ejecutar("DELETE FROM compensacion WHERE idcompensacion = @id", "@id", idc)
            Ejecutar("DELETE FROM liquidacion WHERE idliquidacion = @id", "@id", idl)
            Ejecutar("DELETE FROM credito WHERE idcredito = @id", "@id", idr)
        End Try
    End Sub

    ''' <summary>The line dialog as Tran_Movimiento_Cuenta_Banco_Edit opens it: a line without account is refused; an edited line is written back.</summary>
    <Fact>
    Public Sub LineaNoRegistradaDeBancoSeGrabaEnSuBE()
        ' A new dialog with an empty line has no account, so Grabar must not set Tag to "1".
        Using nueva As New Tran_Movimiento_Cuenta_Banco_No_Registrado
            nueva.Show()
            Ctl(nueva, "btnGrabar").PerformClick()
            Assert.NotEqual("1", nueva.Tag)
        End Using
        Dim dlg As New Tran_Movimiento_Cuenta_Banco_No_Registrado
        dlg.Ingreso_Egreso = "E"
        ' The line is filled before Show, so the dialog opens with an existing line to edit.
        dlg.BE.Cuenta = "1212" : dlg.BE.Fecha_Emision = New Date(2020, 5, 4) : dlg.BE.Importe = 50 : dlg.BE.DH = "D" : dlg.BE.Glosa = "PAGO"
        dlg.Show()
        ' Only the amount changes; the other fields must come back as they were set.
        Ctl(dlg, "txtImporte").EditValue = 75
        Ctl(dlg, "btnGrabar").PerformClick()
        Assert.Equal("1", dlg.Tag)
        Assert.Equal("1212", dlg.BE.Cuenta)
        ' The account's name is looked up for 1212 when the line is saved.
        Assert.Equal("FACTURAS POR COBRAR EMITIDAS EN CARTERA", dlg.BE.Cuenta_Nombre)
        Assert.Equal("PAGO", dlg.BE.Glosa)
        Assert.Equal(75D, dlg.BE.Importe)
        Assert.Equal(New Date(2020, 5, 4), dlg.BE.Fecha_Emision)
    End Sub

    <Fact>
    Public Sub RecepcionDeCompraAbreElDocumentoGuardado()
        Dim id = CInt(Ejecutar("INSERT INTO documentos_recepcion_cabecera (codigo_documento, documento, fecha_emision, fecha_vencimiento, fecha_recepcion, codigo_moneda, glosa) " &
                               "VALUES ('01', 'F001-123', @f, @f, @f, '01', 'COMPRA PRUEBA') RETURNING codigo_recepcion", "@f", New Date(2021, 2, 3)))
        Try
            Using pantalla As New Tran_Documento_Recepcion_Compra_Edit
                pantalla.Id_Registro = id
                pantalla.Show()
                Assert.Equal("COMPRA PRUEBA", Ctl(pantalla, "txtGlosa").EditValue)
                ' The screen shows only the number part of the stored document "F001-123".
                Assert.Equal("123", Ctl(pantalla, "txtNumeroDocumento").EditValue)
                Assert.Contains("# " & id, pantalla.Text)
            End Using
        Finally
            Ejecutar("DELETE FROM documentos_recepcion_cabecera WHERE codigo_recepcion = @id", "@id", id)
        End Try
    End Sub

    ''' <summary>Cuentas de familias (322), Editar on a category: its saved accounts show, though each is in the plan once a year.</summary>
    <Fact>
    Public Sub CuentasDeUnaCategoriaSeVenAlEditar()
        Using F As New FamiliaCategoriaCuentasEdit
            F.Id_Registro = "1"
            F.Show()
            ' The join matches both the account and idplancontable, because an account appears in
            ' the plan once for each year.
            Assert.Equal(Ejecutar("SELECT p.descripcion FROM familia_categoria f JOIN plan_contable p ON p.cuenta = f.cuenta_venta AND p.idplancontable = f.idplancontable WHERE f.idcategoria = 1"),
                         Ctl(F, "cboCuentaVenta").popTexto.EditValue)
        End Using
    End Sub

    ''' <summary>The settlement's line dialog: a line with a deposit (Con Deposito) chooses its bank account, and hands it back.</summary>
    <Fact>
    Public Sub LineaDeLiquidacionConDepositoEligeSuCuentaDeBanco()
        Using F As New Tran_Liquidacion_No_Registrado
            F.Show()
            ' "S" marks the line as carrying a deposit, which must enable the bank account box.
            Ctl(F, "chIngreso").EditValue = "S"
            Assert.True(Ctl(F, "cbBancoCuenta").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ObsolescenciaMuestraElStockYLosDatosDeCadaProducto()
        Using pantalla As New Obsolescencia
            pantalla.Show()
            Terminado(Ctl(pantalla, "hiloDatos"))
            ' Takes the first product that has a category; other tests create products without
            ' one.
            Dim fila = Tabla(pantalla, "gcPrincipal").Rows.Cast(Of DataRow).First(Function(r) Not IsDBNull(r("CATEGORIA")))   ' a product of a family: other tests make products without one
            ' Current stock for the row's warehouse is read through Kardex_BL and compared with
            ' the screen's figure.
            Dim stock = New TelviZo.BusinessLogic.Kardex_BL().StockActual("R", fila("IDALMACEN")).Select("codigo_producto = '" & CStr(fila("CODIGO_PRODUCTO")) & "'")(0)("stock")
            Assert.Equal(CDec(stock), CDec(fila("STOCK_ACTUAL")))
            Assert.Equal(Ejecutar("SELECT categoria FROM producto WHERE codigo_producto = @c", "@c", fila("CODIGO_PRODUCTO")), fila("CATEGORIA"))
        End Using
    End Sub

End Class
