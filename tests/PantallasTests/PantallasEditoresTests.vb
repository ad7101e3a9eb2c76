Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports Mantenimientos.Win

''' <summary>Jobs of 006 screens that rest on the DevExpress stand-in's editors: radio items of one value, a spin box of
''' equal limits, a look-up picked in a grid's new-item row and saved from the bar, the keyboard after a dialog, a grid in a split,
''' a zone that the count clears after each line.</summary>
Public Class PantallasEditoresTests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub ProductosVendidosConsultaElRangoDeHorasElegido()
        Using pantalla As New ProductosVendidos
            pantalla.Show()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            ' both items carry the value Nothing: the one clicked is the one chosen
            Dim rango = DirectCast(Ctl(pantalla, "rgOpcion"), Control).Controls(0).Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = "Por rango hora")
            Assert.True(rango.Width >= TextRenderer.MeasureText(rango.Text, rango.Font).Width)   ' its caption in sight
            rango.PerformClick()
            Assert.True(DirectCast(Ctl(pantalla, "teHoraIni"), Control).Visible)
            ' the arrow keys move the choice as clicks do
            For Each tecla In {Keys.Left, Keys.Right}
                rango.PreProcessMessage(Message.Create(rango.Handle, &H100, New IntPtr(tecla), IntPtr.Zero))
                Assert.Equal(tecla = Keys.Right, DirectCast(Ctl(pantalla, "teHoraIni"), Control).Visible)
            Next
            pantalla.Buscar()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Assert.Equal(Format(Math.Max(Now.Hour - 1, 0), "00"), CStr(pantalla.GetType().GetField("HoraIni", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pantalla)))
        End Using
    End Sub

    <Fact>
    Public Sub UnaSerieGrabaLosItemsQueMuestra()
        Dim serie = 7000 + CInt(Now.Ticks Mod 2000)
        Try
            Using pantalla As New SerieDocumentoEdit
                pantalla.Show()
                Ctl(pantalla, "cboDocumentos").Codigo = "005"
                Ctl(pantalla, "txtSerie").EditValue = serie
                ' the designer gives Nº Items equal limits (1 and 1): the box is not limited
                Dim items As DevExpress.XtraEditors.SpinEdit = Ctl(pantalla, "seItems")
                items.Inner.Text = "15"
                items.RefreshEditValue()
                Assert.Equal("15", items.Inner.Text)
                pantalla.Grabar()
            End Using
            Assert.Equal(15, CInt(Ejecutar("SELECT numero_items FROM documento_serie WHERE codigo_documento = '005' AND numero_serie = @s", "@s", serie)))
        Finally
            Ejecutar("DELETE FROM documento_serie WHERE codigo_documento = '005' AND numero_serie = @s", "@s", serie)
        End Try
    End Sub

    ''' <summary>Serie de Documento: a new serie whose number the document already has, saved under another branch, is refused as
    ''' repeated (a number is unique per document) and the saved one stays as it was.</summary>
    <Fact>
    Public Sub UnaSerieYaGrabadaEnOtraSucursalSeRechazaComoRepetida()
        Dim serie = 5000 + CInt(Now.Ticks Mod 2000)
        Ejecutar("INSERT INTO documento_serie (codigo_documento, numero_serie, serie, idsucursal, idempresa, numero_items) VALUES ('005', @s, 'T999', 99, 1, 10)", "@s", serie)
        Try
            Dim antes = Application.OpenForms.Cast(Of Form).ToList()
            Using pantalla As New SerieDocumentoEdit
                pantalla.Show()
                Ctl(pantalla, "cboDocumentos").Codigo = "005"
                Ctl(pantalla, "txtSerie").EditValue = serie
                pantalla.Grabar()
                Assert.Contains("El numero de serie ya existe.", Application.OpenForms.Cast(Of Form).Except(antes).Where(Function(f) f.Text = "Denegado").Select(Function(f) f.Controls.OfType(Of Label).First().Text))
            End Using
            Assert.Equal(10, CInt(Ejecutar("SELECT numero_items FROM documento_serie WHERE codigo_documento = '005' AND numero_serie = @s", "@s", serie)))
        Finally
            Ejecutar("DELETE FROM documento_serie WHERE codigo_documento = '005' AND numero_serie = @s", "@s", serie)
        End Try
    End Sub

    <Fact>
    Public Sub UnaFaseSeGrabaConElResponsableElegidoEnLaFilaNueva()
        Dim nombre = "FASE DX " & (Now.Ticks Mod 1000000000)
        Dim id = CInt(Ejecutar("INSERT INTO fase_responsable (idfase, responsable) VALUES (-1, @r) RETURNING idresponsable", "@r", "RESPONSABLE " & nombre))
        Try
            Using pantalla As New Man_fase_Edit
                pantalla.Id_Registro = 0
                pantalla.Show()
                Ctl(pantalla, "txtDesc").EditValue = nombre
                Ctl(pantalla, "TxtOrden").EditValue = 99
                Ctl(pantalla, "ChProduccion").Checked = True
                Dim grilla As Control = Ctl(pantalla, "GridControl1")
                Dim responsables = grilla.Controls.OfType(Of DataGridView)().Single()
                ' the user opens the look-up of the new-item row, picks the responsible and clicks Grabar with the list still open
                responsables.CurrentCell = responsables.Rows(0).Cells(0)
                responsables.BeginEdit(True)
                Esperar(Function() grilla.Controls.OfType(Of Panel)().Any(Function(p) p.Visible))   ' the look-up shows once the grid has handled the edit's messages
                Dim lista = DirectCast(grilla.Controls.OfType(Of Panel)().Single(Function(p) p.Visible).Controls.OfType(Of DevExpress.XtraEditors.LookUpEdit)().Single().Inner, ComboBox)
                lista.SelectedIndex = lista.Items.IndexOf("RESPONSABLE " & nombre)
                DirectCast(Ctl(pantalla, "btnGrabar"), BarItem).PerformClick()
            End Using
            Assert.Equal(nombre, Ejecutar("SELECT f.fase FROM fase_responsable_detalle r JOIN fase f ON f.idfase = r.idfase WHERE r.idresponsable = @r", "@r", id))
        Finally
            Ejecutar("DELETE FROM fase_responsable_detalle WHERE idresponsable = @r", "@r", id)
            Ejecutar("DELETE FROM fase WHERE fase = @f", "@f", nombre)
            Ejecutar("DELETE FROM fase_responsable WHERE idresponsable = @r", "@r", id)
        End Try
    End Sub

    <Fact>
    Public Sub LaListaDeGruposTieneElTecladoAlCerrarseElGrupoEditado()
        Dim usuario = ConfigurationManager.AppSettings("usuario_id")
        ConfigurationManager.AppSettings.Set("usuario_id", "ADMIN")   ' who may edit groups
        General.TB_Acceso = Nothing
        General.TB_Estados = TelviZo.BusinessLogic.Estado_BL.Listar_Todos()   ' as the program's start loads them
        Try
            Using lista As New Man_Erp_Grupo, t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub(s, e)
                                       For Each f In Application.OpenForms.OfType(Of Man_Erp_Grupo_Edit)().Where(Function(x) x.Visible).ToList()
                                           f.Close()
                                       Next
                                   End Sub
                lista.Show()
                Application.DoEvents()
                Dim grupos = DirectCast(Ctl(lista, "GridControl1"), Control).Controls.OfType(Of DataGridView)().Single()
                grupos.Focus()
                ' Editar with no group chosen shows its alert, which stays open while the group is edited (as an earlier screen's alert stays until its timer ends)
                Ctl(lista, "GridView2").FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle
                DirectCast(Ctl(lista, "btnEditar"), BarItem).PerformClick()
                Ctl(lista, "GridView2").FocusedRowHandle = 0
                t.Start()
                DirectCast(Ctl(lista, "btnEditar"), BarItem).PerformClick()   ' F2 opens the group; closing it hands the keys back to the list
                t.Stop()
                Application.DoEvents()
                Assert.True(grupos.Focused)
            End Using
        Finally
            ConfigurationManager.AppSettings.Set("usuario_id", usuario)
            General.TB_Acceso = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub ElAtajoDeExportarQueFallaMuestraElErrorTambienTrasUnMensaje()
        Dim usuario = ConfigurationManager.AppSettings("usuario_id")
        ConfigurationManager.AppSettings.Set("usuario_id", "ADMIN")   ' who may export groups
        General.TB_Acceso = Nothing
        Dim errores As New List(Of Exception)
        Dim mostrar As Threading.ThreadExceptionEventHandler = Sub(s, e) errores.Add(e.Exception)
        AddHandler Application.ThreadException, mostrar   ' as the program's start shows them
        Try
            Using lista As New Man_Erp_Grupo
                lista.Show()
                Application.DoEvents()
                Dim grupos = DirectCast(Ctl(lista, "GridControl1"), Control).Controls.OfType(Of DataGridView)().Single()
                ' F4 on the list, then as Mono hands it over after a plain MessageBox closed: to no window. Exportar writes the sheet
                ' and Process.Start refuses it here; the exception ended the program from the bar's key filter.
                For Each ventana In {grupos.Handle, IntPtr.Zero}
                    Assert.True(Application.FilterMessage(Message.Create(ventana, &H100, New IntPtr(Keys.F4), IntPtr.Zero)))
                Next
                Application.DoEvents()   ' the second key, given again to the list
                Assert.Equal(2, errores.OfType(Of System.ComponentModel.Win32Exception)().Count())
            End Using
        Finally
            RemoveHandler Application.ThreadException, mostrar
            ConfigurationManager.AppSettings.Set("usuario_id", usuario)
            General.TB_Acceso = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub ElPlanMuestraSusFasesJuntoAlDetalle()
        Using pantalla As New PlanLista
            pantalla.Show()
            Application.DoEvents()
            Assert.True(DirectCast(Ctl(pantalla, "gcFase"), Control).Right < DirectCast(Ctl(pantalla, "gcDetalle"), Control).Left)
        End Using
    End Sub

    <Fact>
    Public Sub LaTomaDeInventarioMuestraLaZonaQueLimpiaTrasCadaLinea()
        Dim zona = "ZONA DX " & (Now.Ticks Mod 1000000000)
        Dim id = CInt(Ejecutar("INSERT INTO zona (zona) VALUES (@z) RETURNING idzona", "@z", zona))
        Try
            Using pantalla As New InventarioEdit
                pantalla.Show()
                Terminado(Ctl(pantalla, "BackgroundWorker1"))
                Ctl(pantalla, "busGeneral").Codigo = "1000100001"   ' scanned first: the count asks for the zone
                Dim zonas As DevExpress.XtraEditors.LookUpEdit = Ctl(pantalla, "cboZona")
                Dim lista = DirectCast(zonas.Inner, ComboBox)
                lista.SelectedIndex = lista.Items.IndexOf(zona)
                Dim lineas = DirectCast(DirectCast(Ctl(pantalla, "GridControl1"), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
                Assert.Equal(id, CInt(lineas.Rows(0)("idzona")))
                ' the line took the zone and the count cleared it for the next scan: the box shows no zone
                Assert.Equal("", lista.Text)
            End Using
        Finally
            Ejecutar("DELETE FROM zona WHERE idzona = @z", "@z", id)
        End Try
    End Sub

    ''' <summary>A count opened again shows each line's zone (the zone the count lists, saved as the line's idzona).</summary>
    <Fact>
    Public Sub LaTomaDeInventarioAbiertaMuestraLaZonaDeCadaLinea()
        Dim zona = "ZONA TI " & (Now.Ticks Mod 1000000000)
        Dim id = CInt(Ejecutar("INSERT INTO zona (zona) VALUES (@z) RETURNING idzona", "@z", zona))
        Dim BE As New TomaInventario_BE With {.Codigo_Almacen = "1", .Fecha = Now, .Glosa = zona,
            .Detalles = New List(Of TomaInventario_BE.DetalleBE)({New TomaInventario_BE.DetalleBE With {.Secuencia = 1, .Codigo_Producto = "1000100001", .Cantidad = 1, .IdZona = id}})}
        TelviZo.BusinessLogic.TomaInventario_BL.Nuevo(BE)
        Using pantalla As New InventarioEdit With {.Id_Registro = BE.Codigo_Inventario, .Codigo_Almacen = 1}
            pantalla.Show()
            Terminado(Ctl(pantalla, "BackgroundWorker1"))
            Assert.Equal(zona, CStr(DirectCast(DirectCast(Ctl(pantalla, "GridControl1"), DevExpress.XtraGrid.GridControl).DataSource, DataTable).Rows(0)("zona")))
        End Using
    End Sub

End Class
