Imports Mantenimientos.Win

''' <summary>Product maintenance (Inventarios > Productos): a new product and its edit through Man_Producto_Edit as
''' Man_Producto's Nuevo and Editar open it, with the product's message to the online store's queue.</summary>
Public Class PantallasProductoTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub ManProductoEditGrabaElProductoYLoEnviaALaTienda()
        Dim cod As String = Nothing
        Try
            Using pantalla As New Man_Producto_Edit
                pantalla.Id_Registro = ""
                pantalla.Show()
                Ctl(pantalla, "txtNombreProducto").EditValue = "PRUEBA PRODUCTO"
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "cbCategoria").EditValue = 1
                Ctl(pantalla, "cbLinea").EditValue = 2
                Ctl(pantalla, "cbSubLinea").EditValue = 1
                Ctl(pantalla, "cbTipoProducto").EditValue = 1
                cod = Ctl(pantalla, "txtCodigo").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            Assert.Equal("CAMISAS - PRUEBA PRODUCTO", Ejecutar("SELECT producto FROM producto WHERE codigo_producto = @c", "@c", cod))
            Using pantalla As New Man_Producto_Edit
                pantalla.Id_Registro = cod
                pantalla.Show()
                Ctl(pantalla, "txtCodBarras").EditValue = "7750000000999"
                Ctl(pantalla, "XtratabControl1").SelectedTabPage = Ctl(pantalla, "XtraTabPage2")
                Ctl(pantalla, "cboCaracteristicas").Codigo = "17"
                Ctl(pantalla, "cboItemsCaracteristicas").Codigo = "2"
                Ctl(pantalla, "btnAgregarCaracteristica").PerformClick()
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            Assert.Equal("7750000000999", Ejecutar("SELECT codigo_barras FROM producto WHERE codigo_producto = @c", "@c", cod))
            ' The edit keeps the sequence the code was made with, so the family's next product gets the next code.
            Assert.Equal(CInt(Right(cod, 4)), CInt(Ejecutar("SELECT secuencia_producto FROM producto WHERE codigo_producto = @c", "@c", cod)))
            Assert.Equal(2, CInt(Ejecutar("SELECT iditem FROM producto_caracteristica WHERE codigo_producto = @c AND idcaracteristica = 17", "@c", cod)))
            ' Both saves reach the broker (estado 42); the edit's message names the characteristic of its item.
            Dim mensajes = "SELECT COUNT(*) FROM torberio_queue.dbo.QUEUE_MQ WHERE queue LIKE 'productos_up%' AND estado = '42' AND txt LIKE @t"
            Assert.Equal(2, CInt(Ejecutar(mensajes, "@t", "%""Codigo_Producto"":""" & cod & """%")))
            Assert.Equal(1, CInt(Ejecutar(mensajes, "@t", "%""Idcaracterisca"":17,%""Codigo_Producto"":""" & cod & """%")))
        Finally
            Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue LIKE 'productos_up%' AND txt LIKE @t", "@t", "%""Codigo_Producto"":""" & cod & """%")
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", If(cod, ""))
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", If(cod, ""))
        End Try
    End Sub

    ''' <summary>Productos (432): a product of the database opened as Editar opens it (its Desc. Complementaria never typed) saves again.</summary>
    <Fact>
    Public Sub ManProductoEditGrabaOtraVezUnProductoDeLaBase()
        Try
            Using pantalla As New Man_Producto_Edit
                pantalla.Id_Registro = "6000100002"
                pantalla.Show()
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
        Finally
            Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue LIKE 'productos_up%' AND txt LIKE @t", "@t", "%""Codigo_Producto"":""6000100002""%")
        End Try
    End Sub

    ''' <summary>A product made with its prices as Productos (432) saves it (Producto_BL.Nuevo: LISTA GENERAL's PRECIO PUBLICO and PRECIO
    ''' DISTRIBUIDOR) is sold by the quick sale (93) at its public price, as the seeded products are (it came at 0.00).</summary>
    <Fact>
    Public Sub ProductoNuevoConPreciosSeVendeASuPrecioPublico()
        Dim cod = "PF" & (Now.Ticks Mod 100000000).ToString
        Try
            TelviZo.BusinessLogic.Producto_BL.Nuevo(New Producto_BE With {.Codigo_Producto = cod, .Producto = "POLO FINA", .Codigo_UniMed = "01", .Codigo_Categoria = "1",
                .Codigo_Linea = "2", .Codigo_SubLinea = "1", .Tipo_Producto = 1, .Flag_Inafecto = "N", .flag_donacion = "N", .flag_icbper = "N", .Flag_No_Kardex = "N", .ListaPrecios = New List(Of Producto_BE.ListaPreciosBE)({
                New Producto_BE.ListaPreciosBE With {.Idlista = 1, .Idprecio = 1, .Precio = 59.9D}, New Producto_BE.ListaPreciosBE With {.Idlista = 1, .Idprecio = 2, .Precio = 45D}})})
            Assert.Equal(59.9D, CDec(LineaDeVentaRapida(cod)("precio_unitario")))
        Finally
            Ejecutar("DELETE FROM lista_precio_detalle WHERE codigo_producto = @c", "@c", cod)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", cod)
        End Try
    End Sub

    ''' <summary>A model and its size made in Producto (208), the size priced in Productos (432), is sold by the quick sale (93) at its price
    ''' with its tax: the flags 208 doesn't set were saved NULL, not the columns' 'N', and the sale's line came with no price or tax.</summary>
    <Fact>
    Public Sub HijoHechoEnProductoConPrecioEnProductosSeVendeASuPrecioConImpuesto()
        Dim padre As String = Nothing
        Try
            Using principal As New Principal
                principal.Show()
                Dim pantalla = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "ProductoEdit_PT_Welribex"))
                For Each d In {("cbCategoria", CObj(1)), ("cbLinea", 2), ("cbSubLinea", 1), ("cbUnidadMedida", "01"), ("txtCodDiseno", "Z" & (Now.Ticks Mod 100000).ToString)}
                    Ctl(pantalla, d.Item1).EditValue = d.Item2
                Next
                Ctl(pantalla, "cboTemporada").Codigo = "8"
                ' COLORES PT AZUL by TALLAS PT L; the brand, picked last, makes the code and the children
                For Each g In {("cboColores", "gvColores", "2805", "AZUL"), ("cboTallas", "gvTallas", "2804", "L")}
                    Ctl(pantalla, g.Item1).Codigo = g.Item3
                    Dim vista = Ctl(pantalla, g.Item2)
                    vista.SetRowCellValue(Enumerable.Range(0, vista.RowCount).First(Function(i) CStr(vista.GetRowCellValue(i, "item")) = g.Item4), "ok", True)
                Next
                Ctl(pantalla, "cbMarca").EditValue = 1
                padre = Ctl(pantalla, "txtPadre").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            Using pantalla As New Man_Producto_Edit
                pantalla.Id_Registro = padre & "AZL"
                pantalla.Show()
                Ctl(pantalla, "cbTipoProducto").EditValue = 1
                Ctl(pantalla, "XtratabControl1").SelectedTabPage = Ctl(pantalla, "tabPrecios")
                Ctl(pantalla, "cboListaPrecios").Codigo = "1"
                Ctl(pantalla, "cboTipoPrecio").Codigo = "1"
                Ctl(pantalla, "txtPrecio").EditValue = 79.9D
                Ctl(pantalla, "btnAgregar").PerformClick()
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            Dim linea = LineaDeVentaRapida(padre & "AZL")
            Assert.Equal({79.9D, 12.19D}, {CDec(linea("precio_unitario")), Math.Round(CDec(linea("importe_impuesto")), 2)})
        Finally
            Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue LIKE 'productos_up%' AND txt LIKE @t", "@t", "%""Codigo_Producto"":""" & padre & "AZL""%")
            Ejecutar("DELETE FROM lista_precio_detalle WHERE codigo_producto = @c", "@c", padre & "AZL")
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto IN (SELECT codigo_producto FROM producto WHERE codigo_padre = @c OR codigo_producto = @c)", "@c", If(padre, ""))
            Ejecutar("DELETE FROM producto WHERE codigo_padre = @c OR codigo_producto = @c", "@c", If(padre, ""))
        End Try
    End Sub

    ''' <summary>Productos (432): a price row deleted from the prices grid is gone from the product's lists once saved (it stayed, and came back
    ''' on reopening); the row kept is updated in place, keeping its offer. A PRECIO PUBLICO row deleted is no longer the list's public price nor
    ''' the product's price that the sale finders (93, 51) show (both kept it).</summary>
    <Fact>
    Public Sub ManProductoEditBorraElPrecioQuitadoDeLaGrilla()
        Dim cod = "PQ" & (Now.Ticks Mod 100000000).ToString
        Try
            TelviZo.BusinessLogic.Producto_BL.Nuevo(New Producto_BE With {.Codigo_Producto = cod, .Producto = "POLO FINA", .Producto2 = "", .Codigo_UniMed = "01", .Codigo_Categoria = "1",
                .Codigo_Linea = "2", .Codigo_SubLinea = "1", .Tipo_Producto = 1, .ListaPrecios = New List(Of Producto_BE.ListaPreciosBE)({
                New Producto_BE.ListaPreciosBE With {.Idlista = 1, .Idprecio = 1, .Precio = 34.9D}, New Producto_BE.ListaPreciosBE With {.Idlista = 1, .Idprecio = 2, .Precio = 27.5D}})})
            Ejecutar("UPDATE lista_precio_detalle SET precio_oferta = 24.9 WHERE codigo_producto = @c AND idprecio = 2", "@c", cod)
            Using pantalla As New Man_Producto_Edit
                pantalla.Id_Registro = cod
                pantalla.Show()
                Ctl(pantalla, "XtratabControl1").SelectedTabPage = Ctl(pantalla, "tabPrecios")
                Dim vista = Ctl(pantalla, "gvPrecios")
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idprecio")) = 1)
                Ctl(pantalla, "btnEliminar").PerformClick()
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            Assert.Equal("2 27.5000 24.9000 0.0000 0.0000", Ejecutar("SELECT string_agg(d.idprecio || ' ' || d.precio || ' ' || d.precio_oferta || ' ' || d.precio_publico || ' ' || b.precio, ',') " &
                         "FROM lista_precio_detalle d JOIN busqueda_producto_venta b ON b.codigo_producto = d.codigo_producto WHERE d.codigo_producto = @c", "@c", cod))
        Finally
            Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue LIKE 'productos_up%' AND txt LIKE @t", "@t", "%""Codigo_Producto"":""" & cod & """%")
            Ejecutar("DELETE FROM lista_precio_detalle WHERE codigo_producto = @c", "@c", cod)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", cod)
        End Try
    End Sub

    ''' <summary>Productos (432): a product saved with no second description (Producto_BL.Nuevo leaves producto2 NULL) opened as Editar
    ''' opens it saves again (validar read the empty field as Nothing and threw, so the save stopped on the support alert).</summary>
    <Fact>
    Public Sub ManProductoEditGrabaOtraVezUnProductoSinSegundaDescripcion()
        Dim cod = "PS" & (Now.Ticks Mod 100000000).ToString
        Try
            TelviZo.BusinessLogic.Producto_BL.Nuevo(New Producto_BE With {.Codigo_Producto = cod, .Producto = "POLO FINA", .Codigo_UniMed = "01", .Codigo_Categoria = "1",
                .Codigo_Linea = "2", .Codigo_SubLinea = "1", .Tipo_Producto = 1})
            Using pantalla As New Man_Producto_Edit
                pantalla.Id_Registro = cod
                pantalla.Show()
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
        Finally
            Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue LIKE 'productos_up%' AND txt LIKE @t", "@t", "%""Codigo_Producto"":""" & cod & """%")
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", cod)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", cod)
        End Try
    End Sub

    ''' <summary>Under the BarCode credential a new product is not saved with a barcode another product already holds (1000100001's):
    ''' the duplicate lookup was skipped for a new product, and the repeated barcode was saved.</summary>
    <Fact>
    Public Sub ManProductoEditNoGrabaUnProductoNuevoConElCodigoDeBarrasDeOtro()
        Dim credencial = General.CredencialSistema, cod As String = Nothing
        Try
            General.CredencialSistema = General.eCredencial.BarCode
            Using pantalla As New Man_Producto_Edit
                pantalla.Id_Registro = ""
                pantalla.Show()
                Ctl(pantalla, "txtNombreProducto").EditValue = "PRUEBA BARRAS"
                Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                Ctl(pantalla, "cbCategoria").EditValue = 1
                Ctl(pantalla, "cbLinea").EditValue = 2
                Ctl(pantalla, "cbSubLinea").EditValue = 1
                Ctl(pantalla, "cbTipoProducto").EditValue = 1
                Ctl(pantalla, "txtCodBarras").EditValue = "7750000000011"
                cod = Ctl(pantalla, "txtCodigo").EditValue
                Ctl(pantalla, "btnGrabar").PerformClick()
                Assert.NotEqual("1", pantalla.Tag)
            End Using
            Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM producto WHERE codigo_producto = @c", "@c", cod)))
        Finally
            General.CredencialSistema = credencial
            Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue LIKE 'productos_up%' AND txt LIKE @t", "@t", "%""Codigo_Producto"":""" & cod & """%")
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", If(cod, ""))
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", If(cod, ""))
        End Try
    End Sub

    ''' <summary>Under COMERCIAL_CAHEZAS2 a category 1 product's code is its sub-line's number and a sequence: a second new product
    ''' of the sub-line gets the next code and saves (the lookup compared 5 characters with the 2-digit prefix, so it got the first one's
    ''' code again and was refused as existing).</summary>
    <Fact>
    Public Sub ManProductoEditDaElCodigoSiguienteAlSegundoProductoDeLaSublineaEnCahezas2()
        Dim credencial = General.CredencialSistema, codigos As New List(Of String)
        Try
            General.CredencialSistema = General.eCredencial.COMERCIAL_CAHEZAS2
            For Each nombre In {"PRUEBA UNO", "PRUEBA DOS"}
                Using pantalla As New Man_Producto_Edit
                    pantalla.Id_Registro = ""
                    pantalla.Show()
                    Ctl(pantalla, "txtNombreProducto").EditValue = nombre
                    Ctl(pantalla, "cbUnidadMedida").EditValue = "01"
                    Ctl(pantalla, "cbCategoria").EditValue = 1
                    Ctl(pantalla, "cbLinea").EditValue = 2
                    Ctl(pantalla, "cbSubLinea").EditValue = 1
                    Ctl(pantalla, "cbTipoProducto").EditValue = 1
                    codigos.Add(Ctl(pantalla, "txtCodigo").EditValue)
                    Ctl(pantalla, "btnGrabar").PerformClick()
                    Assert.Equal("1", pantalla.Tag)
                End Using
            Next
            Assert.Equal(Left(codigos(0), 2) & (CInt(Right(codigos(0), 3)) + 1).ToString("000"), codigos(1))
        Finally
            General.CredencialSistema = credencial
            For Each cod In codigos
                Ejecutar("DELETE FROM torberio_queue.dbo.QUEUE_MQ WHERE queue LIKE 'productos_up%' AND txt LIKE @t", "@t", "%""Codigo_Producto"":""" & cod & """%")
                Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", If(cod, ""))
                Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", If(cod, ""))
            Next
        End Try
    End Sub

    ''' <summary>Máximo y Mínimos (251), Editar: a limit switched to a product that has its own limit in the warehouse is refused (the edit
    ''' skipped the duplicate check, and Topes then saved over the other product's limit).</summary>
    <Fact>
    Public Sub TopeEditadoNoPasaAOtroProductoConTope()
        Try
            TelviZo.BusinessLogic.Producto_BL.nuevoTope(510, 1, 5, "1000100001")
            TelviZo.BusinessLogic.Producto_BL.nuevoTope(510, 2, 9, "1000100002")
            Using pantalla As New TopeEdit With {.Idalmacen = 510, .Codigo_producto = "1000100001"}
                pantalla.Show()
                Ctl(pantalla, "cboProductos").Codigo = "1000100002"
                Ctl(pantalla, "btnAceptar").PerformClick()
                Assert.NotEqual("1", CStr(pantalla.Tag))
            End Using
        Finally
            Ejecutar("DELETE FROM producto_tope WHERE idalmacen = 510 AND codigo_producto IN ('1000100001', '1000100002')")
        End Try
    End Sub

    ''' <summary>Máximo y Mínimos (251): a user who may export products but not delete them gets no Eliminar (it followed the export right).</summary>
    <Fact>
    Public Sub TopesSinPermisoDeEliminarNoMuestranEliminar()
        ConAcceso(General.ePrograma.MantenimientoProducto, eTipoAcceso.Exportacion)
        Try
            Using pantalla As New Topes
                pantalla.Show()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, DirectCast(Ctl(pantalla, "btnEliminar"), DevExpress.XtraBars.BarItem).Visibility)
            End Using
        Finally
            General.TB_Acceso = Nothing
        End Try
    End Sub

    ''' <summary>The line the quick sale (93, from the menu) makes of the product found by its code.</summary>
    Private Shared Function LineaDeVentaRapida(cod As String) As DataRow
        Using principal As New Principal
            principal.Show()
            Dim pantalla = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
            Ctl(pantalla, "busGeneral").Codigo = cod
            Return CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & cod & "'").Single()
        End Using
    End Function

End Class
