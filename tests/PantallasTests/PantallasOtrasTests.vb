Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>Screens of other credentials: the product editors that Man_Producto's NuevoProducto opens for
''' Demo, Textil and Elrerix.</summary>
Public Class PantallasOtrasTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub ProductoAviosEditGrabaElAvioConSuCodigo()
        Dim cod = "AVI" & (DateTime.Now.Ticks Mod 100000).ToString()
        Try
            Using pantalla As New ProductoAviosEdit
                pantalla.Id_Registro = ""
                pantalla.Show()
                Ctl(pantalla, "txtGenerico").EditValue = cod
                Ctl(pantalla, "txtDescripcion").EditValue = "BOTON METALICO"
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal("BOTON METALICO", Ejecutar("SELECT producto FROM producto WHERE codigo_producto = @c", "@c", cod))
        Finally
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", cod)
        End Try
    End Sub

    <Fact>
    Public Sub ProductoTelasEditGrabaLaTelaConSusColores()
        Dim cod As String = Nothing
        Dim tela = CInt(Ejecutar("INSERT INTO caracteristica_item (idcaracteristica, item, abreviado) VALUES (2801, 'JERSEY', 'JER') RETURNING iditem"))
        Try
            Using pantalla As New ProductoTelasEdit
                pantalla.Id_Registro = ""
                pantalla.Show()
                DatosDeTela(pantalla)
                Ctl(pantalla, "cboCaracteristicasColorTelas").Codigo = "2802"
                Ctl(pantalla, "cboNombreTela").Codigo = CStr(tela)
                Dim colores As DataTable = Ctl(pantalla, "GridControl1").DataSource
                colores.Select("item = 'BLANCO'")(0)("ok") = True
                colores.Select("item = 'NEGRO'")(0)("ok") = True
                pantalla.generico()
                cod = Ctl(pantalla, "txtGenerico").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM producto WHERE codigo_padre = @c AND codigo_producto <> @c", "@c", cod)))
            Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM producto_caracteristica x JOIN producto p ON p.codigo_producto = x.codigo_producto WHERE p.codigo_padre = @c AND x.iditem = 280202", "@c", cod)))
            ' Its Nombre Tela.
            Assert.Equal(1, CInt(Ejecutar("SELECT COUNT(*) FROM producto_caracteristica WHERE codigo_producto = @c AND iditem = @t", "@c", cod, "@t", tela)))
        Finally
            Ejecutar("DELETE FROM caracteristica_item WHERE iditem = @t", "@t", tela)
            BorrarTela(If(cod, ""))
        End Try
    End Sub

    ''' <summary>A fabric picked again in Producto shows its colours ticked, and saving it with one more ticked adds only that one.</summary>
    <Fact>
    Public Sub ProductoTelasEditReabreLaTelaConSusColores()
        Dim cod = "TR" & (DateTime.Now.Ticks Mod 100000).ToString()
        Dim tela As New Producto_BE With {.Codigo_Producto = cod, .Producto = "TELA REABIERTA", .Codigo_UniMed = "01", .Idcategoria = 3, .Idlinea = 1, .Idsublinea = 1, .Codigo_Padre = "S",
            .Flag_Padre = "S", .Caracteristicas = New List(Of Producto_BE.CaracteristicasBE)({New Producto_BE.CaracteristicasBE With {.Iditem = "8"}}),
            .Hijos = New List(Of Producto_BE.HijosBE)({New Producto_BE.HijosBE With {.Codigo_hijo = cod & "VBL", .Descripcion = "TELA REABIERTA BLANCO", .Iditem_color = 280202}})}
        Try
            Assert.True(TelviZo.BusinessLogic.Producto_BL.nuevaTela(tela))
            Using pantalla As New ProductoTelasEdit
                pantalla.Show()
                Ctl(pantalla, "cboProducto").Codigo = cod
                Dim colores As DataTable = Ctl(pantalla, "GridControl1").DataSource
                Assert.Equal("BLANCO", String.Join(",", colores.Select("ok = True").Select(Function(r) r("item"))))
                Ctl(pantalla, "GridView1").SetRowCellValue(Array.IndexOf(colores.Select().Select(Function(r) r("item").ToString).ToArray, "NEGRO"), "ok", True)
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            ' the new colour's code carries the fabric's season (V) as its first colour's does
            Assert.Equal(cod & "VBL:280202," & cod & "VNG:280203", Ejecutar("SELECT string_agg(p.codigo_producto || ':' || x.iditem, ',' ORDER BY x.iditem) FROM producto p " &
                         "JOIN producto_caracteristica x ON x.codigo_producto = p.codigo_producto WHERE p.codigo_padre = @c AND p.codigo_producto <> @c", "@c", cod))
        Finally
            BorrarTela(cod)
        End Try
    End Sub

    ''' <summary>ProductoEdit_talraDor's colour finder (identificador COLORES), opened empty, gives the colours, and the fabric saved with one
    ''' of them ticked has a child of that colour.</summary>
    <Fact>
    Public Sub ProductoEditTalraDorGrabaLaTelaConUnColorDeSuBuscador()
        Dim cod = "TD" & (DateTime.Now.Ticks Mod 100000).ToString()
        Try
            Using pantalla As New ProductoEdit_talraDor
                pantalla.Show()
                DatosDeTela(pantalla)
                Ctl(pantalla, "txtGenerico").EditValue = cod
                Ctl(pantalla, "txtProducto").EditValue = "TELA COLORES"
                Ctl(pantalla, "cboCaracteristicasColorTelas").Buscar(False, "")
                Dim colores As DataTable = Ctl(pantalla, "gcColores").DataSource
                Ctl(pantalla, "gvColores").SetRowCellValue(Array.IndexOf(colores.Select().Select(Function(r) r("item").ToString).ToArray, "VERDE"), "ok", True)
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Assert.Equal("COLORES VERDE", Ejecutar("SELECT c.identificador || ' ' || i.item FROM producto p JOIN producto_caracteristica x ON x.codigo_producto = p.codigo_producto " &
                         "JOIN caracteristica_item i ON i.iditem = x.iditem JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica WHERE p.codigo_padre = @c AND p.codigo_producto <> @c", "@c", cod))
        Finally
            BorrarTela(cod)
        End Try
    End Sub

    ''' <summary>The product editors of Mestizo (ProductoEdit_Exit) and Fenmedex (Producto_PT_Edit_fenmedex) save a new product with an
    ''' item of the characteristic their finder requires, Modelo (MODELOS) and Grupo (COORDINADO): those finders listed nothing,
    ''' and the Fenmedex product did not keep the Grupo it requires. The Fenmedex product keeps its ticked Requiere Maquinaria (it was dropped).</summary>
    <Fact>
    Public Sub EditoresDeOtrasCredencialesGrabanConElItemQueExigen()
        Dim sufijo = (DateTime.Now.Ticks Mod 100000).ToString(), exit_ = "EX" & sufijo, fen = "FX" & sufijo
        Dim primero = Function(identificador As String) Ejecutar("SELECT MIN(i.iditem) FROM caracteristica_item i JOIN caracteristica c ON c.idcaracteristica = i.idcaracteristica " &
                                                                  "WHERE c.identificador = @i", "@i", identificador).ToString()
        Try
            Using pantalla As New ProductoEdit_Exit
                pantalla.Show()
                DatosDeTela(pantalla)
                Ctl(pantalla, "cboModelo").Codigo = primero("MODELOS")
                Ctl(pantalla, "txtGenerico").EditValue = exit_
                pantalla.Grabar()
            End Using
            Using pantalla As New Producto_PT_Edit_fenmedex
                pantalla.Id_Registro = ""
                pantalla.Show()
                DatosDeTela(pantalla)
                Ctl(pantalla, "cboCoordinado").Codigo = primero("COORDINADO")
                Ctl(pantalla, "txtPadre").EditValue = fen
                Ctl(pantalla, "txtProducto").EditValue = "POLO FENMEDEX"
                Ctl(pantalla, "chkMaquinaria").EditValue = "S"
                pantalla.Grabar()
            End Using
            Assert.Equal(primero("MODELOS"), Ejecutar("SELECT x.iditem FROM producto_caracteristica x JOIN caracteristica c ON c.idcaracteristica = x.idcaracteristica " &
                                                      "WHERE x.codigo_producto = @c AND c.identificador = 'MODELOS'", "@c", exit_).ToString())
            Assert.Equal("POLO FENMEDEX", Ejecutar("SELECT producto FROM producto WHERE codigo_producto = @c", "@c", fen))
            Assert.Equal("S", Ejecutar("SELECT flag_maquinaria FROM producto WHERE codigo_producto = @c", "@c", fen))
            Assert.Equal(primero("COORDINADO"), Ejecutar("SELECT x.iditem FROM producto_caracteristica x JOIN caracteristica c ON c.idcaracteristica = x.idcaracteristica " &
                                                         "WHERE x.codigo_producto = @c AND c.identificador = 'COORDINADO'", "@c", fen).ToString())
        Finally
            BorrarTela(exit_)
            BorrarTela(fen)
        End Try
    End Sub

    ''' <summary>A Fenmedex product saved with two colours and two sizes ticked has its four children: the Colores and Tallas finders
    ''' filled no grid, so no child was made.</summary>
    <Fact>
    Public Sub ProductoFenmedexGrabaUnHijoPorColorYTalla()
        Dim cod = "FH" & (DateTime.Now.Ticks Mod 100000).ToString()
        Try
            Using pantalla As New Producto_PT_Edit_fenmedex
                pantalla.Id_Registro = ""
                pantalla.Show()
                DatosDeTela(pantalla)
                Ctl(pantalla, "cboCoordinado").Codigo = "280802"
                Ctl(pantalla, "txtPadre").EditValue = cod
                Ctl(pantalla, "txtProducto").EditValue = "POLO"
                For Each g In {("cboColores", "gvColores", "2806", "BLANCO", "ROJO"), ("cboTallas", "gvTallas", "2809", "L", "M")}
                    Ctl(pantalla, g.Item1).Codigo = g.Item3
                    Dim vista = Ctl(pantalla, g.Item2)
                    For i = 0 To vista.RowCount - 1
                        If {g.Item4, g.Item5}.Contains(CStr(vista.GetRowCellValue(i, "item"))) Then vista.SetRowCellValue(i, "ok", True)
                    Next
                Next
                pantalla.Grabar()
            End Using
            ' each child is a sellable product (not a parent) with its colour and size (they came as parents with no colour)
            Assert.Equal("POLO BLANCO L/BLANCO/L/N,POLO BLANCO M/BLANCO/M/N,POLO ROJO L/ROJO/L/N,POLO ROJO M/ROJO/M/N",
                         Ejecutar("SELECT string_agg(producto || '/' || color || '/' || talla || '/' || flag_padre, ',' ORDER BY producto) FROM producto WHERE codigo_padre = @c AND codigo_producto <> @c", "@c", cod))
        Finally
            BorrarTela(cod)
        End Try
    End Sub

    ''' <summary>A new Fenmedex product's Eliminar of the prices tab with no price in the list does nothing (it threw on the missing focused row), and
    ''' the Eliminar Item of the characteristics tab lies within its page.</summary>
    <Fact>
    Public Sub ProductoFenmedexEliminarSinPrecioNoFallaYSuEliminarItemSeVe()
        Using pantalla As New Producto_PT_Edit_fenmedex
            pantalla.Id_Registro = ""
            pantalla.Show()
            Ctl(pantalla, "XtraTabControl1").SelectedTabPage = Ctl(pantalla, "XtraTabPage4")
            Ctl(pantalla, "btnEliminar").PerformClick()
            Dim boton As Control = Ctl(pantalla, "btnEliminaCaracteristica")
            Assert.True(boton.Bottom <= boton.Parent.ClientSize.Height)
        End Using
    End Sub

    ''' <summary>A fabric's data in a fabric editor: TELAS, TEJIDO PLANO, JERSEY, unit 01, brand 1, season VERANO.</summary>
    Private Shared Sub DatosDeTela(pantalla As Form)
        For Each d In {("cbCategoria", CObj(3)), ("cbLinea", 1), ("cbSubLinea", 1), ("cbUnidadMedida", "01"), ("cbMarca", 1)}
            Ctl(pantalla, d.Item1).EditValue = d.Item2
        Next
        Ctl(pantalla, "cboTemporada").Codigo = "8"
    End Sub

    ''' <summary>Deletes the fabric cod, its children and their characteristics.</summary>
    Private Shared Sub BorrarTela(cod As String)
        Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto IN (SELECT codigo_producto FROM producto WHERE codigo_padre = @c OR codigo_producto = @c)", "@c", cod)
        Ejecutar("DELETE FROM producto WHERE codigo_padre = @c OR codigo_producto = @c", "@c", cod)
    End Sub

    <Fact>
    Public Sub ProductoTerminadoEditGrabaElProducto()
        Dim cod As String = Nothing
        Try
            Using pantalla As New ProductoTerminadoEdit
                pantalla.Show()
                Ctl(pantalla, "cboTemporada").Codigo = "8"
                Ctl(pantalla, "cbMarca").EditValue = 1
                Ctl(pantalla, "cbCategoria").EditValue = 1
                Ctl(pantalla, "cbLinea").EditValue = 2
                Ctl(pantalla, "cbSubLinea").EditValue = 1
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "cboTipoProducto").EditValue = 1
                Ctl(pantalla, "txtNombreProducto").EditValue = "POLO PRUEBA"
                If CStr(Ctl(pantalla, "txtSecuencia").EditValue) = "" Then Ctl(pantalla, "txtSecuencia").EditValue = "01"
                cod = Ctl(pantalla, "txtPadre").EditValue & Ctl(pantalla, "txtSecuencia").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            ' Its message names the code it saved.
            Assert.Contains(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Nuevo Registro").SelectMany(Function(f) f.Controls.OfType(Of Label)()),
                            Function(l) l.Text = "Se grabo el nuevo Producto: " & cod)
            Assert.Equal(1405, CInt(Ejecutar("SELECT iditem FROM producto_caracteristica WHERE codigo_producto = @c AND idcaracteristica = 30", "@c", cod)))
        Finally
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", If(cod, ""))
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", If(cod, ""))
        End Try
    End Sub

    ''' <summary>A new finished product with no season: choosing a brand and then another gives the parent code of the second brand alone (the
    ''' first brand's abbreviation stayed in front).</summary>
    <Fact>
    Public Sub ProductoTerminadoEditSinTemporadaTomaSoloLaUltimaMarca()
        Using pantalla As New ProductoTerminadoEdit
            pantalla.Show()
            Ctl(pantalla, "cbMarca").EditValue = 1
            Ctl(pantalla, "cbMarca").EditValue = 2
            Assert.Equal("GEN", CStr(Ctl(pantalla, "txtPadre").EditValue))
        End Using
    End Sub

    ''' <summary>GeneraDocMasivos (66) lists the approved order and invoices it in two parts at its lines' prices, which hold IGV (flag N, as
    ''' PedidosEdit saves them: precio_publico is the price less IGV): the invoices add up to the order's total; after a save
    ''' it offers the next invoice and guide numbers.</summary>
    <Fact>
    Public Sub GeneraDocMasivosFacturaEnDosPartesLosPreciosDelPedido()
        Dim BL As New TelviZo.BusinessLogic.Pedidos_BL
        Dim ped As New Pedidos_BE With {.IDPERSONA = 3, .IDALMACEN = 1, .IDSUCURSAL = 1, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .FLAG_PRECIO_IMPONIBLE = "N", .IMPORTE_TOTAL = 1599.05D,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({
                New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 10, .PRECIO_UNITARIO = 89.9D, .PRECIO_PUBLICO = 76.1864D, .PORCENTAJE_DESCUENTO = 5, .IMPORTE_TOTAL = 854.05D},
                New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100002", .CANTIDAD = 5, .PRECIO_UNITARIO = 149D, .PRECIO_PUBLICO = 126.2712D, .IMPORTE_TOTAL = 745D}})}
        Aprobado(ped)
        Using pantalla As New GeneraDocMasivos
            pantalla.Show()
            ' Three of the five at 149.00 with the ten first, the other two after.
            For Each parte In {3D, 2D}
                Elegido(pantalla, ped)
                Ctl(pantalla, "gvDetalle").FocusedRowHandle = 1
                Ctl(pantalla, "gvDetalle").SetRowCellValue(1, "atender_ahora", parte)
                Facturado(pantalla)
            Next
            Terminado(Ctl(pantalla, "hiloDatos"))
            ' The next document is offered the invoice's next number and the next number of the guide series it shows (the series of the warehouse of
            ' the order the list then focuses): it kept the invoice's used one and cleared the guide's.
            Dim usado = CInt(Ejecutar("SELECT MAX(numero_documento) FROM cabecera_documento WHERE idtransaccion = (SELECT MAX(idtransaccion) FROM detalle_documento WHERE idpedido = @p)", "@p", ped.IDPEDIDO))
            Dim guia = CInt(Ejecutar("SELECT numero_actual + 1 FROM documento_serie WHERE codigo_documento = '005' AND numero_serie = @s", "@s", CInt(Ctl(pantalla, "cboSeriesAlmacen").EditValue)))
            Assert.Equal({usado + 1, guia}, {CInt(Ctl(pantalla, "txtNumero").EditValue), CInt(Val(Ctl(pantalla, "txtNumeroDocumentoAlmacen").EditValue))})
        End Using
        Assert.Equal(2, CInt(Ejecutar("SELECT COUNT(*) FROM cabecera_documento WHERE idpedido = @p", "@p", ped.IDPEDIDO)))
        Assert.Equal(1599.05D, CDec(Ejecutar("SELECT SUM(importe_total) FROM cabecera_documento WHERE idpedido = @p", "@p", ped.IDPEDIDO)))
        Assert.Equal(0D, CDec(Ejecutar("SELECT SUM(ABS(importe_subtotal + importe_impuesto - importe_total)) FROM cabecera_documento WHERE idpedido = @p", "@p", ped.IDPEDIDO)))
        Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM detalle_documento WHERE idpedido = @p AND precio_unitario NOT IN (89.90, 149.00)", "@p", ped.IDPEDIDO)))
        Assert.Equal("10", BL.traerPedidoPorId(ped.IDPEDIDO).CODIGO_ESTADO)
    End Sub

    ''' <summary>GeneraDocMasivos (66) after a save shows the lines of the order its list then focuses, and a second Nuevo invoices that order
    ''' with its own lines, seller and discount (the invoiced order's lines stayed on screen under the next order).</summary>
    <Fact>
    Public Sub GeneraDocMasivosTrasGrabarFacturaElPedidoEnfocadoConSusLineas()
        Dim a As New Pedidos_BE With {.IDPERSONA = 3, .IDALMACEN = 1, .IDSUCURSAL = 1, .IDVENDEDOR = 1, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .FLAG_PRECIO_IMPONIBLE = "N", .IMPORTE_TOTAL = 179.8D,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 89.9D, .PRECIO_PUBLICO = 76.1864D, .IMPORTE_TOTAL = 179.8D}})}
        Dim b As New Pedidos_BE With {.IDPERSONA = 3, .IDALMACEN = 1, .IDSUCURSAL = 1, .IDVENDEDOR = 3, .PORC_DESCUENTO = 5, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .FLAG_PRECIO_IMPONIBLE = "N", .IMPORTE_TOTAL = 149D,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100002", .CANTIDAD = 1, .PRECIO_UNITARIO = 149D, .PRECIO_PUBLICO = 126.2712D, .IMPORTE_TOTAL = 149D}})}
        Aprobado(a) : Aprobado(b)
        Using pantalla As New GeneraDocMasivos
            pantalla.Show()
            Elegido(pantalla, a)
            Facturado(pantalla)
            ' The list now starts at b, the newest approved order, and its line is the one shown.
            Assert.Equal(b.IDPEDIDO, CInt(Ctl(pantalla, "gvPrincipal").GetFocusedRowCellValue("idpedido")))
            Assert.Equal({"1000100002"}, CType(Ctl(pantalla, "gcDetalle").DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codigo_producto"))))
            Facturado(pantalla)
        End Using
        Assert.Equal("3 5.00 1000100002 1", CStr(Ejecutar("SELECT c.idvendedor || ' ' || c.porcentaje_descuento || ' ' || STRING_AGG(d.codigo_producto || ' ' || CAST(d.cantidad AS int), ',') FROM cabecera_documento c " &
                                                   "JOIN detalle_documento d ON d.idtransaccion = c.idtransaccion WHERE d.idpedido = @p GROUP BY c.idvendedor, c.porcentaje_descuento", "@p", b.IDPEDIDO)))
    End Sub

    ''' <summary>GeneraDocMasivos (66) invoices an order's global discount (PedidosEdit keeps it in DESCUENTO_IMPORTE, net, and takes it
    ''' with IGV off the order's total): the invoices carry it with IGV once, invoiced in two parts too, and come to the order's total.</summary>
    <Fact>
    Public Sub GeneraDocMasivosFacturaElDescuentoGlobalDelPedido()
        Dim ped As New Pedidos_BE With {.IDPERSONA = 3, .IDALMACEN = 1, .IDSUCURSAL = 1, .IDPEDIDO_TIPO = 1, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003", .FLAG_PRECIO_IMPONIBLE = "N",
            .PORCENTAJE_IMPUESTO = 18, .DESCUENTO_IMPORTE = 5D, .IMPORTE_TOTAL = 173.9D,
            .Detalles = New List(Of Pedidos_BE.DetalleBE)({New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 2, .PRECIO_UNITARIO = 89.9D, .PRECIO_PUBLICO = 76.1864D, .IMPORTE_TOTAL = 179.8D}})}
        Aprobado(ped)
        Dim mostrado = ""
        Using pantalla As New GeneraDocMasivos
            pantalla.Show()
            For Each parte In {1, 2}
                Elegido(pantalla, ped)
                Ctl(pantalla, "gvDetalle").SetRowCellValue(0, "atender_ahora", 1D)
                mostrado &= Ctl(pantalla, "txtImporteDescuento").Text & " " & Ctl(pantalla, "txtImporteTotal").Text & ","
                Facturado(pantalla)
            Next
        End Using
        Assert.Equal("5.90 173.90", CStr(Ejecutar("SELECT SUM(importe_descuento) || ' ' || SUM(importe_total) FROM cabecera_documento WHERE idpedido = @p", "@p", ped.IDPEDIDO)))
        ' Before each Nuevo the screen shows the discount and total that part is saved with (the first showed 0.00 and 89.90).
        Assert.Equal("5.90 84.00,0.00 89.90,", mostrado)
    End Sub

    ''' <summary>GeneraDocMasivos (66) saves no payment line for an order not paid through Mercado Pago, invoiced after one that is, which
    ''' keeps its own 019 line (the second took the first's: a cuenta 89.90).</summary>
    <Fact>
    Public Sub GeneraDocMasivosNoDaAlPedidoSinMercadoPagoElPagoDelAnterior()
        Dim ped = {"mercado_pago", Nothing}.Select(Function(g) New Pedidos_BE With {.IDPERSONA = 3, .IDALMACEN = 1, .IDSUCURSAL = 1, .CODIGO_MONEDA = "01", .CODIGO_FORPAG = "003",
            .FLAG_PRECIO_IMPONIBLE = "N", .PAYMENT_GATEWAY = g, .IMPORTE_TOTAL = 89.9D, .Detalles = New List(Of Pedidos_BE.DetalleBE)({
                New Pedidos_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .CANTIDAD = 1, .PRECIO_UNITARIO = 89.9D, .PRECIO_PUBLICO = 76.1864D, .IMPORTE_TOTAL = 89.9D}})}).ToArray()
        Using pantalla As New GeneraDocMasivos
            pantalla.Show()
            For Each p In ped
                Aprobado(p)
                Elegido(pantalla, p)
                Facturado(pantalla)
            Next
        End Using
        Assert.Equal({"019 89.90", ""}, ped.Select(Function(p) CStr(Ejecutar("SELECT COALESCE(string_agg(m.codigo_forma_pagoventa || ' ' || m.importe, ','), '') FROM movimiento_documento m " &
                                                                            "WHERE m.idtransaccion IN (SELECT idtransaccion FROM cabecera_documento WHERE idpedido = @p)", "@p", p.IDPEDIDO))))
    End Sub

    Private Shared Sub Aprobado(ped As Pedidos_BE)
        Dim BL As New TelviZo.BusinessLogic.Pedidos_BL
        Assert.True(BL.nuevo(ped))
        BL.envioAprobacion(ped.IDPEDIDO, "VENTAS")
        Assert.True(BL.aprobarPedido(ped.IDPEDIDO, BL.traerPedidoPorId(ped.IDPEDIDO).IDAUDITORIA))
    End Sub

    ''' <summary>Lists the approved orders and shows the order's lines, as a click on it does.</summary>
    Private Shared Sub Elegido(pantalla As GeneraDocMasivos, ped As Pedidos_BE)
        Ctl(pantalla, "btnBuscar").PerformClick()
        Terminado(Ctl(pantalla, "hiloDatos"))
        Dim gv = Ctl(pantalla, "gvPrincipal")
        gv.FocusedRowHandle = Enumerable.Range(0, gv.RowCount).First(Function(i) CInt(gv.GetRowCellValue(i, "idpedido")) = ped.IDPEDIDO)
        pantalla.verDetalle()
        Terminado(Ctl(pantalla, "BackgroundWorker1"))
    End Sub

    ''' <summary>Invoices what the screen shows as a FACTURA for VENTA (the goods leave on a guide) at the series' next number; the lines shown
    ''' next are loaded.</summary>
    Private Shared Sub Facturado(pantalla As GeneraDocMasivos)
        Ctl(pantalla, "busDocumento").Codigo = "001"
        Ctl(pantalla, "txtNumero").EditValue = CInt(Ejecutar("SELECT MAX(numero_actual) + 1 FROM documento_serie WHERE codigo_documento = '001' AND numero_serie = @s", "@s", CInt(Ctl(pantalla, "cbSerie").EditValue)))
        Ctl(pantalla, "cboMotivo").EditValue = "01"
        pantalla.Grabar_Venta()
        Terminado(Ctl(pantalla, "BackgroundWorker1"))
    End Sub

    ''' <summary>Ecuador's Reg. Doc. Ventas (Tran_Documento_Venta_Ecuador_Edit, credential mantenimientos_Ecuador): a sale saved on
    ''' a warehouse reopens on it, and Imprimir previews its line through the template of the document's series, the
    ''' template that the seeded series of the FACTURA holds (it had none, and Imprimir stopped on DBNull to String).</summary>
    <Fact>
    Public Sub VentaDeEcuadorReabreEnSuAlmacenYSeImprime()
        Dim id = 0
        Try
            id = VentaDeEcuador(Nothing)
            Assert.True(id > 0)
            Using pantalla As New Tran_Documento_Venta_Ecuador_Edit
                pantalla.Id_Registro = id
                pantalla.Show()
                Assert.Equal("1", CStr(Ctl(pantalla, "busAlmacen").Codigo))
                pantalla.Imprimir()
                Dim vista = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Documento de venta")
                Assert.Contains("1000100001  JEAN CLASICO AZUL 30", vista.Controls.OfType(Of TextBox).Single().Text)   ' the line's description
                vista.Close()
            End Using
        Finally
            Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @i", "@i", id)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @i", "@i", id)
        End Try
    End Sub

    ''' <summary>Grabar Venta of an Ecuador sale of one line (2 x 50.00) on warehouse 1, with what Preparar sets on the screen; the sale's id.</summary>
    Private Shared Function VentaDeEcuador(Preparar As Action(Of Form)) As Integer
        Using pantalla As New Tran_Documento_Venta_Ecuador_Edit
            pantalla.Id_Registro = 0
            pantalla.Show()
            Ctl(pantalla, "busDocumento").Codigo = "001"
            Ctl(pantalla, "cbReferencia").EditValue = CStr(Ejecutar("SELECT autorizacion FROM sri_autorizacion WHERE codigo_documento = '001' ORDER BY idautorizacion LIMIT 1"))
            Ctl(pantalla, "busCliente").Codigo = "15"
            Ctl(pantalla, "busAlmacen").Codigo = "1"
            Ctl(pantalla, "cboVendedor").Codigo = "1"
            Ctl(pantalla, "txtNumero").EditValue = 62
            Dim lineas = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable)
            Dim linea = lineas.NewRow()
            linea("secuencia") = 1 : linea("tipo") = "PRODUCTO" : linea("codigo") = "1000100001" : linea("codigo_producto") = "1000100001"
            linea("descripcion") = "JEAN CLASICO AZUL 30" : linea("cuenta") = "" : linea("partida") = "" : linea("codigo_concepto") = 0 : linea("codigo_unimed") = "01"
            linea("flag_inafecto") = "N" : linea("cantidad") = 2 : linea("precio_unitario") = 50 : linea("porc_descuento") = 0 : linea("descuento") = 0
            linea("importe_subtotal") = 100 : linea("importe_impuesto") = 12 : linea("importe_total") = 112
            lineas.Rows.Add(linea)
            If Preparar IsNot Nothing Then Preparar(pantalla)
            Confirmando(AddressOf pantalla.Grabar)
            Return pantalla.Id_Registro
        End Using
    End Function

    ''' <summary>The Ecuador sale reopens as it was saved: "Precios incluyen IVA" ticked and its F. Entrega (cabecera_documento kept
    ''' neither: the box came back grey and the date empty), and its taxed base is its importe_afecto (it stayed 0).</summary>
    <Fact>
    Public Sub VentaDeEcuadorReabreConSuIvaIncluidoYSuEntrega()
        Dim id = 0
        Try
            id = VentaDeEcuador(Sub(p)
                                    Ctl(p, "chIncluyeIGV").Checked = True
                                    Ctl(p, "deFechaEntrega").EditValue = Today.AddDays(5)
                                End Sub)
            Using pantalla As New Tran_Documento_Venta_Ecuador_Edit
                pantalla.Id_Registro = id
                pantalla.Show()
                Assert.True(Ctl(pantalla, "chIncluyeIGV").Checked)
                Assert.Equal(Today.AddDays(5), CDate(Ctl(pantalla, "deFechaEntrega").EditValue))
            End Using
            Assert.Equal(89.29D, CDec(Ejecutar("SELECT importe_afecto FROM cabecera_documento WHERE idtransaccion = @i", "@i", id)))
        Finally
            Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @i", "@i", id)
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @i", "@i", id)
        End Try
    End Sub

    ''' <summary>The Ecuador sale takes each seeded customer's own seller (TORTEVEX had none, and Grabar Venta
    ''' stopped on CInt("") of the disabled seller box).</summary>
    <Fact>
    Public Sub VentaDeEcuadorTomaElVendedorDeCadaCliente()
        Using pantalla As New Tran_Documento_Venta_Ecuador_Edit
            pantalla.Id_Registro = 0
            pantalla.Show()
            For Each cliente In {"1", "15", "774"}
                Ctl(pantalla, "busCliente").Codigo = cliente
                Assert.True(CInt(Ctl(pantalla, "cboVendedor").Codigo) > 0, cliente)
            Next
        End Using
    End Sub

    ''' <summary>Plantillas (Man_Plantilla) -> Nuevo: the designer opens on the type's report and Grabar stores a new template
    ''' with its layout (the edit form's record was never made for a new template).</summary>
    <Fact>
    Public Sub PlantillaNuevaSeGrabaConSuDiseno()
        General.TB_Estados = TelviZo.BusinessLogic.Estado_BL.Listar_Todos()   ' as the program's start loads them: the list colours its rows by them
        Try
            Using lista As New Man_Plantilla
                lista.Show()
                Ctl(lista, "cbPlantilla").EditValue = General.ePlantilla.Documento_Venta
                lista.Nuevo()
                Dim pantalla = Application.OpenForms.OfType(Of Man_Plantilla_Edit).Single()
                Ctl(pantalla, "txtPlantilla").EditValue = "PLANTILLA NUEVA T"
                pantalla.Grabar()
            End Using
            Assert.Contains("DisplayName=""Documento de venta""", CStr(Ejecutar("SELECT archivo FROM plantilla WHERE plantilla = 'PLANTILLA NUEVA T'")))
        Finally
            Ejecutar("DELETE FROM plantilla WHERE plantilla = 'PLANTILLA NUEVA T'")
        End Try
    End Sub

    ''' <summary>Plantillas: a new template of the electronic receipt kind opens on the electronic document's report and Grabar stores its layout.</summary>
    <Fact>
    Public Sub PlantillaDeBoletaElectronicaSeGrabaConSuDiseno()
        Try
            Using lista As New Man_Plantilla, pantalla As New Man_Plantilla_Edit With {.Id_Registro = 0, .Padre = lista, .Plantilla = General.ePlantilla.boleta_electronica_peru}
                pantalla.Show()
                Ctl(pantalla, "txtPlantilla").EditValue = "PLANTILLA BOLETA T"
                pantalla.Grabar()
            End Using
            Assert.Contains("DisplayName=""Comprobante electrónico""", CStr(Ejecutar("SELECT archivo FROM plantilla WHERE plantilla = 'PLANTILLA BOLETA T'")))
        Finally
            Ejecutar("DELETE FROM plantilla WHERE plantilla = 'PLANTILLA BOLETA T'")
        End Try
    End Sub

End Class
