' Drives the product, product-characteristic, guide-billing, fabric-product and promotion edit
' screens through their own controls, then checks the grids, form fields or database rows those
' actions leave. Tests that need data insert it with a key built from the clock's ticks and delete
' it in Finally, so a failed assertion still removes the rows, with detail rows deleted before
' their header. Controls are reached by name through Ctl, and Campo reads a private field where
' the screen keeps a table outside any control. Each screen is shown before its controls are
' touched, so its load handlers have already filled the combos and grids.
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win
Imports TelviZo.BusinessLogic

''' <summary>Handlers of the product, promotion and billing screens (part H), run as their callers open the screens.</summary>
Public Class PantallasHTests

    ''' <summary>
    ''' Runs before every test, since xUnit builds a new instance of the class for each Fact.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' The name must be a non-public instance field reachable from the form's runtime type;
    ''' GetField does not return private fields declared on a base class.
    ''' </summary>
    Private Shared Function Campo(pantalla As Form, nombre As String) As Object
        Return pantalla.GetType().GetField(nombre, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla)
    End Function

    <Fact>
    Public Sub ProductoCompletoEditGrabaLaDescripcionYCaracteristicas()
        ' Ticks Mod 100000000 keeps at most eight digits, so ticks ending in 12345678 give the
        ' code PH12345678.
        Dim cod = "PH" & (Now.Ticks Mod 100000000).ToString
        ' The product starts as 'ANTES', so reading 'DESPUES' later shows that Grabar wrote the
        ' edited name to the table.
        Ejecutar("INSERT INTO producto (codigo_producto, producto, codigo_unimed, codigo_categoria, codigo_estado) VALUES (@c, 'ANTES', '01', 1, '01')", "@c", cod)
        Try
            Using pantalla As New ProductoCompletoEdit
                pantalla.Id_Registro = cod
                pantalla.Show()
                Ctl(pantalla, "txtProducto").EditValue = "DESPUES"
                ' The characteristic combos sit on the second tab page, so it is selected before
                ' they are set, as a user would open it first.
                Ctl(pantalla, "XtraTabControl1").SelectedTabPage = Ctl(pantalla, "XtraTabPage2")
                Ctl(pantalla, "cboCaracteristicas").Codigo = "17"
                Ctl(pantalla, "cboItemsCaracteristicas").Codigo = "1"
                Ctl(pantalla, "btnAgregarCaracteristica").PerformClick()
                Ctl(pantalla, "btnGrabar").PerformClick()
                ' Checked inside Using, while the screen still exists; Tag holds "1" after its
                ' save.
                Assert.Equal("1", pantalla.Tag)
            End Using
            ' Read after the screen is disposed, so these checks see the database rows and not the
            ' screen's fields.
            Assert.Equal("DESPUES", Ejecutar("SELECT producto FROM producto WHERE codigo_producto = @c", "@c", cod))
            Assert.Equal(1, CInt(Ejecutar("SELECT iditem FROM producto_caracteristica WHERE codigo_producto = @c AND idcaracteristica = 17", "@c", cod)))
        Finally
            ' The characteristic rows for the code are removed before the product row itself.
            Ejecutar("DELETE FROM producto_caracteristica WHERE codigo_producto = @c", "@c", cod)
            Ejecutar("DELETE FROM producto WHERE codigo_producto = @c", "@c", cod)
        End Try
    End Sub

    <Fact>
    Public Sub ManProductoEditAdmiteUnItemPorCaracteristica()
        Using pantalla As New Man_Producto_Edit
            pantalla.Show()
            Ctl(pantalla, "XtratabControl1").SelectedTabPage = Ctl(pantalla, "XtraTabPage2")
            ' The same characteristic, 17, is added twice with items 1 and 2.
            For Each item In {"1", "2"}
                Ctl(pantalla, "cboCaracteristicas").Codigo = "17"
                Ctl(pantalla, "cboItemsCaracteristicas").Codigo = item
                Ctl(pantalla, "btnAgregarCaracteristica").PerformClick()
            Next
            Dim tb = DirectCast(Ctl(pantalla, "gcCaracteristicas").DataSource, DataTable)
            ' Joins the item of every grid row for characteristic 17: two accepted adds would give
            ' "1,2", so "1" means the second add was refused.
            Assert.Equal("1", String.Join(",", tb.Select("idcaracteristica = 17").Select(Function(r) r("iditem").ToString)))
        End Using
    End Sub

    <Fact>
    Public Sub FacturarGuiasCargaElSaldoDeLaGuiaMarcada()
        ' Adding 900000000 to an eight-digit remainder keeps the id between 900000000 and
        ' 999999999, inside Integer; a remainder of 1234 gives 900001234.
        Dim id = CInt(Now.Ticks Mod 100000000) + 900000000
        Ejecutar("INSERT INTO kardex (idkardex, idalmacen, codigo_documento, numero_serie, numero_documento, fecha, tipo_movimiento, idpersona, codigo_estado) " &
                 "VALUES (@k, 1, '005', 1, 77, @f, 'S', 1, '01')", "@k", id, "@f", Now)
        Ejecutar("INSERT INTO detalle_kardex (idkardex, secuencia, codigo_producto, cantidad, cantidad_facturada, precio_venta) VALUES (@k, 1, '1000100001', 10, 4, 50)", "@k", id)
        Try
            Using pantalla As New FacturarGuias
                pantalla.Show()
                ' Loads the same unbilled-outputs table the screen uses, filtered to this guide
                ' alone, so row 0 is the inserted guide.
                Dim tb = Kardex_BL.salidasPorFacturar(0, "a.idkardex = " & id)
                ' The check column is added by hand and starts False, so setting it True in the
                ' grid is a real change that the grid's handlers react to.
                tb.Columns.Add("ok", GetType(Boolean))
                tb.Rows(0)("ok") = False
                ' The private TB field is set as well, so the screen's handlers work on the table
                ' the grid shows.
                pantalla.GetType().GetField("TB", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(pantalla, tb)
                Ctl(pantalla, "gcPrincipal").DataSource = tb
                ' Ticking the row fills gcDetalle; the detail table is read right after, with no
                ' wait.
                Ctl(pantalla, "gvPrincipal").SetRowCellValue(0, "ok", True)
                Dim det = DirectCast(Ctl(pantalla, "gcDetalle").DataSource, DataTable)
                ' Ten sent, four already invoiced: six left, at 50 each.
                Assert.Equal(6D, CDec(det.Rows(0)("atender_ahora")))
                Assert.Equal(300D, CDec(det.Rows(0)("importe")))
            End Using
        Finally
            Ejecutar("DELETE FROM detalle_kardex WHERE idkardex = @k", "@k", id)
            Ejecutar("DELETE FROM kardex WHERE idkardex = @k", "@k", id)
        End Try
    End Sub

    <Fact>
    Public Sub ProductoTelasEditHaceUnHijoPorColorMarcado()
        Using pantalla As New ProductoTelasEdit
            pantalla.Show()
            Ctl(pantalla, "cboCaracteristicasColorTelas").Codigo = "2802"
            Dim colores = DirectCast(Ctl(pantalla, "GridControl1").DataSource, DataTable)
            ' Ticks the ok cell of the row whose abreviado is "NG"; the children grid is rebuilt
            ' from the ticked colors.
            Ctl(pantalla, "GridView1").SetRowCellValue(Array.IndexOf(colores.Select().Select(Function(r) r("abreviado").ToString).ToArray, "NG"), "ok", True)
            Dim hijos = DirectCast(Ctl(pantalla, "GridControl2").DataSource, DataTable)
            ' A child's code is the generic code followed by the color abbreviation, so a generic
            ' code G gives GNG.
            Assert.Equal(Ctl(pantalla, "txtGenerico").EditValue & "NG", hijos.Rows(0)("codigo"))
            Assert.Equal(1, hijos.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub MotorPromocionesEditNumeraLosGruposNuevos()
        Using pantalla As New MotorPromocionesEdit
            pantalla.Show()
            ' The new-group button sits on the page3Grupos tab.
            Ctl(pantalla, "XtraTabControl1").SelectedTabPage = Ctl(pantalla, "page3Grupos")
            Ctl(pantalla, "btnNuevoGrupo").PerformClick()
            Ctl(pantalla, "btnNuevoGrupo").PerformClick()
            ' TBGrupo is not bound to any control here, so it is read from the private field.
            Dim tb = DirectCast(Campo(pantalla, "TBGrupo"), DataTable)
            ' Two clicks must number the groups 1 and 2 in row order; a repeated or skipped number
            ' changes the joined text.
            Assert.Equal("1,2", String.Join(",", tb.Rows.Cast(Of DataRow)().Select(Function(r) r("SECUENCIA").ToString)))
        End Using
    End Sub

End Class
