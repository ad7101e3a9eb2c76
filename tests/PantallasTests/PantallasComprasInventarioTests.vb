Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>The purchase order and goods entry screens, opened as their lists open them.</summary>
Public Class PantallasComprasInventarioTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>A new order (Tran_Orden_Compra > Nuevo) holds the day's dollar rate that Validar_Cabecera asks for, and the period's withholding rate.</summary>
    <Fact>
    Public Sub OrdenNuevaTomaElTipoDeCambioDelDia()
        Using pantalla As New Tran_Orden_Compra_Edit
            pantalla.Id_Registro = 0
            pantalla.Show()
            Dim BE = CType(GetType(Tran_Orden_Compra_Edit).GetField("BE", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), Compra_Orden_BE)
            Assert.NotEqual(0D, BE.Tipo_Cambio)
            Assert.Equal(Tipo_Cambio_BL.Obtener_TC_Venta("02", Today), BE.Tipo_Cambio)
            ' The withholding rate of the period, which the order saves as a number.
            Assert.Equal(Parametro_BL.Obtener_Variable(Now.Year, Now.Month, "tasa_retencion_igv"), CDec(Ctl(pantalla, "txtPorcRetencion").EditValue))
        End Using
    End Sub

    ''' <summary>Editar on a saved order shows its area (a cost centre) and requester, which Grabar asks for; the list shows the area's name.
    ''' A line saved with no delivery date of its own (none picked in the products dialog) goes into the order Grabar saves.</summary>
    <Fact>
    Public Sub OrdenEditadaTraeAreaYSolicitante()
        Dim orden As New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D,
            .area_trabajo = "1", .Solicitante = "ADMIN", .Local_Exterior = "L", .Detalles = New List(Of Compra_Orden_BE.DetalleBE) From {New Compra_Orden_BE.DetalleBE With {
                .Codigo_Producto = "1000100001", .Descripcion_Articulo = "JEAN CLASICO AZUL 30", .Marca = "", .Obs = "", .Cantidad = 1, .Precio_Unitario = 25, .Precio_Total = 25,
                .Codigo_UniMed = "01", .idalmacen = 1}}}
        Dim id = Compra_Orden_BL.Nuevo(orden, Nothing, Nothing)
        Assert.Equal("CENTROS DE COSTO GENERALES", Compra_Orden_BL.Listar_Todos_Cabecera(Nothing, Nothing, "a.idorden = " & id).Rows(0)("area_trabajo"))
        Using pantalla As New Tran_Orden_Compra_Edit
            pantalla.Id_Registro = id
            pantalla.Show()
            Assert.Equal("1", CStr(Ctl(pantalla, "cboAreaTrabajo").Codigo))
            Assert.Equal("ADMIN", CStr(Ctl(pantalla, "busUsuario").Codigo))
            Assert.True(pantalla.Grabar_Orden_Compra())
        End Using
    End Sub

    ''' <summary>Editar on an order whose prices include IGV 18, with a taxed line of 118 and an exempt one of 50: the tax is backed out
    ''' of the taxed line only, so the subtotal is 100 and the tax 18.</summary>
    <Fact>
    Public Sub OrdenConIGVIncluidoNoGravaLaLineaInafecta()
        Dim orden As New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D,
            .area_trabajo = "1", .Solicitante = "ADMIN", .Local_Exterior = "L", .Incluye_Impuesto = "S", .Porc_Impuesto = 18, .Detalles = New List(Of Compra_Orden_BE.DetalleBE)}
        orden.Detalles.Add(New Compra_Orden_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Descripcion_Articulo = "JEAN CLASICO AZUL 30", .Flag_Inafecto = "N", .Marca = "", .Obs = "", .Cantidad = 1, .Precio_Unitario = 118, .Precio_Total = 118, .Codigo_UniMed = "01", .idalmacen = 1})
        orden.Detalles.Add(New Compra_Orden_BE.DetalleBE With {.Codigo_Producto = "1000100002", .Descripcion_Articulo = "JEAN CLASICO NEGRO 32", .Flag_Inafecto = "S", .Marca = "", .Obs = "", .Cantidad = 1, .Precio_Unitario = 50, .Precio_Total = 50, .Codigo_UniMed = "01", .idalmacen = 1})
        Using pantalla As New Tran_Orden_Compra_Edit With {.Id_Registro = Compra_Orden_BL.Nuevo(orden, Nothing, Nothing)}
            pantalla.Show()
            Assert.Equal(100D, CDec(Ctl(pantalla, "txtSubTotal").EditValue))
            Assert.Equal(18D, CDec(Ctl(pantalla, "txtImpuesto").EditValue))
        End Using
    End Sub

    ''' <summary>Editar on an attended order (state 10): Grabar is off, as for an annulled or approved one.</summary>
    <Fact>
    Public Sub OrdenAtendidaNoSeGrabaDeNuevo()
        Dim orden As New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D,
            .area_trabajo = "1", .Solicitante = "ADMIN", .Local_Exterior = "L", .Detalles = New List(Of Compra_Orden_BE.DetalleBE) From {New Compra_Orden_BE.DetalleBE With {
                .Codigo_Producto = "1000100001", .Descripcion_Articulo = "JEAN CLASICO AZUL 30", .Marca = "", .Obs = "", .Cantidad = 1, .Precio_Unitario = 25, .Precio_Total = 25,
                .Codigo_UniMed = "01", .idalmacen = 1}}}
        Dim id = Compra_Orden_BL.Nuevo(orden, Nothing, Nothing)
        Ejecutar("UPDATE compras_orden_cabecera SET codigo_estado = '10' WHERE idorden = @id", "@id", id)
        Using pantalla As New Tran_Orden_Compra_Edit With {.Id_Registro = id}
            pantalla.Show()
            Assert.False(Ctl(pantalla, "btnGrabar").Enabled)
        End Using
    End Sub

    ''' <summary>Editar on an order of two lines, Imprimir: the approval route (Compra_Orden_BL.rutaAprobacion, sorted by secuencia) is read
    ''' and the order previews both lines through its type's layout (a foreign one, Orden_Compra_Internacional 5063).</summary>
    <Fact>
    Public Sub OrdenDeDosLineasSeImprime()
        Dim orden As New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D,
            .area_trabajo = "1", .Solicitante = "ADMIN", .Local_Exterior = "E", .Detalles = New List(Of Compra_Orden_BE.DetalleBE)}
        For Each p In {({"1000100001", "JEAN CLASICO AZUL 30"}), ({"1000100002", "JEAN CLASICO NEGRO 32"})}
            orden.Detalles.Add(New Compra_Orden_BE.DetalleBE With {.Codigo_Producto = p(0), .Descripcion_Articulo = p(1), .Marca = "", .Obs = "", .Cantidad = 2, .Precio_Unitario = 25, .Precio_Total = 50, .Codigo_UniMed = "01", .idalmacen = 1})
        Next
        Dim id = Compra_Orden_BL.Nuevo(orden, Nothing, Nothing)
        Using pantalla As New Tran_Orden_Compra_Edit With {.Id_Registro = id}
            pantalla.Show()
            pantalla.Imprimir("N")
            Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "Orden de compra")
            Assert.Contains("JEAN CLASICO AZUL 30", vista.Controls.OfType(Of TextBox).Single().Text)
            Assert.Contains("JEAN CLASICO NEGRO 32", vista.Controls.OfType(Of TextBox).Single().Text)
            vista.Close()
        End Using
    End Sub

    ''' <summary>An order of two lines sent to its approval route (VENTAS required), Imprimir: the print shows the route's approver through the
    ''' report's own layout (a local order's Orden_Compra 5009, made in Plantillas) and through the seeded foreign one (5063).</summary>
    <Fact>
    Public Sub OrdenEnviadaAAprobacionImprimeSuAprobador()
        Dim orden As New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D,
            .area_trabajo = "1", .Solicitante = "ADMIN", .Local_Exterior = "L", .Detalles = New List(Of Compra_Orden_BE.DetalleBE)}
        For Each p In {({"1000100001", "JEAN CLASICO AZUL 30"}), ({"1000100002", "JEAN CLASICO NEGRO 32"})}
            orden.Detalles.Add(New Compra_Orden_BE.DetalleBE With {.Codigo_Producto = p(0), .Descripcion_Articulo = p(1), .Marca = "", .Obs = "", .Cantidad = 2, .Precio_Unitario = 25, .Precio_Total = 50, .Codigo_UniMed = "01", .idalmacen = 1})
        Next
        Dim id = Compra_Orden_BL.Nuevo(orden, Nothing, Nothing)
        Dim ruta As New DataTable
        ruta.Columns.Add("codigo_usuario") : ruta.Columns.Add("requerido") : ruta.Columns.Add("nivel")
        ruta.Rows.Add("VENTAS", "S", 1)
        Assert.True(Compra_Orden_BL.envioAprobacionMultiple("013", id, 1, 0, ruta))
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the list of templates colours its rows by them
        Try
            Using lista As New Man_Plantilla
                lista.Show()
                Ctl(lista, "cbPlantilla").EditValue = General.ePlantilla.Orden_Compra
                lista.Nuevo()
                Dim plantilla = Application.OpenForms.OfType(Of Man_Plantilla_Edit).Single()
                Ctl(plantilla, "txtPlantilla").EditValue = "ORDEN T207"
                plantilla.Grabar()
            End Using
            Using pantalla As New Tran_Orden_Compra_Edit With {.Id_Registro = id}
                pantalla.Show()
                For Each tipo In {"L", "E"}
                    Ctl(pantalla, "rgLocalExterior").EditValue = tipo
                    pantalla.Imprimir("N")
                    Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "Orden de compra")
                    Assert.Contains("USUARIO DE VENTAS", vista.Controls.OfType(Of TextBox).Single().Text)
                    vista.Close()
                Next
            End Using
        Finally
            Ejecutar("DELETE FROM plantilla WHERE plantilla = 'ORDEN T207'")
        End Try
    End Sub

    ''' <summary>A supplier's orders (Tran_Orden_Compra_List, as the packing list opens it) with Ocultar Atendidos ticked and Ocultar Anulados
    ''' not: the attended order (10) is hidden and the pending one listed (the attended filter was dropped, so all the supplier's orders showed).</summary>
    <Fact>
    Public Sub OrdenesDelProveedorOcultanLasAtendidas()
        Dim nueva = Function() Compra_Orden_BL.Nuevo(New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today, .Codigo_Moneda = "01",
            .Tipo_Cambio = 3.75D, .Local_Exterior = "L", .Detalles = New List(Of Compra_Orden_BE.DetalleBE) From {New Compra_Orden_BE.DetalleBE With {
                .Codigo_Producto = "1000100001", .Descripcion_Articulo = "JEAN CLASICO AZUL 30", .Cantidad = 1, .Precio_Unitario = 25, .Precio_Total = 25, .Codigo_UniMed = "01", .idalmacen = 1}}}, Nothing, Nothing)
        Dim atendida = nueva(), pendiente = nueva()
        Assert.True(Compra_Orden_BL.cambiaEstadoOC(atendida, 0, "10", "ATENDIDO", ""))
        General.TB_Estados = Estado_BL.Listar_Todos()
        Using pantalla As New Tran_Orden_Compra_List With {.IdProveedor = 2}
            pantalla.Show()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Ctl(pantalla, "chkFiltarAtendidos").EditValue = True
            pantalla.Actualizar()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Dim tb = DirectCast(Ctl(pantalla, "GridControl2").DataSource, DataTable)
            Assert.Empty(tb.Select("idorden=" & atendida))
            Assert.Single(tb.Select("idorden=" & pendiente))
        End Using
    End Sub

    ''' <summary>Solicitudes > Nuevo with two picked products: the lines keep their purchase code, and the request Grabar saves
    ''' (no state given) is listed among the pending ones with both lines.</summary>
    <Fact>
    Public Sub SolicitudDeDosLineasSeGrabaYSeLista()
        Dim elegidos As New DataTable
        For Each c In {"codigo_producto", "producto", "flag_inafecto", "codigo_unimed", "codigo_compra"} : elegidos.Columns.Add(c) : Next
        elegidos.Columns.Add("saldo", GetType(Decimal))
        elegidos.Rows.Add("1000100001", "JEAN CLASICO AZUL 30", "N", "01", "PD-1000100001", -3D)
        elegidos.Rows.Add("1000100002", "JEAN CLASICO NEGRO 32", "N", "01", "PD-1000100002", 4D)
        Using pantalla As New Tran_Solicitud_Edit
            pantalla.Id_Registro = 0
            pantalla.Filas = elegidos.Select()
            pantalla.Show()
            pantalla.Grabar_Solicitud()
            Dim id = Compra_Solicitud_BL.Nuevo(CType(GetType(Tran_Solicitud_Edit).GetField("BE", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla), Compra_Solicitud_BE), Nothing)
            Assert.Single(Compra_Solicitud_BL.Listar_Todos_Cabecera(Nothing, Nothing, "ISNULL(a.flag_aprobado,'N')<>'S' AND a.codigo_estado<>'05'").Select("idsolicitud=" & id))
            Assert.Equal({"PD-1000100001", "PD-1000100002"}, Compra_Solicitud_BL.Listar_Todos_Detalles(id).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codigo_compra"))))
        End Using
    End Sub

    ''' <summary>Solicitudes > Nuevo, a product picked with a delivery date of its own (the product picker's F. Entrega): the request's line is
    ''' saved with that date, not the header's.</summary>
    <Fact>
    Public Sub LineaDeSolicitudGuardaLaFechaDeEntregaElegida()
        Dim fecha = Today.AddDays(9)
        Using pantalla As New Tran_Solicitud_Edit With {.Id_Registro = 0}, t As New Timer With {.Interval = 200}
            ' The picker: warehouse, date and product searched, then the product found ticked with its quantity, Aceptar.
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of Tran_Productos_Edit).ToList()
                                       Dim productos As DataTable = Ctl(f, "gcProductos").DataSource
                                       If CStr(Ctl(f, "txtFlitro").EditValue) <> "1000100001" Then
                                           Ctl(f, "cboAlmacen").Codigo = "1" : Ctl(f, "deFechaEntrega").EditValue = fecha : Ctl(f, "txtFlitro").EditValue = "1000100001"
                                           Ctl(f, "btnBuscar").PerformClick()
                                       ElseIf productos IsNot Nothing AndAlso productos.Rows.Count > 0 AndAlso Not Ctl(f, "BackgroundWorker1").IsBusy Then
                                           productos.Rows(0)("ok") = True : productos.Rows(0)("cantidad") = 2D
                                           f.Grabar()
                                       End If
                                   Next
                               End Sub
            pantalla.Show()
            t.Start()
            pantalla.Producto()
            t.Stop()
            Confirmando(AddressOf pantalla.Grabar)
            Assert.Equal(fecha, CDate(Compra_Solicitud_BL.Listar_Todos_Detalles(pantalla.Id_Registro).Rows(0)("fecha_entrega")))
        End Using
    End Sub

    ''' <summary>Parte de Entrada Directa > Generar Parte de Entrada: the order's pending line comes into the entry, in the
    ''' order's warehouse, each caption on its field's row.</summary>
    <Fact>
    Public Sub ParteDeEntradaCargaLaLineaPendienteDeLaOrden()
        Dim producto = "E" & Now.Ticks
        Dim orden As New Compra_Orden_BE With {.IdPersona = 2, .Fecha_Emision = Today, .Fecha_Entrega = Today, .Codigo_Moneda = "01", .Tipo_Cambio = 3.75D,
            .Detalles = New List(Of Compra_Orden_BE.DetalleBE) From {New Compra_Orden_BE.DetalleBE With {.Codigo_Producto = producto, .Cantidad = 10, .Cantidad_Atendida = 4,
                .Precio_Unitario = 3, .Precio_Total = 30, .Codigo_UniMed = "01", .idalmacen = 1}}}
        Dim id = Compra_Orden_BL.Nuevo(orden, Nothing, Nothing)
        Using pantalla As New ParteEdit
            pantalla.IdRegistro = 0
            pantalla.Codigo_Documento = "007"
            pantalla.IdOrden = id
            pantalla.Show()
            Dim fila = Assert.Single(CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Cast(Of DataRow))
            Assert.Equal(producto, fila("codigo_producto"))
            Assert.Equal(6D, CDec(fila("cantidad")))
            Assert.Equal(id, CInt(fila("idorden")))
            Assert.Equal(18D, CDec(fila("costo_movimiento")))
            Assert.Equal(1, CInt(Ctl(pantalla, "cbAlmacen").EditValue))
            For Each par In {({"LabelControl1", "cbAlmacen"}), ({"LabelControl3", "cbMovimiento"}), ({"LabelControl7", "deFechaEmision"}), ({"LabelControl5", "txtObs"})}
                Dim etiqueta As Control = Ctl(pantalla, par(0)), campo As Control = Ctl(pantalla, par(1))
                Assert.True(Math.Abs(etiqueta.Top - campo.Top) < 8 AndAlso etiqueta.Left < campo.Left AndAlso Not etiqueta.Text.StartsWith("Label"), par(0))
            Next
        End Using
    End Sub

    ''' <summary>Requerimientos > Nuevo: the RQ document's series of the branch is offered, and a requirement of two lines is saved under it;
    ''' the series moves on to its number, which the next requirement follows.</summary>
    <Fact>
    Public Sub RequerimientoDeDosLineasSeGrabaConLaSerieDelDocumento()
        Dim glosa = "REQUERIMIENTO " & Now.Ticks
        Using pantalla As New Tran_Requerimiento_Kardex_Edit
            pantalla.Id_Registro = 0
            pantalla.Show()
            Ctl(pantalla, "busDocumento").Codigo = "RQ"
            Ctl(pantalla, "busAreaTrabajo").Codigo = "02"
            Ctl(pantalla, "busAlmacen").Codigo = "1"
            Ctl(pantalla, "cboProveedores").Codigo = "2"
            Ctl(pantalla, "txtComentario").EditValue = glosa
            Lineas(pantalla, 2, "1000100001", "1000100002")
            Confirmando(AddressOf pantalla.Grabar)
        End Using
        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM requerimiento_kardex_detalle d JOIN requerimiento_kardex c ON c.idrequerimiento = d.idrequerimiento " &
                                      "WHERE c.obs = @g AND c.codigo_documento = 'RQ' AND c.numero_serie = 1", "@g", glosa)))
        Assert.Equal(CInt(Ejecutar("SELECT numero_documento FROM requerimiento_kardex WHERE obs = @g", "@g", glosa)),
                     CInt(Ejecutar("SELECT numero_actual FROM documento_serie WHERE codigo_documento = 'RQ' AND numero_serie = 1")))
    End Sub

    ''' <summary>Requerimientos (215, its menu row): Editar on a pending requirement between warehouses opens it in the transfer editor
    ''' (Tran_Requerimiento_Kardex_Edit_TRF); none opened and the error went unhandled.</summary>
    <Fact>
    Public Sub RequerimientoEntreAlmacenesSeEditaEnElEditorDeTransferencias()
        Dim id = Requerimiento_Kardex_BL.Nuevo(New Requerimiento_Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "RQ", .Area_Trabajo = "LOGISTICA", .Obs = "ENTRE ALMACENES",
            .IdAlmacen_origen = 1, .IdAlmacen_destino = 2, .Detalles = New List(Of Requerimiento_Kardex_BE.DetalleBE)({New Requerimiento_Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 2}})})
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the list colours its rows by them
        Try
            Using principal As New Principal
                principal.Show()
                Dim lista As Tran_Requerimiento_Kardex = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "Tran_Requerimiento_Kardex"))
                Terminado(Ctl(lista, "BackgroundWorker1"))
                Dim vista = Ctl(lista, "GridView1")
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idrequerimiento")) = id)
                lista.Editar()
                Assert.IsType(Of Tran_Requerimiento_Kardex_Edit_TRF)(Application.OpenForms.Cast(Of Form).Single(Function(f) CStr(f.Tag) = "REQUERIMIENTO-KARDEX-" & id))
            End Using
        Finally
            Ejecutar("UPDATE requerimiento_kardex SET codigo_estado = '05' WHERE idrequerimiento = @i", "@i", id)
        End Try
    End Sub

    ''' <summary>The Mov. Internos edit form ParteEditMovInternos_BK under Talratro (credential 111), which prices a line by its whole store units:
    ''' 12 units of unit 05 (12 to a store unit) costing 120.00 are priced 120.00 (one whole unit was priced 0).</summary>
    <Fact>
    Public Sub MovInternosBKPreciaUnaUnidadDeAlmacenEntera()
        Dim credencial = General.CredencialSistema
        General.CredencialSistema = General.eCredencial.Talratro
        Try
            Using pantalla As New ParteEditMovInternos_BK With {.IdRegistro = 0, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 1}
                pantalla.Show()
                Dim tabla = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable), r = tabla.NewRow()
                r("codigo_producto") = "1000100001" : r("codigo_unimed") = "05" : r("cantidad") = 12D : r("costo_movimiento") = 120D
                tabla.Rows.Add(r)
                pantalla.Actualizar("1000100001")
                Assert.Equal(120D, CDec(r("precio_unitario")))
            End Using
        Finally
            General.CredencialSistema = credencial
        End Try
    End Sub

    ''' <summary>Solicitudes > Aprobar [F7] on a saved request: confirmed, the comment typed in its own dialog approves it
    ''' with that comment.</summary>
    <Fact>
    Public Sub SolicitudSeApruebaConElComentarioEscrito()
        Dim id = Compra_Solicitud_BL.Nuevo(New Compra_Solicitud_BE With {.Fecha_Solicitud = Today, .Detalles = New List(Of Compra_Solicitud_BE.DetalleBE) From {
                                           New Compra_Solicitud_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad_Solicitada = 2, .IdAlmacen = 1}}}, Nothing)
        Confirmando(Sub()
                        General.TB_Estados = Estado_BL.Listar_Todos()
                        Using pantalla As New Tran_Solicitud
                            pantalla.Show()
                            Dim vista = Ctl(pantalla, "GridView1"), limite = Now.AddSeconds(30)
                            Do
                                Application.DoEvents()
                            Loop Until (vista.RowCount > 0 AndAlso Ctl(pantalla, "btnNuevo").Enabled) OrElse Now > limite
                            vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idsolicitud")) = id)
                            pantalla.Aprobar()
                        End Using
                    End Sub, "CONFORME")
        Dim BE = Compra_Solicitud_BL.Obtener_Cabecera(id)
        Assert.Equal("S", BE.Flag_Aprobado)
        Assert.Equal("CONFORME", BE.Obs_Aprobado)
    End Sub

    ''' <summary>Solicitudes > Anular of a saved request still pending: confirmed, the request is annulled (05).</summary>
    <Fact>
    Public Sub SolicitudPendienteSeAnulaAlConfirmar()
        Dim id = Compra_Solicitud_BL.Nuevo(New Compra_Solicitud_BE With {.Fecha_Solicitud = Today, .Detalles = New List(Of Compra_Solicitud_BE.DetalleBE) From {
                                           New Compra_Solicitud_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad_Solicitada = 2, .IdAlmacen = 1}}}, Nothing)
        Confirmando(Sub()
                        General.TB_Estados = Estado_BL.Listar_Todos()
                        Using pantalla As New Tran_Solicitud
                            pantalla.Show()
                            Dim vista = Ctl(pantalla, "GridView1"), limite = Now.AddSeconds(30)
                            Do
                                Application.DoEvents()
                            Loop Until (vista.RowCount > 0 AndAlso Ctl(pantalla, "btnNuevo").Enabled) OrElse Now > limite
                            vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idsolicitud")) = id)
                            pantalla.Anular()
                        End Using
                    End Sub)
        Assert.Equal("05", Compra_Solicitud_BL.Obtener_Cabecera(id).Codigo_Estado)
    End Sub

    ''' <summary>Bandeja Aprobación SC: Desaprobar answered Sí whose observation is closed with Salir leaves the request in the tray, not rejected.</summary>
    <Fact>
    Public Sub SolicitudNoSeDesapruebaSinSuObservacion()
        Dim id = Compra_Solicitud_BL.Nuevo(New Compra_Solicitud_BE With {.Fecha_Solicitud = Today, .Detalles = New List(Of Compra_Solicitud_BE.DetalleBE) From {
                                           New Compra_Solicitud_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad_Solicitada = 2, .IdAlmacen = 1}}}, Nothing)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of Motivo_Referencia).ToList()
                                       f.Salir()
                                   Next
                               End Sub
            t.Start()
            Confirmando(Sub()
                            Using pantalla As New bandejaAprobacionSC
                                pantalla.Show()
                                Esperar(Function() Ctl(pantalla, "gcCabecera").DataSource IsNot Nothing)
                                Dim tb = DirectCast(Ctl(pantalla, "gcCabecera").DataSource, DataTable)
                                Ctl(pantalla, "gvCabecera").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idsolicitud = " & id)(0))
                                Ctl(pantalla, "btnDesaprobar").PerformClick()
                            End Using
                        End Sub)
        End Using
        Assert.Single(Compra_Solicitud_BL.aprobacionesPedientesPorUsuario("ADMIN").Select("idsolicitud=" & id))
    End Sub

    ''' <summary>Grupo de Aprobaciones (aprobaciones): Actualizar clicked while the list its opening started still loads, the list loads.</summary>
    <Fact>
    Public Sub GruposDeAprobacionSeListanAunqueActualizarSeRepita()
        Using pantalla As New aprobaciones
            pantalla.Show()
            Ctl(pantalla, "btnActualizar").PerformClick()
            Esperar(Function() Ctl(pantalla, "GridControl1").DataSource IsNot Nothing AndAlso Not Ctl(pantalla, "BackgroundWorker1").IsBusy)
            Assert.True(DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Count > 0)
        End Using
    End Sub

    ''' <summary>Saldo Inicial del Producto (220): a saved balance whose quantity alone is changed (30 at 12.50) is saved with the total cost of the
    ''' new quantity, 375.00 (it kept the old total, 312.50).</summary>
    <Fact>
    Public Sub SaldoInicialConOtraCantidadGuardaSuCostoTotal()
        SaldosIniciales_BL.Nuevo(New SaldosIniciales_BE With {.Codigo_Almacen = "1", .Anio = 2025, .Codigo_Producto = "1000100002", .Fecha_Inicial = New Date(2025, 1, 1),
            .Cantidad = 25, .Costo_MN = 312.5D, .Precio_MN = 12.5D})
        Try
            Using F As New SaldosInicialesEdit With {.Codigo_Almacen = "1", .Anio = 2025, .Codigo_Producto = "1000100002"}
                F.Show()
                Ctl(F, "txtCantidad").EditValue = 30D
                F.Grabar()
            End Using
            Assert.Equal(375D, SaldosIniciales_BL.Obetener("1", 2025, "1000100002").Costo_MN)
        Finally
            Ejecutar("DELETE FROM saldos_iniciales WHERE anio = 2025 AND codigo_producto = '1000100002'")
        End Try
    End Sub

    ''' <summary>Saldo Inicial del Producto (220) under Nordelor, which keeps bottles in boxes: a saved balance of 24 bottles (2 boxes of 12) at
    ''' 24.00 a box opens with its total cost, 48.00.</summary>
    <Fact>
    Public Sub SaldoInicialEnCajasMuestraSuCostoTotal()
        SaldosIniciales_BL.Nuevo(New SaldosIniciales_BE With {.Codigo_Almacen = "1", .Anio = 2025, .Codigo_Producto = "3000100001", .Fecha_Inicial = New Date(2025, 1, 1),
            .Cantidad = 24, .Costo_MN = 48D, .Precio_MN = 24D})
        Dim credencial = General.CredencialSistema
        General.CredencialSistema = General.eCredencial.Nordelor
        Try
            Using F As New SaldosInicialesEdit With {.Codigo_Almacen = "1", .Anio = 2025, .Codigo_Producto = "3000100001"}
                F.Show()
                Assert.Equal(2D, CDec(Ctl(F, "txtCajas").EditValue))
                Assert.Equal(48D, CDec(Ctl(F, "txtCostoTotalSoles").EditValue))
            End Using
        Finally
            General.CredencialSistema = credencial
            Ejecutar("DELETE FROM saldos_iniciales WHERE anio = 2025 AND codigo_producto = '3000100001'")
        End Try
    End Sub

    ''' <summary>Impresión Masiva Documentos (195): the Documento finder (kind ninguno, which two persons' finders share) finds the guide and
    ''' the invoice series; Vista Previa of a range shows its saved guide (skipping the missing number before it) and its saved invoice.</summary>
    <Fact>
    Public Sub ImpresionMasivaMuestraGuiasYFacturasDelRango()
        Dim numero = CInt(Ejecutar("SELECT COALESCE(MAX(numero_documento), 0) + 2 FROM kardex WHERE codigo_documento = '005' AND numero_serie = 1"))
        Dim guia = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "005", .Numero_Serie = 1, .Numero_Documento = numero, .IdMovimiento = 2,
            .Tipo_Persona = 1, .IdPersona = 774, .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 3}})},
            Nothing, Nothing, Nothing, Nothing)
        Dim factura As New Documento_Transaccion_BE With {.Codigo_Documento = "001", .Numero_Serie = 1, .Fecha_Documento = Today, .IdPersona = 774, .Codigo_Moneda = "01",
            .Codigo_ForPag = "003", .Importe_Total = 59, .Detalles = New List(Of Documento_Transaccion_BE.DetalleBE)({
            New Documento_Transaccion_BE.DetalleBE With {.Codigo_Producto = "1000100002", .Cantidad = 1, .Precio_Unitario = 59, .Importe_Total = 59}})}
        Documento_Transaccion_BL.Nuevo(factura, Nothing, Nothing, Nothing, Nothing, Nothing)
        Try
            Using pantalla As New ImpresionMasivaDocumentos
                pantalla.Show()
                For Each caso In {("GUIA", "005", numero - 1, numero, "Guía de remisión", "JEAN CLASICO AZUL 30"),
                                  ("", "001", factura.Numero_Documento, factura.Numero_Documento, "Documento de venta", "JEAN CLASICO NEGRO 32")}
                    If caso.Item1 <> "" Then Ctl(pantalla, "cboDocumento").Buscar(False, caso.Item1) Else Ctl(pantalla, "cboDocumento").Codigo = caso.Item2
                    Assert.Equal(caso.Item2, pantalla.Codigo_documento)
                    Ctl(pantalla, "txtDesde").EditValue = caso.Item3
                    Ctl(pantalla, "txtHasta").EditValue = caso.Item4
                    pantalla.impresion("S")
                    Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = caso.Item5)
                    Assert.Contains(caso.Item6, vista.Controls.OfType(Of TextBox).Single().Text)
                    vista.Close()
                Next
            End Using
        Finally
            Kardex_BL.eliminar(guia)
            Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @t", "@t", factura.IdTransaccion)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @t", "@t", factura.IdTransaccion)
        End Try
    End Sub

    ''' <summary>A saved guide's Imprimir in ParteEdit (Guías Corporativas) shows its lines: they carry producto2, which the guide's print reads.
    ''' A customer without a price list (TORTEVEX, 774) prints too: ParteEdit's finder gives its idlista as 0, which the print compares with 0.
    ''' A transfer's guide (3) asks for its recipient, as a sale's (2) does, and prints it.</summary>
    <Theory>
    <InlineData(15, 2)>
    <InlineData(774, 2)>
    <InlineData(15, 3)>
    Public Sub GuiaGuardadaSeImprimeDesdeParteEdit(cliente As Integer, movimiento As Integer)
        Dim numero = CInt(Ejecutar("SELECT COALESCE(MAX(numero_documento), 0) + 1 FROM kardex WHERE codigo_documento = '005' AND numero_serie = 1"))
        Dim guia = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "005", .Numero_Serie = 1, .Numero_Documento = numero, .IdMovimiento = movimiento,
            .Tipo_Persona = 1, .IdPersona = cliente, .Fecha = Now, .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 3}})},
            Nothing, Nothing, Nothing, Nothing)
        Try
            Using pantalla As New ParteEdit With {.IdRegistro = guia, .Codigo_Documento = "005", .idalmacen = 1, .origenForm = 3}
                pantalla.Show()
                Assert.True(Ctl(pantalla, "busAuxiliar").Visible)
                pantalla.Imprimir("N")
                Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "Guía de remisión")
                Assert.Contains("JEAN CLASICO AZUL 30", vista.Controls.OfType(Of TextBox).Single().Text)
                Assert.Contains(CStr(Ejecutar("SELECT persona FROM persona WHERE idpersona = @p", "@p", cliente)), vista.Controls.OfType(Of TextBox).Single().Text)
                vista.Close()
            End Using
        Finally
            Kardex_BL.eliminar(guia)
        End Try
    End Sub

    ''' <summary>A saved parte's Imprimir in ParteEdit (Partes de Salida) previews its lines with Cantidades, and with Costos their costs and the
    ''' subtotal, IGV and total that the print writes on its last row: Listar_Parte declares them and db/80_plantillas.sql seeds both layouts.</summary>
    <Fact>
    Public Sub ParteGuardadoSeImprimeConCantidadesYCostos()
        Dim parte = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "008", .IdMovimiento = 6, .Codigo_Moneda = "01", .Tipo_Cambio_Almacen = 3.5D, .Fecha = Now,
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Codigo_UniMed = "01", .Partida = "", .Cantidad = 2, .Precio_Unitario = 50, .Costo_Movimiento = 100},
                                                          New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100002", .Codigo_UniMed = "01", .Partida = "", .Cantidad = 1, .Precio_Unitario = 100, .Costo_Movimiento = 100}})},
            Nothing, Nothing, Nothing, Nothing)
        Try
            For Each caso In {(False, "Parte", "JEAN CLASICO NEGRO 32"), (True, "Parte (costos)", "236.00")}
                Using pantalla As New ParteEdit With {.IdRegistro = parte, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 2}, t As New Timer With {.Interval = 200}
                    AddHandler t.Tick, Sub()
                                           For Each f In Application.OpenForms.OfType(Of ParteImprimir).ToList()
                                               Ctl(f, "rgImpresion").EditValue = caso.Item1
                                               f.Grabar()
                                           Next
                                       End Sub
                    t.Start()
                    pantalla.Show()
                    pantalla.Imprimir("N")
                    Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = caso.Item2)
                    Assert.Contains("JEAN CLASICO AZUL 30", vista.Controls.OfType(Of TextBox).Single().Text)
                    Assert.Contains(caso.Item3, vista.Controls.OfType(Of TextBox).Single().Text)
                    vista.Close()
                End Using
            Next
        Finally
            Kardex_BL.eliminar(parte)
        End Try
    End Sub

    ''' <summary>A saved parte opened in ParteEdit (Editar) and saved again after its Fecha box is left untouched keeps its time;
    ''' a date typed in the box is saved.</summary>
    <Fact>
    Public Sub ParteGrabadoDeNuevoGuardaSuHoraOLaFechaTecleada()
        Dim hora = Today.AddHours(9.5)
        Dim parte = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "008", .IdMovimiento = 6, .Codigo_Moneda = "01", .Tipo_Cambio_Almacen = 3.5D, .Fecha = hora,
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Codigo_UniMed = "01", .Partida = "", .Cantidad = 2, .Precio_Unitario = 50, .Costo_Movimiento = 100}})},
            Nothing, Nothing, Nothing, Nothing)
        Try
            For Each caso In {(False, hora), (True, hora.Date.AddDays(-1))}
                Using pantalla As New ParteEdit With {.IdRegistro = parte, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 2}
                    pantalla.Show()
                    Dim fecha = Ctl(pantalla, "deFechaEmision")
                    fecha.Focus()
                    If caso.Item1 Then CType(fecha, Control).Controls.OfType(Of TextBox).Single().Text = caso.Item2.ToString("d")
                    Ctl(pantalla, "GridControl1").Focus()   ' leaving the box commits its text
                    Confirmando(AddressOf pantalla.Grabar)
                End Using
                Assert.Equal(caso.Item2, CDate(Ejecutar("SELECT fecha FROM kardex WHERE idkardex = @k", "@k", parte)))
            Next
        Finally
            Kardex_BL.eliminar(parte)
        End Try
    End Sub

    ''' <summary>Parte de Salida Directa > Generar Parte de Salida on an approved, received requirement of two lines: ParteEdit loads
    ''' their pending quantities, and Grabar saves the lines with the requirement's id and serves them (cantidad_atendida); saved again, it stays so.
    ''' A second parte of the open line with a typed line of the served product serves only the open line.</summary>
    <Fact>
    Public Sub ParteDeSalidaDelRequerimientoCargaSusLineasYLasAtiende()
        Dim req = Requerimiento_Kardex_BL.Nuevo(New Requerimiento_Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "RQ", .Numero_Serie = 1, .Area_Trabajo = "LOGISTICA",
            .Detalles = New List(Of Requerimiento_Kardex_BE.DetalleBE)({New Requerimiento_Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Cantidad = 2},
                                                                       New Requerimiento_Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100002", .Cantidad = 3}})})
        Requerimiento_Kardex_BL.Aprueba(req, 0, "OK")
        Requerimiento_Kardex_BL.Recepciona(req, 0, "OK")
        Dim antes = Errores()
        Using pantalla As New ParteEdit With {.IdRegistro = 0, .Codigo_Documento = "008", .IdRequerimiento = req}
            pantalla.Show()
            Dim filas = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Cast(Of DataRow).ToList()
            Assert.Equal({2D, 3D}, filas.Select(Function(f) CDec(f("cantidad"))))
            filas(1)("cantidad") = 1
            Ctl(pantalla, "cbMovimiento").EditValue = 6
            Confirmando(AddressOf pantalla.Grabar)
            Confirmando(AddressOf pantalla.Grabar)   ' saved again, it reads the requirement's audit id from its lines
        End Using
        Assert.Equal("37", Ejecutar("SELECT codigo_estado FROM requerimiento_kardex WHERE idrequerimiento = @r", "@r", req))   ' PARCIAL ATENDIDO, which Cerrar closes
        Using pantalla As New ParteEdit With {.IdRegistro = 0, .Codigo_Documento = "008", .IdRequerimiento = req}
            pantalla.Show()
            Dim tabla = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable)
            Dim tecleada = tabla.NewRow()
            tecleada.ItemArray = tabla.Rows(0).ItemArray
            tecleada("codigo_producto") = "1000100001"
            tecleada("cantidad") = 5
            tecleada("idrequerimiento") = 0
            tabla.Rows.Add(tecleada)
            Ctl(pantalla, "cbMovimiento").EditValue = 6
            Confirmando(AddressOf pantalla.Grabar)
        End Using
        Assert.Empty(Errores().Except(antes))
        Assert.Equal(3, CInt(Ejecutar("SELECT COUNT(*) FROM detalle_kardex WHERE idrequerimiento = @r", "@r", req)))
        Assert.Equal(5D, CDec(Ejecutar("SELECT SUM(cantidad_atendida) FROM requerimiento_kardex_detalle WHERE idrequerimiento = @r", "@r", req)))
        Assert.Equal("15", Ejecutar("SELECT codigo_estado FROM requerimiento_kardex WHERE idrequerimiento = @r", "@r", req))
    End Sub

    ''' <summary>Recepcion de Partes de Salida (210, its menu row) lists a transfer's parte de salida saved as Partes de Salida saves it; its
    ''' Recepcionar opens the parte in ParteEdit, whose Recepcionar receives it with the comment, and the list no longer offers it.</summary>
    <Fact>
    Public Sub ParteDeTransferenciaSeRecepcionaDesdeSuLista()
        Dim producto = "R" & Now.Ticks
        Dim origen = CInt(Ejecutar("INSERT INTO almacen (almacen, idsucursal) VALUES ('HC RECEPCION ORIGEN', 1) RETURNING idalmacen"))
        Dim destino = CInt(Ejecutar("INSERT INTO almacen (almacen, idsucursal) VALUES ('HC RECEPCION DESTINO', 1) RETURNING idalmacen"))
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_estado) VALUES (@p, @p, '01', '01')", "@p", producto)
        Ejecutar("INSERT INTO almacen_privilegio (idalmacen, codigo_usuario, idmovimiento, flag_r) VALUES (@a, @u, 3, 'S')", "@a", origen, "@u", ConfigurationManager.AppSettings("usuario_id"))
        ' As ParteEdit saves a transfer (movement 3): the exit from the origin and its opposite entry (4) into the destination.
        Dim parte = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = origen, .Codigo_Documento = "008", .IdMovimiento = 3, .Idalmacen_destino = destino, .Codigo_Moneda = "01",
            .Tipo_Cambio_Almacen = 3.5D, .Fecha = Now, .Codigo_Estado = "10", .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = producto, .Codigo_UniMed = "01", .Partida = "", .Cantidad = 7}})},
            New Kardex_BE With {.IdAlmacen = destino, .Codigo_Documento = "007", .IdMovimiento = 4, .idalmacen_origen = origen, .Codigo_Moneda = "01", .Tipo_Cambio_Almacen = 3.5D, .Fecha = Now, .Codigo_Estado = "10"},
            Nothing, Nothing, Nothing)
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the list colours its rows by them
        Try
            Using principal As New Principal
                principal.Show()
                Dim lista As ParteSalidaRecepcion = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "ParteSalidaRecepcion"))
                Terminado(Ctl(lista, "BackgroundWorker1"))
                Dim vista = Ctl(lista, "GridView1")
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idkardex")) = parte)
                Assert.Equal({"HC RECEPCION ORIGEN", "TRANSFERENCIA ENTRE ALMACENES (SALIDA)", "S/", "N"},
                             {"almacen", "movimiento_almacen", "mon", "flag_recepcionado"}.Select(Function(c) CStr(vista.GetFocusedRowCellValue(c))))
                Assert.Equal(7D, CDec(vista.GetFocusedRowCellValue("cantidad")))
                Ctl(lista, "btnEditar").PerformClick()
                Dim edicion = Application.OpenForms.OfType(Of ParteEdit).Single(Function(f) f.IdRegistro = parte)
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, Ctl(edicion, "btnRepcepcionar").Visibility)
                Confirmando(Sub() Ctl(edicion, "btnRepcepcionar").PerformClick(), "RECIBIDO CONFORME")
                edicion.Close()
                Terminado(Ctl(lista, "BackgroundWorker1"))
                Assert.Empty(DirectCast(Ctl(lista, "GridControl2").DataSource, DataTable).Select("idkardex = " & parte))
            End Using
            Assert.Equal("S RECIBIDO CONFORME", Ejecutar("SELECT flag_recepcionado || ' ' || obs_recepcionado FROM kardex WHERE idkardex = @k", "@k", parte))
        Finally
            Ejecutar("DELETE FROM detalle_kardex WHERE codigo_producto = @p", "@p", producto)
            Ejecutar("DELETE FROM kardex WHERE idalmacen IN (@a, @b)", "@a", origen, "@b", destino)
            Ejecutar("DELETE FROM almacen_saldo WHERE codigo_producto = @p", "@p", producto)
            Ejecutar("DELETE FROM almacen_privilegio WHERE idalmacen = @a", "@a", origen)
            Ejecutar("DELETE FROM almacen WHERE idalmacen IN (@a, @b)", "@a", origen, "@b", destino)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @p", "@p", producto)
        End Try
    End Sub

    ''' <summary>Mov. Internos (199, its menu row): Anular of a parte of its own, an entry and an exit, answered Sí, annuls it with no Error and
    ''' reverses its stock.</summary>
    <Fact>
    Public Sub MovInternosAnulaUnParteDeEntradaYUnoDeSalida()
        For Each movimiento In {5, 6}
            Dim stock = Kardex_BL.buscarStock("6000100002", 1), antes = Errores()
            Dim parte = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = If(movimiento = 5, "007", "008"), .IdMovimiento = movimiento, .Codigo_Moneda = "01",
                .Tipo_Cambio_Almacen = 3.5D, .Fecha = Now, .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "6000100002", .Codigo_UniMed = "01", .Partida = "", .Cantidad = 2}})},
                Nothing, Nothing, Nothing, Nothing)
            AnularEnMovInternos(parte)
            Assert.Empty(Errores().Except(antes))
            Assert.Equal({"05", CStr(stock)}, {CStr(Ejecutar("SELECT codigo_estado FROM kardex WHERE idkardex = @k", "@k", parte)), CStr(Kardex_BL.buscarStock("6000100002", 1))})
        Next
    End Sub

    ''' <summary>Mov. Internos (199): Anular of a transfer's entry in CD TELAS is refused while its exit stands, naming the exit as a parte de salida
    ''' (PS); Anular of the exit (ALMACEN PRINCIPAL to CD TELAS) annuls its entry too, so CD TELAS gives its units back.</summary>
    <Fact>
    Public Sub MovInternosAnulaLaSalidaDeUnaTransferenciaConSuIngreso()
        Dim stock = Kardex_BL.buscarStock("6000100002", 510)
        Dim parte = Transferencia(2)
        Dim antes = Application.OpenForms.Cast(Of Form).ToList()
        AnularEnMovInternos(CInt(Ejecutar("SELECT idkardex FROM kardex WHERE idkardex_referencia = @k", "@k", parte)), 510)
        Assert.Contains("El Documento esta vinculado al " & vbCrLf & "PS " & CInt(Ejecutar("SELECT numero_documento FROM kardex WHERE idkardex = @k", "@k", parte)).ToString("000000") & ", no puede ser anulado.",
                        Application.OpenForms.Cast(Of Form).Except(antes).Where(Function(f) f.Text = "Denegado").Select(Function(f) f.Controls.OfType(Of Label).First().Text))
        AnularEnMovInternos(parte)
        Assert.Equal({"05", CStr(stock)}, {CStr(Ejecutar("SELECT codigo_estado FROM kardex WHERE idkardex_referencia = @k", "@k", parte)), CStr(Kardex_BL.buscarStock("6000100002", 510))})
    End Sub

    ''' <summary>Análisis de Movimientos (329, its menu row), today, of two transfers ALMACEN PRINCIPAL to CD TELAS, one annulled in Mov. Internos (199):
    ''' only the live one's exit and entry count, as in Movimientos (200).</summary>
    <Fact>
    Public Sub AnalisisDeMovimientosDejaFueraLaTransferenciaAnulada()
        Dim partes = {3, 5}.Select(Function(cantidad) Transferencia(cantidad)).ToList()
        AnularEnMovInternos(partes(0))
        Dim ids = " AND idkardex IN (" & String.Join(",", partes.Concat(partes.Select(Function(k) CInt(Ejecutar("SELECT idkardex FROM kardex WHERE idkardex_referencia = @k", "@k", k))))) & ")"
        Using principal As New Principal
            principal.Show()
            Dim analisis As DMMovimientos = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "DMMovimientos"))
            Ctl(analisis, "txtFlitro").EditValue = "6000100002"
            Ctl(analisis, "btnBuscar").PerformClick()
            Terminado(Ctl(analisis, "BackgroundWorker1"))
            Dim lineas = DirectCast(Ctl(analisis, "PivotGridControl1").DataSource, DataTable)
            Assert.Equal({5D, 5D}, {CDec(lineas.Compute("SUM(salidas)", "idalmacen = 1" & ids)), CDec(lineas.Compute("SUM(ingresos)", "idalmacen = 510" & ids))})
        End Using
    End Sub

    ''' <summary>Bind Card (179, its menu row), Buscar on ALMACEN PRINCIPAL: its list shows the warehouse's products (the screen adds costo_final itself).</summary>
    <Fact>
    Public Sub BindCardListaLosProductosDelAlmacen()
        Using principal As New Principal
            principal.Show()
            Dim bind As BindCard = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "BindCard"))
            Ctl(bind, "cbAlmacen").EditValue = 1
            Ctl(bind, "btnBuscar").PerformClick()
            Terminado(Ctl(bind, "BackgroundWorker1"))
            Dim tb = DirectCast(Ctl(bind, "GridControl1").DataSource, DataTable)
            Assert.Contains("3000100001", tb.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codigo_producto"))))
        End Using
    End Sub

    ''' <summary>Mov. Internos (199) and Partes de Salida (206), Nuevo in ALMACEN TIENDA, the warehouse chosen again, an AJUSTE POR INVENTARIO (SALIDA)
    ''' of one line: Grabar saves the parte with the number the screen proposed, and the next Nuevo proposes another.</summary>
    <Fact>
    Public Sub ParteGrabadoConElNumeroPropuestoNoSeRepiteEnElSiguiente()
        For Each abrir In {Function() CType(New ParteEditMovInternos With {.IdRegistro = 0, .Codigo_Documento = "008", .idalmacen = 2, .origenForm = 1}, Form),
                           Function() CType(New ParteEdit With {.IdRegistro = 0, .Codigo_Documento = "008", .idalmacen = 2, .origenForm = 2}, Form)}
            Dim propuesto = 0, grabado = 0
            PantallasDistribucionTests.Eligiendo(Sub()
                                                     Using pantalla = abrir()
                                                         pantalla.Show()
                                                         Ctl(pantalla, "cbAlmacen").EditValue = 1
                                                         Ctl(pantalla, "cbAlmacen").EditValue = 2
                                                         Ctl(pantalla, "cbMovimiento").EditValue = 6
                                                         Ctl(pantalla, "btnNuevo").PerformClick()
                                                         propuesto = CInt(Ctl(pantalla, "txtNumero_documento").EditValue)
                                                         CallByName(pantalla, "Grabar", CallType.Method)
                                                         grabado = CInt(Ejecutar("SELECT numero_documento FROM kardex WHERE idkardex = @k", "@k", CInt(CallByName(pantalla, "IdRegistro", CallType.Get))))
                                                     End Using
                                                 End Sub)
            Using pantalla = abrir()
                pantalla.Show()
                Assert.Equal({propuesto, grabado + 1}, {grabado, CInt(Ctl(pantalla, "txtNumero_documento").EditValue)})
            End Using
        Next
    End Sub

    ''' <summary>A saved AJUSTE POR INVENTARIO (SALIDA) (movement 6, which generates an accounting voucher) opened in ParteEdit (Editar) and Grabar
    ''' answered No: nothing is saved, and the parte is not marked as having its voucher.</summary>
    <Fact>
    Public Sub ParteNoGrabadoNoSeMarcaConVoucher()
        Dim parte = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "008", .IdMovimiento = 6, .Codigo_Moneda = "01", .Tipo_Cambio_Almacen = 3.5D, .Fecha = Now,
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "1000100001", .Codigo_UniMed = "01", .Partida = "", .Cantidad = 2, .Precio_Unitario = 50, .Costo_Movimiento = 100}})},
            Nothing, Nothing, Nothing, Nothing)
        Try
            Using pantalla As New ParteEdit With {.IdRegistro = parte, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 2}, t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion).ToList()
                                           f.Aceptar(False)
                                       Next
                                   End Sub
                pantalla.Show()
                t.Start()
                pantalla.Grabar()
            End Using
            Assert.Equal("N", CStr(Ejecutar("SELECT COALESCE(flag_voucher, 'N') FROM kardex WHERE idkardex = @k", "@k", parte)))
        Finally
            Kardex_BL.eliminar(parte)
        End Try
    End Sub

    ''' <summary>Partes de Salida (206), Nuevo in ALMACEN TIENDA, an AJUSTE POR INVENTARIO (SALIDA) of one line whose proposed number is cleared and
    ''' the next one typed: Grabar saves the parte with the number typed.</summary>
    <Fact>
    Public Sub ParteGrabadoConElNumeroTecleado()
        Dim tecleado = 0, grabado = 0
        PantallasDistribucionTests.Eligiendo(Sub()
                                                 Using pantalla As New ParteEdit With {.IdRegistro = 0, .Codigo_Documento = "008", .idalmacen = 2, .origenForm = 2}
                                                     pantalla.Show()
                                                     Ctl(pantalla, "cbAlmacen").EditValue = 1
                                                     Ctl(pantalla, "cbAlmacen").EditValue = 2
                                                     Ctl(pantalla, "cbMovimiento").EditValue = 6
                                                     Ctl(pantalla, "btnNuevo").PerformClick()
                                                     tecleado = CInt(Ctl(pantalla, "txtNumero_documento").EditValue) + 1
                                                     Ctl(pantalla, "txtNumero_documento").EditValue = Nothing
                                                     Ctl(pantalla, "txtNumero_documento").EditValue = tecleado
                                                     pantalla.Grabar()
                                                     grabado = CInt(Ejecutar("SELECT numero_documento FROM kardex WHERE idkardex = @k", "@k", pantalla.IdRegistro))
                                                 End Using
                                             End Sub)
        Assert.Equal(tecleado, grabado)
    End Sub

    ''' <summary>Partes de Salida (206), Nuevo in ALMACEN PRINCIPAL, an AJUSTE POR INVENTARIO (SALIDA) of 4 units picked in the product list: Grabar
    ''' saves the line at the warehouse's average cost, as Mov. Internos values its lines.</summary>
    <Fact>
    Public Sub ParteDeSalidaGrabaSusLineasAlCostoPromedio()
        Dim costo = 4D * Kardex_BL.buscarCostoPorProductoMoneda("1000100002", 1, "01")
        Assert.NotEqual(0D, costo)
        Dim parte = 0
        PantallasDistribucionTests.Eligiendo(Sub()
                                                 Using pantalla As New ParteEdit With {.IdRegistro = 0, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 2}
                                                     pantalla.Show()
                                                     Ctl(pantalla, "cbMovimiento").EditValue = 6
                                                     Ctl(pantalla, "btnNuevo").PerformClick()
                                                     pantalla.Grabar()
                                                     parte = pantalla.IdRegistro
                                                 End Using
                                             End Sub)
        Assert.NotEqual(0, parte)
        Assert.Equal(costo, CDec(Ejecutar("SELECT costo_movimiento FROM detalle_kardex WHERE idkardex = @k", "@k", parte)))
    End Sub

    ''' <summary>Partes de Salida (206) and Mov. Internos (199), on ALMACEN PRINCIPAL: a transfer's exit voided with Anular [F3], answered Sí, then
    ''' Anular again on its voided row: the second is denied as already voided, with no Error, and the document's audit trail holds one void.</summary>
    <Fact>
    Public Sub ParteAnuladoNoSeAnulaOtraVez()
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the lists colour their rows by them
        For Each formulario In {"ParteSalida", "ParteMovInternos"}
            Dim parte = Transferencia(1)
            Try
                Using principal As New Principal
                    principal.Show()
                    Dim lista As Form = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = formulario))
                    Terminado(Ctl(lista, "BackgroundWorker1"))
                    Ctl(lista, "cbAlmacen").EditValue = 1
                    Dim antes = Errores()
                    For vez = 1 To 2
                        Ctl(lista, "btnBuscar").PerformClick()
                        Terminado(Ctl(lista, "BackgroundWorker1"))
                        Dim tb = DirectCast(Ctl(lista, "GridControl2").DataSource, DataTable)
                        Ctl(lista, "GridView1").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idkardex = " & parte)(0))
                        Confirmando(Sub() Ctl(lista, "btnAnular").PerformClick())
                        Terminado(Ctl(lista, "BackgroundWorker1"))
                    Next
                    Assert.Empty(Errores().Except(antes))
                End Using
                Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM auditoria_movimiento WHERE idauditoria = (SELECT idauditoria FROM kardex WHERE idkardex = @k) AND estado = 'ANULACION'", "@k", parte)))
            Finally
                Kardex_BL.eliminar(Ejecutar("SELECT idkardex FROM kardex WHERE idkardex_referencia = @k", "@k", parte)) : Kardex_BL.eliminar(parte)
            End Try
        Next
    End Sub

    ''' <summary>Mov. Internos (199) and Partes de Salida (206, as it runs under Talratro, its credential 111), Nuevo in ALMACEN PRINCIPAL, an AJUSTE POR
    ''' INVENTARIO (SALIDA) whose lines are brought in by Importar from a sheet of codigo_producto and cantidad (two rows): Grabar, answered Sí, saves
    ''' the parte with both lines, and the screen, opened and opened again on the saved parte, shows them with no Error.</summary>
    <Fact>
    Public Sub ParteConLineasImportadasSeGraba()
        Dim hoja = IO.Path.Combine(IO.Path.GetTempPath(), "parte" & Now.Ticks & ".xlsx")
        Dim filas As New DataTable
        filas.Columns.Add("codigo_producto") : filas.Columns.Add("cantidad")
        filas.Rows.Add("2000100001", "3") : filas.Rows.Add("1000100002", "2")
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
                                               If CStr(f.Tag) <> "1" Then f.Salir()
                                           Next
                                       End Sub
        Dim archivo As EventHandler = Sub(s, e)
                                          For Each f In Application.OpenForms.OfType(Of Importar_Excel).ToList()
                                              Dim d As FileDialog = Ctl(f, "OpenFileDialog1")
                                              Dim campo = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(d)
                                              If Not CType(campo("form"), Form).Visible Then Continue For
                                              CType(campo("fileNameComboBox"), ComboBox).Text = hoja
                                              CType(campo("openSaveButton"), Button).PerformClick()
                                          Next
                                      End Sub
        Dim credencial = General.CredencialSistema
        Try
            For Each caso In {(credencial, Function() CType(New ParteEditMovInternos With {.IdRegistro = 0, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 1}, Form)),
                              (General.eCredencial.Talratro, Function() CType(New ParteEdit With {.IdRegistro = 0, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 2}, Form))}
                General.CredencialSistema = caso.Item1
                Dim id = 0, antes = Errores()
                abierto = False
                Using pantalla = caso.Item2(), t1 As New Timer With {.Interval = 200}, t2 As New Timer With {.Interval = 200}
                    AddHandler t1.Tick, importar
                    AddHandler t2.Tick, archivo
                    t1.Start() : t2.Start()
                    pantalla.Show()
                    Ctl(pantalla, "cbMovimiento").EditValue = 6
                    Ctl(pantalla, "btnImportar").PerformClick()
                    t1.Stop() : t2.Stop()
                    Confirmando(Sub() CallByName(pantalla, "Grabar", CallType.Method))
                    id = CInt(CallByName(pantalla, "IdRegistro", CallType.Get))
                    Assert.Equal(2, CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Count)   ' the saved parte, opened again, shows its lines
                End Using
                Try
                    Assert.Empty(Errores().Except(antes))
                    Assert.Equal("1000100002 2.0000;2000100001 3.0000", Convert.ToString(Ejecutar("SELECT string_agg(d.codigo_producto || ' ' || d.cantidad, ';' ORDER BY d.codigo_producto) " &
                                                                                      "FROM detalle_kardex d JOIN kardex k ON k.idkardex = d.idkardex WHERE k.idkardex = @k AND k.idalmacen = 1", "@k", id)))
                Finally
                    If id > 0 Then Kardex_BL.eliminar(id)
                End Try
            Next
        Finally
            General.CredencialSistema = credencial
            IO.File.Delete(hoja)
        End Try
    End Sub

    ''' <summary>Mov. Internos (199) under piscos (credential 640), whose personaliza shows the lines' cajas, botellas, codigo_caja and codigo_botella:
    ''' Nuevo, and a saved transfer's exit (one line), open with their lines and no Error.</summary>
    <Fact>
    Public Sub MovInternosBajoPiscosCargaSusLineas()
        Dim credencial = General.CredencialSistema, antes = Errores(), parte = Transferencia(1)
        Try
            General.CredencialSistema = General.eCredencial.piscos
            For Each caso In {(0, 0), (parte, 1)}
                Using pantalla As New ParteEditMovInternos With {.IdRegistro = caso.Item1, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 1}
                    pantalla.Show()
                    Assert.Empty(Errores().Except(antes))
                    Assert.Equal(caso.Item2, CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Rows.Count)
                End Using
            Next
        Finally
            General.CredencialSistema = credencial
            Kardex_BL.eliminar(Ejecutar("SELECT idkardex FROM kardex WHERE idkardex_referencia = @k", "@k", parte)) : Kardex_BL.eliminar(parte)
        End Try
    End Sub

    ''' <summary>Mov. Internos (199), a saved AJUSTE POR INVENTARIO (SALIDA) of ALMACEN PRINCIPAL opened again: Grabar answered No saves nothing,
    ''' and the parte is not marked as having its accounting voucher.</summary>
    <Fact>
    Public Sub ParteNoGrabadoNoGeneraSuVoucher()
        Dim id = Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "008", .IdMovimiento = 6, .Codigo_Moneda = "01", .Tipo_Cambio_Almacen = 3.5D, .Fecha = Now,
            .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "6000100002", .Codigo_UniMed = "01", .Partida = "", .Cantidad = 1}})}, Nothing, Nothing, Nothing, Nothing)
        Try
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion).ToList()
                                           f.Aceptar(False)
                                       Next
                                   End Sub
                t.Start()
                Using pantalla As New ParteEditMovInternos With {.IdRegistro = id, .Codigo_Documento = "008", .idalmacen = 1, .origenForm = 1}
                    pantalla.Show()
                    pantalla.Grabar()
                End Using
            End Using
            Assert.NotEqual("S", Convert.ToString(Ejecutar("SELECT flag_voucher FROM kardex WHERE idkardex = @k", "@k", id)))
        Finally
            Kardex_BL.eliminar(id)
        End Try
    End Sub

    ''' <summary>Partes de Salida (206) and Mov. Internos (199) under a user whose usuario_id starts with VENTAS open with no Error, their
    ''' Almacén list being the branch's warehouse (ALMACEN PRINCIPAL of sucursal 1), which their filter reads from ALMACENES.</summary>
    <Fact>
    Public Sub PartesDeUnUsuarioVentasListanElAlmacenDeSuSucursal()
        Dim antes = Errores()
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the lists colour their rows by them
        ConfigurationManager.AppSettings.Set("usuario_id", "VENTAS")
        Try
            For Each pantalla As Form In {New ParteSalida, New ParteMovInternos}
                Using pantalla
                    pantalla.Show()
                    Terminado(Ctl(pantalla, "BackgroundWorker1"))
                    Assert.Empty(Errores().Except(antes))
                    Assert.Equal({1}, CType(Ctl(pantalla, "cbAlmacen").Properties.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idalmacen"))))
                End Using
            Next
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", "ADMIN")
            General.TB_Acceso = Nothing
        End Try
    End Sub

    ''' <summary>A transfer of the quantity of 6000100002 from ALMACEN PRINCIPAL to CD TELAS, saved as ParteEdit saves it: its exit's id.</summary>
    Private Shared Function Transferencia(cantidad As Decimal) As Integer
        Return Kardex_BL.Nuevo(New Kardex_BE With {.IdAlmacen = 1, .Codigo_Documento = "008", .IdMovimiento = 3, .Idalmacen_destino = 510, .Codigo_Moneda = "01", .Tipo_Cambio_Almacen = 3.5D,
            .Fecha = Now, .Detalles = New List(Of Kardex_BE.DetalleBE)({New Kardex_BE.DetalleBE With {.Codigo_Producto = "6000100002", .Codigo_UniMed = "01", .Partida = "", .Cantidad = cantidad}})},
            New Kardex_BE With {.IdAlmacen = 510, .Codigo_Documento = "007", .IdMovimiento = 4, .idalmacen_origen = 1, .Codigo_Moneda = "01", .Tipo_Cambio_Almacen = 3.5D, .Fecha = Now}, Nothing, Nothing, Nothing)
    End Function

    ''' <summary>Mov. Internos' list (its menu row) on the warehouse (ALMACEN PRINCIPAL unless given): Anular [F3] of the parte's row, answered Sí.</summary>
    Friend Shared Sub AnularEnMovInternos(id As Integer, Optional almacen As Integer = 1)
        General.TB_Estados = Estado_BL.Listar_Todos()   ' as the program's start loads them: the list colours its rows by them
        Using principal As New Principal
            principal.Show()
            Dim lista As ParteMovInternos = principal.Abrir(Menu_BL.Listar().First(Function(m) m.Formulario = "ParteMovInternos"))
            Terminado(Ctl(lista, "BackgroundWorker1"))
            Ctl(lista, "cbAlmacen").EditValue = almacen
            Ctl(lista, "btnBuscar").PerformClick()
            Terminado(Ctl(lista, "BackgroundWorker1"))
            Dim tb = DirectCast(Ctl(lista, "GridControl2").DataSource, DataTable)
            Ctl(lista, "GridView1").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idkardex = " & id)(0))
            Confirmando(Sub() Ctl(lista, "btnAnular").PerformClick())
            Terminado(Ctl(lista, "BackgroundWorker1"))
        End Using
    End Sub

    ''' <summary>Acuerdos (128), Nuevo [F1]: its product picker, "JEAN CLASICO" by description, two products ticked, Aceptar: both are handed to the agreement.</summary>
    <Fact>
    Public Sub AcuerdoRecibeLosDosProductosMarcadosEnSuBuscador()
        Using picker As New TranAcuerdoProveedorProducto
            picker.Show()
            Ctl(picker, "rgFiltro").SelectedIndex = 1
            Ctl(picker, "txtFlitro").EditValue = "JEAN CLASICO"
            picker.Actualizar()
            Terminado(Ctl(picker, "BackgroundWorker1"))
            Dim vista = Ctl(picker, "GridView1"), celdas = CType(Ctl(picker, "GridControl2"), Control).Controls.OfType(Of DataGridView)().Single()
            For Each fila In Enumerable.Range(0, vista.RowCount).Where(Function(i) {"1000100001", "1000100002"}.Contains(CStr(vista.GetRowCellValue(i, "codigo_producto"))))
                Marcar(celdas.Rows(fila).Cells(vista.VisibleColumns.IndexOf(vista.Columns("ok"))))
            Next
            picker.Grabar()
            Assert.Equal({"1000100001", "1000100002"}, picker.Filas.Select(Function(r) CStr(r("codigo_producto"))).OrderBy(Function(c) c))
        End Using
    End Sub

    ''' <summary>Distribución de Unidades opens a product's saved distribution row with its company and brand, and shows in Cant. Atendida
    ''' what the order has attended of the product (the caller's cantidad_atendida), beside the row's requested Cantidad.</summary>
    <Fact>
    Public Sub DistribucionUnidadesMuestraLaCantidadAtendida()
        Dim producto = "DU" & (Now.Ticks Mod 100000000).ToString
        Compra_Orden_BL.Nuevo_Compras_Orden_Detalle_Dist_Unidades(New Compras_Orden_Detalle_Dist_Unidades_BE With {.idorden = 0, .codigo_producto = producto, .secuencia = 1,
            .idempresa = 1, .codigo_marca = 1, .IDCATEGORIA = 1, .idlinea = 1, .cantidad = 10, .porcentaje = 50, .responsable = "PRUEBA"})
        Try
            Using pantalla As New DistribucionUnidades With {.IdOrden = 0, .codigo_Producto = producto, .CantiOC = 20, .cantidad_atendida = 7, .IdAlmacen = 1}
                pantalla.Show()
                Dim vista = Ctl(pantalla, "gvPrincipal")
                Assert.Equal(Ejecutar("SELECT empresa FROM empresa WHERE idempresa = 1"), vista.GetRowCellValue(0, Ctl(pantalla, "GridColumn4")))
                Assert.Equal(10D, CDec(vista.GetRowCellValue(0, Ctl(pantalla, "GridColumn6"))))
                Assert.Equal(7D, CDec(vista.GetRowCellValue(0, Ctl(pantalla, "GridColumn3"))))
            End Using
        Finally
            Compra_Orden_BL.Eliminar_Compras_Orden_Detalle_Dist_Unidades(0, producto)
        End Try
    End Sub

End Class
