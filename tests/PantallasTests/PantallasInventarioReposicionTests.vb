Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>Inventory and replenishment screens: the kardex by warehouse, the product picker, the fabric/supplies requirement,
''' the transformation, the transfers' exits and the kardex recalculation, on products and documents the test makes.</summary>
Public Class PantallasInventarioReposicionTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>A product of its own (active, unit 01); with Ingreso, an entry of 10 units worth 50 in warehouse 1 on that date.</summary>
    Private Shared Function Producto(Optional Ingreso As Date = Nothing) As String
        Dim p = "I59" & Now.Ticks
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_estado) VALUES (@p, @p, '01', '01')", "@p", p)
        If Ingreso <> Nothing Then Parte(1, True, p, 10, 50, Ingreso)
        Return p
    End Function

    ''' <summary>A warehouse document of one line as the warehouse screens save it (costo_movimiento is the line's total); its id.</summary>
    Private Shared Function Parte(IdAlmacen As Integer, Entrada As Boolean, p As String, Cantidad As Decimal, Total As Decimal, Fecha As Date) As Integer
        Return Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = IdAlmacen, .IdMovimiento = If(Entrada, 1, 2), .Codigo_Documento = If(Entrada, "007", "008"), .Fecha = Fecha,
            .Codigo_Moneda = "01", .Detalles = New List(Of Kardex_BE.DetalleBE) From {New Kardex_BE.DetalleBE With {.Codigo_Producto = p, .Cantidad = Cantidad,
            .Costo_Movimiento = Total, .Costo_MovimientoD = Total / 4}}}, Nothing, Nothing, Nothing, Nothing)
    End Function

    ''' <summary>Del a date after the stock came in: the period opens with the balance before it, and the footer's I-S is the closing balance.</summary>
    <Fact>
    Public Sub KardexDelPeriodoEmpiezaEnElSaldoAnterior()
        Dim p = Producto(Today.AddDays(-40))
        Parte(1, False, p, 4, 20, Now)
        Using pantalla As New KardexAlmacen
            pantalla.Show()
            Ctl(pantalla, "cbAlmacen").EditValue = 1
            Ctl(pantalla, "deFechaInicio").EditValue = Today
            Ctl(pantalla, "busProducto").Codigo = p
            pantalla.actualizar_inicio()
            pantalla.actualizar_fin()
            Dim filas = CType(Ctl(pantalla, "gcPrincipal").DataSource, DataTable)
            Assert.Equal({10D, 6D}, filas.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("saldo"))))
            Assert.Equal({50D, 30D}, filas.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("costo"))))
            Assert.Equal(6D, CDec(filas.Compute("SUM(campo_calculado)", "")))
            ' With no product picked every product is listed, and each one's balance starts from its own rows.
            Ctl(pantalla, "busProducto").Limpiar()
            pantalla.actualizar_inicio()
            pantalla.actualizar_fin()
            filas = CType(Ctl(pantalla, "gcPrincipal").DataSource, DataTable)
            Assert.Equal({10D, 6D}, filas.Select("codigo = '" & p & "'").Select(Function(r) CDec(r("saldo"))))
        End Using
    End Sub

    ''' <summary>Plantillas (413) offers the Kardex's kind by its name; the layout that Nuevo opens (RPTKardexAlmacen's) and Grabar saves is the one
    ''' that KardexAlmacen (233)'s Imprimir previews with its rows (it was saved under 5058, and 233 reads 5022).</summary>
    <Fact>
    Public Sub PlantillaDelKardexEsLaQueImprimeElKardex()
        Dim p = Producto(Now.AddMinutes(-1))
        General.TB_Estados = Estado_BL.Listar_Todos()
        Try
            Using lista As New Man_Plantilla
                lista.Show()
                Dim tipos = CType(Ctl(lista, "cbPlantilla").Properties.DataSource, DataTable)
                Ctl(lista, "cbPlantilla").EditValue = tipos.Select("plantilla = 'KARDEX POR ALMACEN VALORIZADO'").Single()("idplantilla")
                lista.Nuevo()
                Dim pantalla = Application.OpenForms.OfType(Of Man_Plantilla_Edit).Single()
                Ctl(pantalla, "XrDesignPanel1").Report.DisplayName = "KARDEX T185"   ' renamed in the designer: the preview's title names the layout loaded
                Ctl(pantalla, "txtPlantilla").EditValue = "KARDEX T185"
                pantalla.Grabar()
            End Using
            Using pantalla As New KardexAlmacen
                pantalla.Show()
                Ctl(pantalla, "cbAlmacen").EditValue = 1
                Ctl(pantalla, "busProducto").Codigo = p
                pantalla.actualizar_inicio()
                pantalla.actualizar_fin()
                pantalla.imprimir()
                Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "KARDEX T185")
                Assert.Contains(p, vista.Controls.OfType(Of TextBox).Single().Text)
                vista.Close()
            End Using
        Finally
            Ejecutar("DELETE FROM plantilla WHERE plantilla = 'KARDEX T185'")
        End Try
    End Sub

    ''' <summary>The picker of a warehouse document shows the unit cost of the product's last costed line there, in soles and dollars.</summary>
    <Fact>
    Public Sub SelectorDeProductosMuestraElUltimoCostoUnitario()
        Dim p = Producto(Now.AddMinutes(-2))
        Parte(1, True, p, 2, 0, Now.AddMinutes(-1))
        Using pantalla As New ProductosInvetarios With {.Idalmacen = 1, .Entrada_salida = "E"}
            pantalla.Show()
            Ctl(pantalla, "txtFlitro").EditValue = p
            pantalla.Actualizar()
            Esperar(Function() Ctl(pantalla, "gcProductos").DataSource IsNot Nothing)
            Dim fila = CType(Ctl(pantalla, "gcProductos").DataSource, DataTable).Select("codigo_producto = '" & p & "'").Single()
            Assert.Equal(5D, CDec(fila("costo_movimiento")))
            Assert.Equal(1.25D, CDec(fila("costo_movimientod")))
        End Using
    End Sub

    ''' <summary>Requerimientos de Telas - Suministros > Nuevo: the CD is offered as the origin, and a supplies requirement of two lines to the store saves;
    ''' reopened it is still a transfer and saves again; its list names the store it goes to, and it stays approved, as Nuevo saved it.</summary>
    <Fact>
    Public Sub RequerimientoDeSuministrosDesdeElCDSeGraba()
        Dim glosa = "AVIOS " & Now.Ticks
        ' a unit of each in the origin the CD offers (CD SUMINISTROS), whose stock the lines are checked against
        For Each p In {"1000100001", "1000100002"} : Parte(511, True, p, 1, 10, Now) : Next
        Confirmando(Sub()
                        Using pantalla As New Tran_Requerimiento_Kardex_Edit_TRF
                            pantalla.Id_Registro = 0
                            pantalla.Show()
                            Ctl(pantalla, "busDocumento").Codigo = "RQ"
                            Ctl(pantalla, "busAreaTrabajo").Codigo = "02"
                            Ctl(pantalla, "cboTRF").EditValue = 3
                            Ctl(pantalla, "cboLocalOrigen").Codigo = "1"
                            Ctl(pantalla, "cboLocalDestino").Codigo = "2"
                            Ctl(pantalla, "txtComentario").EditValue = glosa
                            Ctl(pantalla, "rbTansf").Checked = True
                            Lineas(pantalla, 1, "1000100001", "1000100002")
                            pantalla.Grabar()
                        End Using
                    End Sub)
        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM requerimiento_kardex_detalle d JOIN requerimiento_kardex c ON c.idrequerimiento = d.idrequerimiento " &
                                      "WHERE c.obs = @g AND c.idlocal_origen = 1 AND c.idalmacen_origen = 511 AND c.idalmacen_destino = 2", "@g", glosa)))
        ' Editar [F2]: a transfer still, saved again with only its comment changed.
        Dim id = CInt(Ejecutar("SELECT idrequerimiento FROM requerimiento_kardex WHERE obs = @g", "@g", glosa))
        glosa &= " B"
        Confirmando(Sub()
                        Using pantalla As New Tran_Requerimiento_Kardex_Edit_TRF
                            pantalla.Id_Registro = id
                            pantalla.Show()
                            Assert.True(Ctl(pantalla, "rbTansf").Checked)
                            Ctl(pantalla, "txtComentario").EditValue = glosa
                            pantalla.Grabar()
                        End Using
                    End Sub)
        Assert.Equal(2, CInt(Ejecutar("SELECT idalmacen_destino FROM requerimiento_kardex WHERE obs = @g", "@g", glosa)))
        ' Aprobar [F7] in its list: another user is refused; the requirement was saved approved.
        Dim Aprobado = Function() CStr(Ejecutar("SELECT COALESCE(flag_aprobado, 'N') FROM requerimiento_kardex WHERE obs = @g", "@g", glosa))
        Dim usuario = System.Configuration.ConfigurationManager.AppSettings("usuario_id"), destino = ""
        Dim Aprobar = Sub(quien As String)
                          System.Configuration.ConfigurationManager.AppSettings.Set("usuario_id", quien)
                          General.TB_Estados = Estado_BL.Listar_Todos()
                          Confirmando(Sub()
                                          Using pantalla As New Tran_Requerimiento_Kardex_TRF
                                              pantalla.Show()
                                              Dim vista = Ctl(pantalla, "GridView1")
                                              Esperar(Function() vista.RowCount > 0 AndAlso Ctl(pantalla, "btnAprobar").Enabled)
                                              vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CStr(vista.GetRowCellValue(i, "obs")) = glosa)
                                              destino = CStr(vista.GetFocusedRowCellValue("local_destino"))
                                              pantalla.Aprobar()
                                          End Using
                                      End Sub, "CONFORME")
                      End Sub
        Try
            Aprobar("VENTAS")
            Assert.Equal("TIENDA PRINCIPAL", destino)
            Assert.Equal("S", Aprobado())
        Finally
            System.Configuration.ConfigurationManager.AppSettings.Set("usuario_id", usuario)
        End Try
    End Sub

    ''' <summary>A new transformation brings no service lines (an approved order's open service line stays out), and its exit document keeps the
    ''' series typed in its header and values each line at the consumed cost.</summary>
    <Fact>
    Public Sub TransformacionNuevaSinServiciosAjenosYSalidaConSerieYCosto()
        ' an approved order with a service line open to transformations
        Dim orden = CInt(Ejecutar("WITH o AS (INSERT INTO compras_orden_cabecera (idpersona, fecha_emision, codigo_moneda, codigo_estado) VALUES (2, @f, '01', '25') RETURNING idorden) " &
                                  "INSERT INTO compras_orden_detalle (idorden, secuencia, codigo_producto, cantidad, precio_unitario, importe_total, flag_inventario) " &
                                  "SELECT idorden, 1, 'SERV', 6, 840, 5040, 'N' FROM o RETURNING idorden", "@f", Now))
        Try
            Dim p = Producto(), nuevo = Producto()
            Dim glosa = "TRANSFORMACION " & Now.Ticks
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, AddressOf Cabecera
                Confirmando(Sub()
                                t.Start()
                                Using pantalla As New TransformacionesEdit With {.Idtransformacion = 0, .Padre = New Transformaciones}
                                    pantalla.Show()
                                    Dim campo = Function(n As String) CType(GetType(TransformacionesEdit).GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), DataTable)
                                    Assert.Equal(0, campo("TBServicios").Rows.Count)
                                    Ctl(pantalla, "cboAlmacen").EditValue = 1
                                    Ctl(pantalla, "txtObs").EditValue = glosa
                                    Dim s = campo("TBSalida").NewRow(), e = campo("TBIngreso").NewRow()
                                    s("codigo_producto") = p : s("codigo_unimed") = "01" : s("cantidad") = 4 : s("costo") = 5 : s("importe_total") = 20
                                    e("codigo_producto") = nuevo : e("codigo_unimed") = "01" : e("cantidad") = 4
                                    campo("TBSalida").Rows.Add(s)
                                    campo("TBIngreso").Rows.Add(e)
                                    pantalla.guardar()
                                End Using
                            End Sub)
            End Using
            Dim id = CInt(Ejecutar("SELECT idtransformacion FROM transformacion WHERE obs = @g", "@g", glosa))
            Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM transformacion_detalle WHERE idtransformacion = @t AND flag_servicio = 'S'", "@t", id)))
            Assert.Equal(1, CInt(Ejecutar("SELECT k.numero_serie FROM kardex k JOIN transformacion t ON t.idkardex_salida = k.idkardex WHERE t.idtransformacion = @t", "@t", id)))
            Assert.Equal(20D, CDec(Ejecutar("SELECT d.costo_movimiento FROM detalle_kardex d JOIN transformacion t ON t.idkardex_salida = d.idkardex WHERE t.idtransformacion = @t", "@t", id)))
        Finally
            ' the order is the test's own: its open service line is left to no other transformation
            Ejecutar("DELETE FROM compras_orden_detalle WHERE idorden = @o", "@o", orden)
            Ejecutar("DELETE FROM compras_orden_cabecera WHERE idorden = @o", "@o", orden)
        End Try
    End Sub

    ''' <summary>The header dialog of the transformation's warehouse document (CabeceraGuias), answered with series 1, number 900001.</summary>
    Private Shared Sub Cabecera(s As Object, e As EventArgs)
        For Each f In Application.OpenForms.OfType(Of CabeceraGuias).ToList()
            Ctl(f, "txtSerie").EditValue = 1
            Ctl(f, "txtNumero").EditValue = 900001
            Ctl(f, "cboMovimiento").EditValue = 10
            Ctl(f, "cboPersona").EditValue = 2
            f.Aceptar()
        Next
    End Sub

    ''' <summary>Aprobar of a saved transformation (consumed 2 and 3 at 10.00, produced 5): its entry comes in at the consumed cost shared over the
    ''' produced quantity, 50.00 at 10.00 (it came in at 0).</summary>
    <Fact>
    Public Sub TransformacionAprobadaEntraAlCostoConsumido()
        Dim nuevo = Producto()
        Dim id = New Transformaciones_BL().nuevo(New TransformacionesBE With {.Idalmacen = 1, .Fecha_emision = Now, .Tipo_cambio = 3.75D, .Detalles = {
            New TransformacionesBE.DetalleBE With {.Secuencia = 1, .Codigo_producto = nuevo, .Entrada_salida = "E", .Cantidad = 5},
            New TransformacionesBE.DetalleBE With {.Secuencia = 2, .Codigo_producto = Producto(), .Entrada_salida = "S", .Cantidad = 2, .Costo_unitario = 10},
            New TransformacionesBE.DetalleBE With {.Secuencia = 3, .Codigo_producto = Producto(), .Entrada_salida = "S", .Cantidad = 3, .Costo_unitario = 10}}.ToList()})
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, AddressOf Cabecera
            Confirmando(Sub()
                            t.Start()
                            Using pantalla As New TransformacionesEdit With {.Idtransformacion = id, .Padre = New Transformaciones}
                                pantalla.Show()
                                pantalla.aprobar()
                            End Using
                        End Sub)
        End Using
        Assert.Equal({50D, 10D}, {"costo_movimiento", "precio_unitario"}.Select(Function(c) CDec(Ejecutar("SELECT d." & c & " FROM detalle_kardex d " &
            "JOIN transformacion t ON t.idkardex_entrada = d.idkardex WHERE t.idtransformacion = @t", "@t", id))))
    End Sub

    ''' <summary>Aprobar of a saved transformation producing 0.4 from 5 consumed at 10.00: its entry comes in at 50.00, 125.00 a unit (the
    ''' produced quantity was summed as a whole number, 0, and the approval failed dividing by it).</summary>
    <Fact>
    Public Sub TransformacionDeCantidadFraccionariaSeApruebaAlCostoConsumido()
        Dim id = New Transformaciones_BL().nuevo(New TransformacionesBE With {.Idalmacen = 1, .Fecha_emision = Now, .Tipo_cambio = 3.75D, .Detalles = {
            New TransformacionesBE.DetalleBE With {.Secuencia = 1, .Codigo_producto = Producto(), .Entrada_salida = "E", .Cantidad = 0.4D},
            New TransformacionesBE.DetalleBE With {.Secuencia = 2, .Codigo_producto = Producto(), .Entrada_salida = "S", .Cantidad = 5, .Costo_unitario = 10}}.ToList()})
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, AddressOf Cabecera
            Confirmando(Sub()
                            t.Start()
                            Using pantalla As New TransformacionesEdit With {.Idtransformacion = id, .Padre = New Transformaciones}
                                pantalla.Show()
                                pantalla.aprobar()
                            End Using
                        End Sub)
        End Using
        Assert.Equal({50D, 125D}, {"costo_movimiento", "precio_unitario"}.Select(Function(c) CDec(Ejecutar("SELECT d." & c & " FROM detalle_kardex d " &
            "JOIN transformacion t ON t.idkardex_entrada = d.idkardex WHERE t.idtransformacion = @t", "@t", id))))
    End Sub

    ''' <summary>Aprobar answered Sí whose entry document header is closed with Salir posts no entry and leaves the transformation unapproved.</summary>
    <Fact>
    Public Sub TransformacionSinCabeceraDeIngresoNoSeAprueba()
        Dim id = New Transformaciones_BL().nuevo(New TransformacionesBE With {.Idalmacen = 1, .Fecha_emision = Now, .Tipo_cambio = 3.75D, .Detalles = {
            New TransformacionesBE.DetalleBE With {.Secuencia = 1, .Codigo_producto = Producto(), .Entrada_salida = "E", .Cantidad = 5},
            New TransformacionesBE.DetalleBE With {.Secuencia = 2, .Codigo_producto = Producto(), .Entrada_salida = "S", .Cantidad = 5, .Costo_unitario = 10}}.ToList()})
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub() Application.OpenForms.OfType(Of CabeceraGuias).ToList().ForEach(Sub(f) f.Close())
            Confirmando(Sub()
                            t.Start()
                            Using pantalla As New TransformacionesEdit With {.Idtransformacion = id, .Padre = New Transformaciones}
                                pantalla.Show()
                                pantalla.aprobar()
                            End Using
                        End Sub)
        End Using
        Assert.Equal("N|0", CStr(Ejecutar("SELECT flag_aprobacion || '|' || COALESCE(idkardex_entrada, 0) FROM transformacion WHERE idtransformacion = @t", "@t", id)))
    End Sub

    ''' <summary>The list shows a saved transformation not yet approved (state 06) in process, as its edit screen reads it, not as the shared
    ''' state 06's PAGADO.</summary>
    <Fact>
    Public Sub TransformacionGuardadaSeListaEnProceso()
        Dim id = New Transformaciones_BL().nuevo(New TransformacionesBE With {.Idalmacen = 1, .Fecha_emision = Now, .Tipo_cambio = 3.75D, .Detalles = {
            New TransformacionesBE.DetalleBE With {.Secuencia = 1, .Codigo_producto = "1000100001", .Entrada_salida = "S", .Cantidad = 1}}.ToList()})
        Try
            Using pantalla As New Transformaciones
                pantalla.Show()
                Dim fila = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("idtransformacion = " & id)(0)
                Assert.Equal("EN PROCESO", CStr(fila("estado")))
            End Using
        Finally
            Ejecutar("DELETE FROM transformacion_detalle WHERE idtransformacion = @t", "@t", id)
            Ejecutar("DELETE FROM transformacion WHERE idtransformacion = @t", "@t", id)
        End Try
    End Sub

    ''' <summary>Aceptar of the transformation's order lines (VisorDetelleOrden, Buscar Servicio) pressed while the lines still load does not
    ''' fail, and the lines, once loaded, are shown.</summary>
    <Fact>
    Public Sub AceptarDelVisorDeOrdenesMientrasCargaNoFalla()
        Using visor As New VisorDetelleOrden
            visor.Show()
            Ctl(visor, "btnAceptar").PerformClick()
            Terminado(Ctl(visor, "BackgroundWorker1"))
            Assert.IsType(Of DataTable)(Ctl(visor, "gcProductos").DataSource)
        End Using
    End Sub

    ''' <summary>Nuevo Salida on a type 1 transfer (Transferencias, TransferenciasTiendas) and on a type 2 one (DevolucionCD) writes its exit with the
    ''' warehouse transfer's exit movement.</summary>
    <Fact>
    Public Sub SalidaDeTransferenciaTipo1Y2LlevaMovimiento()
        For Each caso In {New Tuple(Of Form, Integer)(New TransferenciasTiendas, 1), New Tuple(Of Form, Integer)(New DevolucionCD, 2)}
            Dim id = Despacho(caso.Item1, caso.Item2, "1000100001")
            Assert.Equal(3, CInt(Ejecutar("SELECT idmovimiento FROM kardex WHERE idreposicion = @r AND tipo_movimiento = 'S'", "@r", id)))
        Next
    End Sub

    ''' <summary>TransferenciasTiendas > Anular, confirmed, annuls the transfer focused (05): it gave the business layer a column the list lacks.</summary>
    <Fact>
    Public Sub AnularUnaTransferenciaDeLaTiendaLaAnula()
        Dim id = CInt(Ejecutar("INSERT INTO reposicion_cabecera (idalmacen_origen, idalmacen_destino, codigo_estado, fecha_emision, idtipo, glosa) " &
                               "VALUES (1, 2, '01', @f, 1, 'PRUEBA I59') RETURNING idreposicion", "@f", Now))
        Ejecutar("INSERT INTO reposicion_detalle (idreposicion, iditem, codigo_producto, cantidad) VALUES (@r, 1, '1000100001', 1)", "@r", id)
        Try
            Using pantalla As New TransferenciasTiendas
                pantalla.Show()
                Terminado(Ctl(pantalla, "hiloDatos"))
                Ctl(pantalla, "gcPrincipal").DataSource = Reposiciones_BL.transferenciaPorTienda(Today, Today, 1, "a.idreposicion = " & id)
                Confirmando(Sub() pantalla.anular())
                Terminado(Ctl(pantalla, "hiloDatos"))
            End Using
            Assert.Equal("05", Ejecutar("SELECT codigo_estado FROM reposicion_cabecera WHERE idreposicion = @r", "@r", id))
        Finally
            Ejecutar("DELETE FROM reposicion_detalle WHERE idreposicion = @r", "@r", id)
            Ejecutar("DELETE FROM reposicion_cabecera WHERE idreposicion = @r", "@r", id)
        End Try
    End Sub

    ''' <summary>DevolucionCD: a click on the grid while the list is loading loads the lines, and their end leaves Actualizar and Buscar
    ''' locked until the list's own end, so neither can start the busy list worker again.</summary>
    <Fact>
    Public Sub DevolucionCDDetalleNoLiberaLosBotonesMientrasCargaLaLista()
        Using pantalla As New DevolucionCD, espera As New Threading.ManualResetEventSlim(False)
            Dim lista = DirectCast(Ctl(pantalla, "hiloDatos"), System.ComponentModel.BackgroundWorker)
            ' the list's load is held running until the lines have loaded
            AddHandler lista.DoWork, Sub() espera.Wait(60000)
            pantalla.Show()
            Assert.True(lista.IsBusy)
            pantalla.detalle()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Assert.False(Ctl(pantalla, "btnActualizar").Enabled)
            Assert.False(Ctl(pantalla, "btnBuscar").Enabled)
            espera.Set()
            Terminado(lista)
            Assert.True(Ctl(pantalla, "btnActualizar").Enabled)
        End Using
    End Sub

    ''' <summary>Transferencias (264): a unit dispatched from ALMACEN PRINCIPAL, received in Recepción de Partes de Salida (210, which opens its
    ''' parte in ParteEdit), is in ALMACEN TIENDA at the origin's average cost.</summary>
    <Fact>
    Public Sub TransferenciaDespachadaYRecepcionadaEntraAlAlmacenDestino()
        Dim p = Producto(Today.AddDays(-1))
        Dim id = Despacho(New TransferenciasTiendas, 1, p)
        Using edicion As New ParteEdit With {.IdRegistro = CInt(Ejecutar("SELECT idkardex FROM kardex WHERE idreposicion = @r AND tipo_movimiento = 'S'", "@r", id)),
            .Codigo_Documento = "008", .Flag_Recepcion = True, .origenForm = 2}
            edicion.Show()
            Confirmando(Sub() Ctl(edicion, "btnRepcepcionar").PerformClick(), "RECIBIDO CONFORME")
        End Using
        Assert.Equal({1D, 5D}, {Kardex_BL.buscarStock(p, 2), Kardex_BL.buscarCostoPorProducto(p, 2)})
    End Sub

    ''' <summary>A transfer of the type of a unit of the product from ALMACEN PRINCIPAL to ALMACEN TIENDA, dispatched in the screen (Nuevo Salida
    ''' after its dispatch, TransferenciaTiendaEdit, hands back the line), answered Sí; its id.</summary>
    Private Shared Function Despacho(pantalla As Form, tipo As Integer, p As String) As Integer
        Dim id = CInt(Ejecutar("INSERT INTO reposicion_cabecera (idalmacen_origen, idalmacen_destino, codigo_estado, fecha_emision, idtipo, glosa) " &
                               "VALUES (1, 2, '09', @f, @t, 'PRUEBA I59') RETURNING idreposicion", "@f", Now, "@t", tipo))
        Ejecutar("INSERT INTO reposicion_detalle (idreposicion, iditem, codigo_producto, cantidad) VALUES (@r, 1, @p, 1)", "@r", id, "@p", p)
        Using pantalla
            pantalla.Show()
            ' the list's own load first, which would bind its table over the one set below
            Esperar(Function() Ctl(pantalla, "gcPrincipal").DataSource IsNot Nothing)
            Ctl(pantalla, "deFechaInicio").EditValue = Today
            Ctl(pantalla, "deFechaFin").EditValue = Today
            Ctl(pantalla, "gcPrincipal").DataSource = Reposiciones_BL.transferenciaPorTienda(Today, Today, 1, "a.idreposicion = " & id)
            ' the lines its dispatch (TransferenciaTiendaEdit) hands back, one unit dispatched
            Dim lineas = Reposiciones_BL.Listar_Todos_Detalle(id)
            lineas.Columns.Add("por_despachar", GetType(Decimal))
            lineas.Columns.Add("codigo_unimed")
            lineas.Rows(0)("por_despachar") = 1D
            lineas.Rows(0)("codigo_unimed") = "01"
            pantalla.GetType().GetField("TBTemp", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, lineas)
            Confirmando(Sub() CallByName(pantalla, "recepcionar", CallType.Method))
        End Using
        Return id
    End Function

    ''' <summary>Recalcular Stock of a warehouse values each exit of its products at the average cost of the entries before it.</summary>
    <Fact>
    Public Sub RecalcularStockValoraLasSalidasDelAlmacen()
        ' a warehouse of the test's own, whose products are only the test's
        Ejecutar("INSERT INTO almacen (almacen, idsucursal) SELECT 'ALMACEN RECALCULO I59', 1 WHERE NOT EXISTS (SELECT 1 FROM almacen WHERE almacen = 'ALMACEN RECALCULO I59')")
        Dim almacen = CInt(Ejecutar("SELECT MIN(idalmacen) FROM almacen WHERE almacen = 'ALMACEN RECALCULO I59'"))
        Dim p = Producto()
        Parte(almacen, True, p, 10, 50, Now.AddMinutes(-2))
        Dim salida = Parte(almacen, False, p, 4, 0, Now.AddMinutes(-1))
        Confirmando(Sub()
                        Using pantalla As New Recalcularkardex
                            pantalla.Show()
                            Ctl(pantalla, "cbAlmacen").EditValue = almacen
                            pantalla.proceso2()
                            Esperar(Function() pantalla.IsDisposed OrElse Not pantalla.Visible)
                        End Using
                    End Sub)
        Assert.Equal(20D, CDec(Ejecutar("SELECT costo_movimiento FROM detalle_kardex WHERE idkardex = @k", "@k", salida)))
    End Sub

    ''' <summary>Importar Reposiciones, type 1: a workbook in the screen's template (Local Origen, Local Destino, sku, cantidad) asking 12 of a product
    ''' the CD has 10 of, imported and processed, gives a transfer for the destination store whose line has 10 assigned.</summary>
    <Fact>
    Public Sub ImportarReposicionesDeSuPlantillaGrabaLaTransferencia()
        Dim p = Producto(Today.AddDays(-1))
        Assert.Equal("2 2 1 12 10", Reposicion(1, p))
    End Sub

    ''' <summary>Type 3 (ALMACEN PRINCIPAL A DINAMICO) assigns the stock of the CD's warehouse it ships from: 10 of the 12 asked.</summary>
    <Fact>
    Public Sub ImportarReposicionesTipo3AsignaElStockDelAlmacenDelCD()
        Dim p = Producto(Today.AddDays(-1))
        Assert.Equal("2 1 3 12 10", Reposicion(3, p))
    End Sub

    ''' <summary>Importar Reposiciones, type 1: a sheet asking p for the store 001 from the CD (12, it has 10) and from another store (5, it has none)
    ''' assigns each row its own origin's stock: 10 and 0 (the other store's empty stock, shared out last, left both rows 0).</summary>
    <Fact>
    Public Sub ImportarReposicionesDeDosOrigenesAsignaElStockDeCadaUno()
        Dim p = Producto(Today.AddDays(-1)), origen = "I" & (Now.Ticks Mod 100000000)
        Ejecutar("INSERT INTO reposicion_local (codigo, local, abreviado, idalmacen, idempresa, idsucursal) VALUES (@c, @c, @c, 2, 1, 1)", "@c", origen)
        Try
            Assert.Equal("2 2 1 12 10;2 2 1 5 0", String.Join(";", Reposicion(1, p, OtroOrigen:=origen).Split(";"c).OrderBy(Function(l) l)))
        Finally
            Ejecutar("DELETE FROM reposicion_local WHERE codigo = @c", "@c", origen)
        End Try
    End Sub

    ''' <summary>Importar Reposiciones, type 1: Procesar of a sheet whose row has no quantity (the stock check fails on it) says so in a
    ''' Procesar Transferencias error before the screen closes (it closed saying nothing).</summary>
    <Fact>
    Public Sub ImportarReposicionesQueFallaLoDiceAlCerrar()
        Dim tb As New DataTable, dicho = ""
        For Each c In {"codigo", "local_origen", "sku", "cantidad"} : tb.Columns.Add(c) : Next
        tb.Rows.Add("001", "999", Producto(Today.AddDays(-1)), Nothing)
        Using pantalla As New ReposicionesImportar2, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                       dicho = f.Text : f.DialogResult = DialogResult.OK
                                   Next
                               End Sub
            pantalla.Show()
            Ctl(pantalla, "cboTipoTransferencia").EditValue = 1
            Ctl(pantalla, "PivotGridControl1").DataSource = tb
            pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
            t.Start()
            Confirmando(Sub() Ctl(pantalla, "btnProcesar").PerformClick())
            Esperar(Function() pantalla.IsDisposed OrElse Not pantalla.Visible)
        End Using
        Assert.Equal("Procesar Transferencias", dicho)
    End Sub

    ''' <summary>Niveles Stock por tienda (252): Recalcular while its query still runs starts no recalculation, and the query ends filling the grid
    ''' (Sí to it started one, whose end started the busy query again, which threw).</summary>
    <Fact>
    Public Sub NivelesStockTiendaNoRecalculaMientrasConsulta()
        Using pantalla As New NivelesStockTienda, espera As New Threading.ManualResetEvent(False), t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   ' Sí to the confirmation (Util.confirmacion).
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                       f.DialogResult = DialogResult.Yes
                                   Next
                               End Sub
            pantalla.Show()
            Dim consulta As System.ComponentModel.BackgroundWorker = Ctl(pantalla, "hiloDatos"), recalculo As System.ComponentModel.BackgroundWorker = Ctl(pantalla, "BackgroundWorker1")
            AddHandler consulta.DoWork, Sub() espera.WaitOne()   ' a query that takes its time
            Ctl(pantalla, "cboMarcas").EditValue = "1"
            pantalla.actualizar()
            t.Start()
            pantalla.recalcular()
            Dim recalculando = recalculo.IsBusy
            Terminado(recalculo)
            espera.Set()
            Terminado(consulta)
            Assert.False(recalculando)
            Assert.NotNull(Ctl(pantalla, "gcPrincipal").DataSource)
        End Using
    End Sub

    ''' <summary>Niveles Stock por tienda: while Recalcular runs over the grid's rows, the grid takes no filter or sort from the user, and it
    ''' takes them again when it ends (it stayed open, so the rows could change under the loop).</summary>
    <Fact>
    Public Sub NivelesStockTiendaNoDejaCambiarLaGrillaMientrasRecalcula()
        Using pantalla As New NivelesStockTienda, espera As New Threading.ManualResetEvent(False), t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                       f.DialogResult = DialogResult.Yes
                                   Next
                               End Sub
            pantalla.Show()
            Dim recalculo As System.ComponentModel.BackgroundWorker = Ctl(pantalla, "BackgroundWorker1"), grilla As Control = Ctl(pantalla, "gcPrincipal")
            AddHandler recalculo.DoWork, Sub() espera.WaitOne()   ' a recalculation that takes its time
            Ctl(pantalla, "cboMarcas").EditValue = "1"   ' its end lists again
            t.Start()
            pantalla.recalcular()
            Dim abierta = grilla.Enabled
            espera.Set()
            Terminado(recalculo)
            Terminado(Ctl(pantalla, "hiloDatos"))
            Assert.False(abierta)
            Assert.True(grilla.Enabled)
        End Using
    End Sub

    ''' <summary>Transferencias (263), Nuevo, type 1: a sheet of its template (Local Origen, Local Destino, sku, cantidad, caja, trf. origen)
    ''' asking 12 of a product the CD has 10 of gives a transfer for the store with 10 assigned (the import gave no local_destino, trf_origen
    ''' nor idcategoria, so nothing was written).</summary>
    <Fact>
    Public Sub TransferenciasImportaSuPlantillaYGrabaLaTransferencia()
        Dim p = Producto(Today.AddDays(-1))
        Assert.Equal("2 1 1 12 10", Reposicion(1, p, New ReposicionesImportar))
    End Sub

    ''' <summary>Transferencias, Nuevo, type 1: a sheet asking p for the store 001 from the CD (12) and from another store (5) gives a transfer
    ''' from each origin with its own line (each had the lines of both, 17).</summary>
    <Fact>
    Public Sub TransferenciasDeDosOrigenesLlevaCadaUnaSuLinea()
        Dim p = Producto(Today.AddDays(-1)), origen = "I" & (Now.Ticks Mod 100000000)
        Ejecutar("INSERT INTO reposicion_local (codigo, local, abreviado, idalmacen, idempresa, idsucursal) VALUES (@c, @c, @c, 2, 1, 1)", "@c", origen)
        Try
            Assert.Equal("2 1 1 12 10;2 2 1 5 0", String.Join(";", Reposicion(1, p, New ReposicionesImportar, origen).Split(";"c).OrderBy(Function(l) l)))
        Finally
            Ejecutar("DELETE FROM reposicion_local WHERE codigo = @c", "@c", origen)
        End Try
    End Sub

    ''' <summary>The CD (999) asks 12 of p for the store 001 in the screen's template, imported and processed as a transfer of the type given
    ''' in Importar Reposiciones, or in the screen given (Transferencias, whose template adds caja and trf. origen);
    ''' the transfers of p written: local, origin warehouse, type, quantity asked and assigned.</summary>
    Private Shared Function Reposicion(tipo As Integer, p As String, Optional Transferencias As Form = Nothing, Optional OtroOrigen As String = Nothing) As String
        Dim hoja = IO.Path.Combine(IO.Path.GetTempPath(), p & ".xlsx")
        Dim plantilla As New DataTable
        For Each c In {"Local Origen", "Local Destino", "sku", "cantidad", "caja", "trf. origen"}.Take(If(Transferencias Is Nothing, 4, 6)) : plantilla.Columns.Add(c) : Next
        plantilla.Rows.Add({"999", "001", p, "12", "1", Nothing}.Take(plantilla.Columns.Count).ToArray())
        If OtroOrigen IsNot Nothing Then plantilla.Rows.Add({OtroOrigen, "001", p, "5", "1", Nothing}.Take(plantilla.Columns.Count).ToArray())   ' 5 more from another store
        Using g As New DevExpress.XtraGrid.GridControl With {.MainView = New DevExpress.XtraGrid.Views.Grid.GridView, .DataSource = plantilla}
            g.ExportToXlsx(hoja)
        End Using
        ' the import dialog's Abrir, and the file typed into the file dialog it opens
        Dim abierto = False
        Dim importar As EventHandler = Sub(s, e)
                                           For Each f In Application.OpenForms.OfType(Of ImportarTransferencias).Where(Function(x) Not abierto).ToList()
                                               abierto = True
                                               f.Abrir()
                                               f.Aceptar()
                                               If f.Tag <> "1" Then f.Salir()
                                           Next
                                           For Each m In Application.OpenForms.OfType(Of MensajeSimple).ToList() : m.Aceptar(True) : Next   ' Transferencias' end
                                       End Sub
        Dim archivo As EventHandler = Sub(s, e)
                                          For Each f In Application.OpenForms.OfType(Of ImportarTransferencias).ToList()
                                              Dim d As FileDialog = Ctl(f, "OpenFileDialog1")
                                              Dim campo = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(d)
                                              If Not CType(campo("form"), Form).Visible Then Continue For
                                              CType(campo("fileNameComboBox"), ComboBox).Text = hoja
                                              CType(campo("openSaveButton"), Button).PerformClick()
                                          Next
                                      End Sub
        Using t1 As New Timer With {.Interval = 200}, t2 As New Timer With {.Interval = 200}
            AddHandler t1.Tick, importar
            AddHandler t2.Tick, archivo
            t1.Start() : t2.Start()
            Using pantalla As Form = If(Transferencias, New ReposicionesImportar2)
                pantalla.Show()
                Ctl(pantalla, "cboTipoTransferencia").EditValue = tipo
                CObj(pantalla).Importar()
                Confirmando(Sub() Ctl(pantalla, "btnProcesar").PerformClick())
                Esperar(Function() pantalla.IsDisposed OrElse Not pantalla.Visible)
            End Using
        End Using
        IO.File.Delete(hoja)
        Return Convert.ToString(Ejecutar("SELECT string_agg(c.idlocal || ' ' || c.idalmacen_origen || ' ' || c.idtipo || ' ' || CAST(d.cantidad AS int) || ' ' || CAST(d.cantidad_asignada AS int), ';') " &
                                         "FROM reposicion_detalle d JOIN reposicion_cabecera c ON c.idreposicion = d.idreposicion WHERE d.codigo_producto = @p", "@p", p))
    End Function

    ''' <summary>Parametro Maximo > Editar (Man_ParametroMax_Edit with the row's store and product) with a new maximum and Grabar: the
    ''' stored minimum comes in with the record and is saved back (its field stayed empty, so the save was refused).</summary>
    <Fact>
    Public Sub ParametroMaximoEditadoConservaSuMinimo()
        Const borrar = "DELETE FROM parametro_maximo WHERE idlocal = 11 AND codigo_producto = '1000100001'"
        Ejecutar(borrar)
        Ejecutar("INSERT INTO parametro_maximo (idlocal, codigo_producto, parametro_maximo, parametro_minimo) VALUES (11, '1000100001', 20, 5)")
        Try
            Using pantalla As New Man_ParametroMax_Edit With {.Id_Local = 11, .Codigo_Producto = "1000100001"}
                pantalla.Show()
                Ctl(pantalla, "txtParametroMaximo").EditValue = "30"
                pantalla.Grabar()
            End Using
            Assert.Equal("30/5", Ejecutar("SELECT CAST(parametro_maximo AS int) || '/' || CAST(parametro_minimo AS int) FROM parametro_maximo WHERE idlocal = 11 AND codigo_producto = '1000100001'"))
        Finally
            Ejecutar(borrar)
        End Try
    End Sub

    ''' <summary>Importar Reposiciones > Plantilla writes the template's columns, not those of the transfer list its grid was designed with.</summary>
    <Fact>
    Public Sub PlantillaDeImportarReposicionesLlevaSusColumnas()
        IO.Directory.CreateDirectory("C:/Torberio-ERP/TRF")   ' the folder where Mono writes the code's C:\Torberio-ERP\TRF\ files
        IO.File.Delete("C:/Torberio-ERP/TRF/Plantilla_Transferencias.xls")
        Using pantalla As New ReposicionesImportar2
            pantalla.Show()
            Try
                Ctl(pantalla, "btnPlantilla").PerformClick()
            Catch ex As System.ComponentModel.Win32Exception   ' opening the sheet written (README: Process.Start of a document under Mono)
            End Try
        End Using
        Assert.Contains(">Local Origen<", IO.File.ReadAllText("C:/Torberio-ERP/TRF/Plantilla_Transferencias.xls"))
    End Sub

    ''' <summary>Separacion de Stock > Editar of a separation saved with no purchase order, two Agregar (a product each, picked in the product
    ''' list they open) and Guardar: the separation keeps its line and the two added. Despachos: a dispatch reopened (PrepararDespachoEdit) gives
    ''' its line's SKU as a new line has it, the barcode.</summary>
    <Fact>
    Public Sub SeparacionEditadaConDosAgregarSeGrabaYDespachoReabiertoDaElCodigoDeBarras()
        Dim p = {Producto(), Producto(Now.AddMinutes(-1)), Producto(Now.AddMinutes(-1))}
        Dim detalle = SeparacionStock_BL.Buscar_Detalle("b.idseparacion = 0")
        Dim r = detalle.NewRow() : r("codigo_producto") = p(0) : r("cantidad") = 1 : detalle.Rows.Add(r)
        Dim BE As New SeparacionStock_BE With {.IDSEPARACION_TIPO = 1, .GLOSA = "EDITAR I59"}
        Assert.True(SeparacionStock_BL.Nuevo(BE, detalle))
        Dim elegidos = 0, editado = False, fallo As Exception = Nothing
        Using t As New Timer With {.Interval = 200}, t2 As New Timer With {.Interval = 200}   ' two: Mono does not tick a timer again while its Tick runs
            ' the product list of each Agregar: the next product searched, ticked with 2 and accepted
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of ProductosInvetarios).Where(Function(x) x.Visible).ToList()
                                       Dim tb = TryCast(Ctl(f, "gcProductos").DataSource, DataTable)
                                       If tb Is Nothing OrElse tb.Select("codigo_producto = '" & p(elegidos + 1) & "'").Length = 0 Then
                                           If CStr(Ctl(f, "txtFlitro").EditValue) <> p(elegidos + 1) Then Ctl(f, "txtFlitro").EditValue = p(elegidos + 1) : f.Actualizar()
                                           Continue For
                                       End If
                                       tb.Select("codigo_producto = '" & p(elegidos + 1) & "'")(0)("ok") = True
                                       tb.Select("codigo_producto = '" & p(elegidos + 1) & "'")(0)("cantidad") = 2D
                                       elegidos += 1
                                       f.Grabar()
                                   Next
                               End Sub
            AddHandler t2.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of SeparacionStock_Edit).Where(Function(x) x.Visible AndAlso Not editado).ToList()
                                        editado = True
                                        Try
                                            Ctl(f, "btnAgregar").PerformClick()
                                            Ctl(f, "btnAgregar").PerformClick()
                                            Ctl(f, "btnGuardar").PerformClick()
                                        Catch ex As Exception
                                            fallo = ex
                                        End Try
                                        f.Close()
                                    Next
                                End Sub
            t.Start() : t2.Start()
            Using pantalla As New SeparacionStock
                pantalla.Show()
                Dim vista = Ctl(pantalla, "gvCabecera")
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "IDSEPARACION")) = BE.IDSEPARACION)
                pantalla.editar()
            End Using
        End Using
        Assert.Null(fallo)
        Assert.Equal(String.Join(" ", p), Ejecutar("SELECT string_agg(codigo_producto, ' ' ORDER BY idsecuencia) FROM separacion_stock_detalle WHERE idseparacion = @s", "@s", BE.IDSEPARACION))
        Dim despacho As New Despachos_BE With {.Fecha = Now, .Glosa = "REABRIR I59", .Detalles = New List(Of Despachos_BE.DetelleBE) From {
            New Despachos_BE.DetelleBE With {.Codigo_producto = "1000100001", .Cantidad = 1}}}
        Assert.True(New Despachos_BL().nuevo(despacho))
        Using pantalla As New PrepararDespachoEdit With {.Iddespacho = despacho.Codigo_despacho}
            pantalla.Show()
            Assert.Equal("7750000000011", CStr(CType(Ctl(pantalla, "gcDespachos").DataSource, DataTable).Rows(0)("codigo_barras")))
        End Using
        Call New Despachos_BL().eliminar(despacho.Codigo_despacho)
    End Sub

    ''' <summary>A dispatch reopened (PrepararDespachoEdit), its quantity box emptied and its line's product scanned again: the line
    ''' counts one more (the empty box was compared with 0 as well, which threw).</summary>
    <Fact>
    Public Sub DespachoConCantidadVaciaSumaUnoAlProductoRepetido()
        Dim despacho As New Despachos_BE With {.Fecha = Now, .Glosa = "CANTIDAD VACIA", .Detalles = New List(Of Despachos_BE.DetelleBE) From {
            New Despachos_BE.DetelleBE With {.Codigo_producto = "1000100001", .Cantidad = 1}}}
        Assert.True(New Despachos_BL().nuevo(despacho))
        Try
            Using pantalla As New PrepararDespachoEdit With {.Iddespacho = despacho.Codigo_despacho}
                pantalla.Show()
                Ctl(pantalla, "txtCantidad").EditValue = ""
                Ctl(pantalla, "cboProducto").Codigo = "1000100001"
                Assert.Equal(2D, CDec(CType(Ctl(pantalla, "gcDespachos").DataSource, DataTable).Rows(0)("cantidad")))
            End Using
        Finally
            Call New Despachos_BL().eliminar(despacho.Codigo_despacho)
        End Try
    End Sub

    ''' <summary>Separaciones (SeparacionesEdit), a new one: Agregar of a product picked with 2 in the product list, and Agregar of the same product
    ''' again with 2, leaves one line of the product with 4.</summary>
    <Fact>
    Public Sub UnProductoAgregadoDosVecesAUnaSeparacionSumaLasCantidades()
        Const codigo = "3000100001"
        Using t As New Timer With {.Interval = 200}
            ' the product list of each Agregar: the product searched, ticked with 2 and accepted
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of ProductosInvetarios).Where(Function(x) x.Visible).ToList()
                                       Dim tb = TryCast(Ctl(f, "gcProductos").DataSource, DataTable)
                                       If tb Is Nothing OrElse tb.Select("codigo_producto = '" & codigo & "'").Length = 0 Then
                                           If CStr(Ctl(f, "txtFlitro").EditValue) <> codigo Then Ctl(f, "txtFlitro").EditValue = codigo : f.Actualizar()
                                           Continue For
                                       End If
                                       tb.Select("codigo_producto = '" & codigo & "'")(0)("ok") = True
                                       tb.Select("codigo_producto = '" & codigo & "'")(0)("cantidad") = 2D
                                       f.Grabar()
                                   Next
                               End Sub
            t.Start()
            Using pantalla As New SeparacionesEdit
                pantalla.Show()
                Ctl(pantalla, "cboAlmacen").EditValue = 1
                pantalla.producto()
                pantalla.producto()
                Dim lineas = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & codigo & "'")
                Assert.Equal(4D, CDec(lineas.Single()("cantidad")))
            End Using
        End Using
    End Sub

    ''' <summary>MaestroRepo's Clonar Tienda gives the source store's set-up to the stores ticked for the brand, not to a store of another
    ''' brand left ticked in MaestroRepo's store list.</summary>
    <Fact>
    Public Sub ClonarTiendaSoloLlegaALasTiendasDeLaMarca()
        Dim t = 900000 + CInt(Now.Ticks Mod 99999)
        Dim tiendas As New DataTable
        tiendas.Columns.Add("IDLOCAL", GetType(Integer)) : tiendas.Columns.Add("LOCAL") : tiendas.Columns.Add("codigo_marca", GetType(Integer)) : tiendas.Columns.Add("ok", GetType(Boolean))
        tiendas.Rows.Add(2, "ORIGEN", 1, True) : tiendas.Rows.Add(9001, "DESTINO", 1, False) : tiendas.Rows.Add(9002, "OTRA MARCA", 2, True)
        Try
            Using dialogo As New MaestroRepoClonarTienda With {.TBTiendaOrigen = tiendas.Copy(), .TBTiendaDestino = tiendas.Copy(), .iditem_temporada = t, .codigo_marca_producto = 1}
                dialogo.Show()
                Ctl(dialogo, "cbTienda").EditValue = 2
                CType(Ctl(dialogo, "gcTienda").DataSource, DataTable).Select("IDLOCAL = 9001")(0)("ok") = True
                dialogo.guardar()
                Assert.Equal(1, dialogo.Tag)
            End Using
            Assert.Equal("2,9001", Ejecutar("SELECT string_agg(CAST(idlocal AS varchar), ',' ORDER BY idlocal) FROM reposicion_repo_local WHERE iditem_temporada = @t", "@t", t))
        Finally
            Ejecutar("DELETE FROM reposicion_repo_local WHERE iditem_temporada = @t", "@t", t)
        End Try
    End Sub

End Class
