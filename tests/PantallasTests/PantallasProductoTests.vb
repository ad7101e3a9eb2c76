Imports Mantenimientos.Win

''' <summary>Product maintenance (Inventarios > Productos, issue 33): a new product and its edit through Man_Producto_Edit as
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
            Using principal As New Principal
                principal.Show()
                Dim pantalla = principal.Abrir(TelviZo.BusinessLogic.Menu_BL.Listar().First(Function(m) m.Formulario = "VentaRapidaRetail"))
                Ctl(pantalla, "busGeneral").Codigo = cod
                Dim linea = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable).Select("codigo_producto = '" & cod & "'").Single()
                Assert.Equal(59.9D, CDec(linea("precio_unitario")))
            End Using
        Finally
            Ejecutar("DELETE FROM lista_precio_detalle WHERE codigo_producto = @c", "@c", cod)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", cod)
        End Try
    End Sub

End Class
