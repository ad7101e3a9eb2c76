' Drives screens built on DevExpress controls and acts as a user would by reaching into their
' inner parts. It uses reflection on private members, or the child controls they hold: a
' DataGridView in each grid, ToolStrips in the bar docks, RadioButtons in a radio group. Tests
' open a screen, often after seeding rows through Ejecutar or the business-logic classes. They
' then click or edit, and check either what the screen shows or the rows saved in the database.
' Screens that load on BackgroundWorker1 are awaited by pumping Application.DoEvents until the
' worker stops or 60 seconds pass. Rows seeded with Ejecutar or saved under a tick-based name are
' deleted in Finally blocks, children first.
Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports Mantenimientos.Win

''' <summary>Jobs of 006 screens that rest on the DevExpress stand-in: a pick in a finder, the bar of a
''' designer that leaves its dock controls undocked, a grid's new-item row, a bound grid given new columns, a pivot's fields
''' moved out of the filter area, a checked combo's ticks, a time column, a quantity typed in the product picker.</summary>
Public Class PantallasDevExpressTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so Entorno.Iniciar runs before every one of them.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>
    ''' Returns the single DataGridView among a grid control's children. Single throws when there is
    ''' none or more than one, so the test fails at once if the grid's make-up changes.
    ''' </summary>
    Private Shared Function Tabla(grilla As Control) As DataGridView
        Return grilla.Controls.OfType(Of DataGridView)().Single()
    End Function

    <Fact>
    Public Sub ElBuscadorEligeUnDepartamentoConUnaSolaListaYDevuelveElTeclado()
        Using pantalla As New ClienteEdit
            pantalla.Id_Registro = 0
            pantalla.Show()
            Dim buscador As UC_Buscador_Nuevo = Ctl(pantalla, "cboDepartamento")
            ' miembro reads a non-public instance property of the finder by name, which is how the
            ' test reaches its inner grid and view.
            Dim miembro = Function(nombre As String) buscador.GetType().GetProperty(nombre, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(buscador)
            Dim texto = buscador.popTexto
            Dim abiertas = 0
            ' Counting Popup events shows whether the list opened exactly once when the arrow's
            ' own handler also shows it.
            AddHandler texto.Popup, Sub() abiertas += 1

            texto.ShowPopup()   ' the arrow: its QueryPopUp searches and shows the list itself
            Assert.Equal(1, abiertas)
            Dim tb = DirectCast(miembro("GridControl1").DataSource, DataTable)
            ' Focuses the row whose ubigeo is LIMA using its index in the DataTable. This relies
            ' on the grid rows following the table's order.
            DirectCast(miembro("GridView1"), GridView).FocusedRowHandle = tb.Rows.IndexOf(tb.Select("ubigeo = 'LIMA'")(0))
            ' Seleccionar takes the focused row, so the focus must be set first.
            buscador.Seleccionar()

            Assert.Equal("LIMA", buscador.Descripcion)
            Assert.False(texto.IsPopupOpen)
            ' Under Mono a drop-down closed without being dismissed keeps the keyboard: the next key ended the program.
            Dim teclado = GetType(Application).GetProperty("KeyboardCapture", BindingFlags.Static Or BindingFlags.NonPublic)
            ' KeyboardCapture is a non-public static property of Application. Where the runtime
            ' lacks it the check is skipped; where it exists, it must be empty after the pick.
            If teclado IsNot Nothing Then Assert.Null(teclado.GetValue(Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub LaBarraSeMuestraAunqueElDisenadorNoAcoplaSusControles()
        Using pantalla As New Man_Usuario_Edit
            pantalla.Show()
            ' Gathers every ToolStrip item from every dock control of the BarManager, wherever the
            ' designer left the dock.
            Dim items = DirectCast(Ctl(pantalla, "BarManager1"), BarManager).DockControls.
                SelectMany(Function(d) d.Controls.OfType(Of ToolStrip)()).SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)())
            ' Only Available items count, so the check fails if the Save caption exists but is
            ' hidden.
            Assert.Contains(DirectCast(Ctl(pantalla, "btnGrabar"), BarItem).Caption, items.Where(Function(i) i.Available).Select(Function(i) i.Text))
        End Using
    End Sub

    <Fact>
    Public Sub UnGrupoNuevoSeGrabaConElUsuarioEscritoEnLaFilaNueva()
        ' The tick suffix keeps the group name unique between runs, and the Finally block uses
        ' that name to find what to delete.
        Dim nombre = "GRUPO DX " & (Now.Ticks Mod 1000000000)
        Try
            Using pantalla As New Man_Erp_Grupo_Edit
                pantalla.Id_Registro = 0
                pantalla.Show()
                Ctl(pantalla, "txtDesc").EditValue = nombre
                Dim usuarios = Tabla(Ctl(pantalla, "GridControl1"))
                Assert.Equal(1, usuarios.RowCount)   ' no members yet: only the new-item row
                usuarios.Rows(0).Cells(0).Value = "VENTAS"
                ' DoEvents lets the grid post the typed member from the new-item row before the
                ' save reads it.
                Application.DoEvents()
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            ' STRING_AGG over the group's members must be exactly VENTAS, so a missing or
            ' duplicated member fails.
            Assert.Equal("VENTAS", Ejecutar("SELECT STRING_AGG(u.codigo_usuario, ',') FROM erp_grupo g JOIN erp_grupo_usuario u ON u.idgrupo = g.idgrupo WHERE g.grupo = @g", "@g", nombre))
        Finally
            ' Members are deleted before the group they point at.
            Ejecutar("DELETE FROM erp_grupo_usuario WHERE idgrupo IN (SELECT idgrupo FROM erp_grupo WHERE grupo = @g)", "@g", nombre)
            Ejecutar("DELETE FROM erp_grupo WHERE grupo = @g", "@g", nombre)
        End Try
    End Sub

    <Fact>
    Public Sub PuntosChicMuestraLosMovimientosDespuesDeLosSaldos()
        ' '8' plus nine zero-padded digits from the clock, e.g. a remainder of 42 gives
        ' 8000000042.
        Dim numero = "8" & (Now.Ticks Mod 1000000000).ToString("000000000")
        ' The card belongs to persona 3. Its new idtarjeta, returned by RETURNING, is used for the
        ' movements and the cleanup.
        Dim id = CInt(Ejecutar("INSERT INTO puntos_tarjeta (numero_tarjeta, idpersona, dni, nombre) VALUES (@n, 3, '12345678', 'TITULAR DX') RETURNING idtarjeta", "@n", numero))
        Try
            ' Two movements on the card, one of 5 points and one of -2, both expiring a year
            ' ahead.
            Ejecutar("INSERT INTO puntos_movimiento (idtarjeta, tipo, puntos, importe, documento, fecha_vencimiento, idsucursal) VALUES " &
                     "(@t, 1, 5, 100, 'B001-1', @v, 1), (@t, 2, -2, 10, 'B001-2', @v, 1)", "@t", id, "@v", Today.AddYears(1))
            Using pantalla As New PuntosChicGaldabex
                pantalla.Show()
                Ctl(pantalla, "txtNumeroTarjeta").EditValue = numero
                ' Runs the balance load's start and finish, then the movement load's start and
                ' finish, directly and in that order. This is the order the test name says
                ' movements must follow.
                pantalla.hilo_saldo_inicio()
                pantalla.hilo_saldo_fin()
                pantalla.hilo_movimiento_inicio()
                pantalla.hilo_movimiento_fin()
                Dim movimientos = Tabla(Ctl(pantalla, "GridControl1"))
                ' Both seeded movements must appear, under a grid that has a Total Puntos column.
                Assert.Equal(2, movimientos.RowCount)
                Assert.Contains("Total Puntos", movimientos.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
            End Using
        Finally
            Ejecutar("DELETE FROM puntos_movimiento WHERE idtarjeta = @t", "@t", id)
            Ejecutar("DELETE FROM puntos_tarjeta WHERE idtarjeta = @t", "@t", id)
        End Try
    End Sub

    <Fact>
    Public Sub ProfundidadMuestraLasVentasDeLosCamposLlevadosAFilasYDatos()
        Using pantalla As New DMProfundidad
            pantalla.Show()
            Ctl(pantalla, "deFechaInicio").EditValue = New Date(2000, 1, 1)
            Dim pivot As Control = Ctl(pantalla, "PivotGridControl1")
            ' The designer leaves every field in the filter area: the user takes Sucursal to the rows and the net sale to the data.
            Dim menu = DirectCast(pivot.GetType().GetField("areaMenu", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pivot), ContextMenuStrip)
            ' Each entry is "field button text|area item text". The field's button in the pivot's
            ' FlowLayoutPanel is clicked, then the area item, then the menu is closed.
            For Each campo In {"Sucursal|Filas", "Venta Neta Actual|Datos"}
                pivot.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Button)().Single(Function(b) b.Text = campo.Split("|"c)(0)).PerformClick()
                menu.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = campo.Split("|"c)(1)).PerformClick()
                menu.Close()
                Application.DoEvents()
            Next
            pantalla.Buscar()
            Dim trabajo = DirectCast(Ctl(pantalla, "BackgroundWorker1"), System.ComponentModel.BackgroundWorker), limite = Now.AddSeconds(60)
            ' Buscar works on BackgroundWorker1. The loop waits until the worker is idle and the
            ' pivot has a DataSource, giving up after 60 seconds so that a hang fails the asserts
            ' instead of the run.
            Do While (trabajo.IsBusy OrElse pivot.GetType().GetProperty("DataSource").GetValue(pivot) Is Nothing) AndAlso Now < limite
                Application.DoEvents()
            Loop
            Dim celdas = Tabla(pivot)
            ' Only the row field and the data field must show, as columns, in that order.
            Assert.Equal({"Sucursal", "Venta Neta Actual"}, celdas.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
            Assert.Contains("SEDE PRINCIPAL", celdas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
        End Using
    End Sub

    <Fact>
    Public Sub DocumentosDeVentasFiltraPorElAlmacenMarcadoEnSuLista()
        Using pantalla As New BuscarDocumentosVentas
            pantalla.Show()
            Dim almacenes As DevExpress.XtraEditors.CheckedComboBoxEdit = Ctl(pantalla, "cboSucursal")
            almacenes.ShowPopup()
            ' the user ticks the warehouse in the drop-down's list and closes it
            Dim casillas = DirectCast(almacenes.GetType().GetField("list", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(almacenes), CheckedListBox)
            ' If ALMACEN PRINCIPAL is missing, FindIndex returns -1 and SetItemChecked throws, so
            ' the test fails right there.
            casillas.SetItemChecked(casillas.Items.Cast(Of Object)().ToList().FindIndex(Function(i) i.ToString() = "ALMACEN PRINCIPAL"), True)
            almacenes.ClosePopup()
            ' After the popup closes, EditValue holds the ticked warehouse's key "1" and Text
            ' holds its name.
            Assert.Equal("1", CStr(almacenes.EditValue))
            Assert.Equal("ALMACEN PRINCIPAL", almacenes.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LosHorariosMuestranSusHorasDeEntradaYSalida()
        Using pantalla As New RegistrarHorario
            pantalla.Show()
            Dim vista = DirectCast(Ctl(pantalla, "GridView1"), GridView)
            ' Single requires exactly one row named OFICINA 09:00-18:00.
            Dim fila = Enumerable.Range(0, vista.RowCount).Single(Function(i) CStr(vista.GetRowCellValue(i, "horario")) = "OFICINA 09:00-18:00")
            ' The luning cell must show nine o'clock exactly as "hh:mm tt" formats it under the
            ' current culture, so the column is displayed as a time.
            Assert.Equal(New Date(1900, 1, 1, 9, 0, 0).ToString("hh:mm tt"), vista.GetRowCellDisplayText(fila, "luning"))
        End Using
    End Sub

    <Fact>
    Public Sub UnDocumentoSeGrabaAlHaberElegidoEnSuGrupo()
        Dim nombre = "DOC DX " & (Now.Ticks Mod 1000000000)
        Try
            Using pantalla As New Man_Documento_Edit
                pantalla.Id_Registro = ""
                pantalla.Show()
                Application.DoEvents()
                Ctl(pantalla, "txtDesc").EditValue = nombre
                Ctl(pantalla, "txtAbrev").EditValue = "DXH"
                Dim grupo As Control = Ctl(pantalla, "rgDH")
                ' The radio group's first child is the box that holds its RadioButtons.
                Dim caja = grupo.Controls(0)
                Dim haber = caja.Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = "Haber")
                Assert.True(caja.ClientRectangle.Contains(haber.Bounds.Location) AndAlso haber.Right <= caja.ClientSize.Width)   ' in sight, so it can be clicked
                haber.PerformClick()
                Ctl(pantalla, "btnGrabar").PerformClick()
            End Using
            ' Choosing Haber must be saved as "H" in the dh column.
            Assert.Equal("H", Ejecutar("SELECT dh FROM documento WHERE documento = @d", "@d", nombre))
        Finally
            Ejecutar("DELETE FROM documento WHERE documento = @d", "@d", nombre)
        End Try
    End Sub

    <Fact>
    Public Sub OrdenesDeProduccionMuestraSuListaDeOrdenes()
        Using pantalla As New ProductosProceso
            pantalla.Show()
            ' DoEvents lets layout run before visibility is checked.
            Application.DoEvents()
            ' the designer collapses its split without naming a panel to collapse: both stay
            Assert.True(DirectCast(Ctl(pantalla, "gcPrincipal"), Control).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EditarUnaOrdenDeProduccionMuestraSusUnidadesYServicios()
        ' The order has one line of 120 units. After nuevo returns True, BE.IDOT is the id the
        ' screen is opened with.
        Dim BE As New Produccion_BE With {.FECHA_INICIO = Today, .FECHA_CIERRE = Today.AddDays(20), .CODIGO_ESTADO = "01",
            .DETALLES = New System.Collections.Generic.List(Of Produccion_BE.DetalleBE) From {New Produccion_BE.DetalleBE With {.CODIGO_PRODUCTO = "1000100001", .PRODUCCION = 120}}}
        Assert.True(New TelviZo.BusinessLogic.Produccion_BL().nuevo(BE))
        Using pantalla As New GastosFabricacion With {.Id = BE.IDOT}
            pantalla.Show()
            ' The units shown must equal the 120 on the order's only line.
            Assert.Equal(120D, CDec(DirectCast(Ctl(pantalla, "txtUnidadesProduccion"), DevExpress.XtraEditors.BaseEdit).EditValue))
            Assert.True(DirectCast(DirectCast(Ctl(pantalla, "gcOrden"), DevExpress.XtraGrid.GridControl).DataSource, DataTable).Columns.Contains("importe_soles"))
        End Using
        ' An order with no production lines yet: its unit cost is 0, not left unset by a division by zero.
        Dim vacia As New Produccion_BE With {.FECHA_INICIO = Today, .FECHA_CIERRE = Today.AddDays(20), .CODIGO_ESTADO = "01", .DETALLES = New System.Collections.Generic.List(Of Produccion_BE.DetalleBE)}
        Assert.True(New TelviZo.BusinessLogic.Produccion_BL().nuevo(vacia))
        Using pantalla As New GastosFabricacion With {.Id = vacia.IDOT}
            pantalla.Show()
            ' Equal(Of Object) compares the boxed EditValue with 0D, so it must be a Decimal zero,
            ' not Nothing or an integer 0.
            Assert.Equal(Of Object)(0D, DirectCast(Ctl(pantalla, "txtCostoUnitarioProduccionSoles"), DevExpress.XtraEditors.BaseEdit).EditValue)
        End Using
    End Sub

    ''' <summary>Tallas y Colores of a development order with its size, colour and quantity saved: with the colour unticked, Agregar is refused,
    ''' and Grabar then keeps the order's size, colour and quantity as the grid still shows them.</summary>
    <Fact>
    Public Sub TallasYColoresRechazadoAgregarGrabaLoQueMuestra()
        ' A development order with a tick-based code, so each run makes a new one.
        Dim BE As New OrdenDesarrollo_BE With {.codigo = "OD-" & Now.Ticks, .descripcion = "CASACA", .unidades = 30, .FECHA_CREACION = Now}
        Assert.True(TelviZo.BusinessLogic.OrdenDesarrollo_BL.Nuevo(BE, New foto_produccion_be With {.image = New Byte() {137, 80, 78, 71}}))
        ' Saves one combination on the order (colour 1, size 3, quantity 5), with the size and
        ' colour lists filtered from the catalogues to those ids.
        TelviZo.BusinessLogic.TallasyColores_BL.Actualizar(New System.Collections.Generic.List(Of TallasyColores_BE) From {New TallasyColores_BE With {.idod = BE.idod, .idcolor = 1, .idtalla = 3, .cantidad = 5}},
            BE.idod, TelviZo.BusinessLogic.TallasyColores_BL.Lista_Todos_Tallas(0).Select("idtalla = 3"), TelviZo.BusinessLogic.TallasyColores_BL.Lista_Todos_Colores(0).Select("idcolor = 1"))
        Using pantalla As New tallasycolores With {.Id_Registro = BE.idod}
            pantalla.Show()
            ' Unticks colour 1 in the table behind the colours grid, so Agregar is then refused.
            DirectCast(Ctl(pantalla, "gcColores").DataSource, DataTable).Select("idcolor = 1")(0)("ok") = False
            Ctl(pantalla, "btnAgregar").PerformClick()
            Ctl(pantalla, "btnGrabar").PerformClick()
        End Using
        ' The joins keep only combinations whose colour and size are still attached to the order,
        ' so after Grabar the one row must still read "1 3 5".
        Assert.Equal("1 3 5", Convert.ToString(Ejecutar("SELECT string_agg(x.idcolor || ' ' || x.idtalla || ' ' || x.cantidad, ';') FROM orden_desarrollo_talla_color x " &
                                       "JOIN orden_desarrollo_color c ON c.idod = x.idod AND c.idcolor = x.idcolor JOIN orden_desarrollo_talla t ON t.idod = x.idod AND t.idtalla = x.idtalla WHERE x.idod = @od", "@od", BE.idod)))
    End Sub

    <Fact>
    Public Sub StockALaFechaListaSinLineaElegida()
        Using pantalla As New StockFecha
            pantalla.Show()
            Application.DoEvents()
            ' Only warehouse 1 is ticked, and no line or brand is chosen.
            DirectCast(Ctl(pantalla, "cbAlmacen"), DevExpress.XtraEditors.CheckedComboBoxEdit).SetEditValue("1")
            pantalla.CargarDatos()   ' no line or brand ticked
            Dim trabajo = DirectCast(Ctl(pantalla, "BackgroundWorker1"), System.ComponentModel.BackgroundWorker), limite = Now.AddSeconds(60)
            ' Waits for the listing's worker, at most 60 seconds.
            Do While trabajo.IsBusy AndAlso Now < limite
                Application.DoEvents()
            Loop
            ' One more pass of the message loop after the worker stops, before the DataSource is
            ' checked.
            Application.DoEvents()
            ' A DataTable DataSource shows that the listing ran even with no line chosen.
            Assert.IsType(Of DataTable)(DirectCast(Ctl(pantalla, "GridControl1"), DevExpress.XtraGrid.GridControl).DataSource)
        End Using
    End Sub

    ''' <summary>A new phase saved with the responsible of another phase: both phases have it (the old one lost it).</summary>
    <Fact>
    Public Sub UnaFaseNuevaSeGrabaConElResponsableDeSuFilaNueva()
        Dim nombre = "FASE DX " & (Now.Ticks Mod 1000000000)
        ' Takes the highest responsible of phase 4. The test later expects TERMINADO among that
        ' responsible's phases, alongside the new one.
        Dim responsable = CInt(Ejecutar("SELECT MAX(idresponsable) FROM fase_responsable_detalle WHERE idfase = 4"))
        Try
            Using pantalla As New Man_fase_Edit
                pantalla.Id_Registro = 0
                pantalla.Show()
                Ctl(pantalla, "txtDesc").EditValue = nombre
                Ctl(pantalla, "TxtOrden").EditValue = 9
                Dim filas = Tabla(Ctl(pantalla, "GridControl1"))
                ' Writing into the first row of a screen with no phase yet puts the value in the
                ' new-item row.
                filas.Rows(0).Cells(0).Value = responsable.ToString()   ' the responsable chosen in the new-item row
                Application.DoEvents()
                filas.CurrentCell = filas.Rows(filas.RowCount - 1).Cells(0)   ' the user moves on: the row is posted
                Application.DoEvents()
                pantalla.Grabar()
            End Using
            ' string_agg lists every phase name linked to the responsible, and Split turns that
            ' list into the array checked below.
            Dim fases = CStr(Ejecutar("SELECT string_agg(f.fase, ',') FROM fase f JOIN fase_responsable_detalle d ON d.idfase = f.idfase WHERE d.idresponsable = @r", "@r", responsable)).Split(","c)
            Assert.Contains(nombre, fases)
            Assert.Contains("TERMINADO", fases)
        Finally
            ' Detail rows go before the phase they point at.
            Ejecutar("DELETE FROM fase_responsable_detalle WHERE idfase IN (SELECT idfase FROM fase WHERE fase = @n)", "@n", nombre)
            Ejecutar("DELETE FROM fase WHERE fase = @n", "@n", nombre)
        End Try
    End Sub

    <Fact>
    Public Sub ElRolDePedidoSeEditaSoloEnElDiaDeLaListaBlanca()
        Dim martes = New Date(2024, 1, 2)   ' a Tuesday, white-listed for week 1
        ' Whitelists the Tuesday in the code for week 1 of period 2024. Its idlista_blanca comes
        ' back for the cleanup.
        Dim id = Ejecutar("INSERT INTO reposicion_lista_blanca (periodo, fecha, semana, glosa) VALUES (2024, @f, 1, 'ROL DX') RETURNING idlista_blanca", "@f", martes)
        Try
            Using pantalla As New Transferencias_Parametro
                pantalla.Show()
                ' Selecting the RolPedido tab gives its grid a place on screen before it is read.
                DirectCast(Ctl(pantalla, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = Ctl(pantalla, "RolPedido")
                Application.DoEvents()
                Dim rol = Tabla(Ctl(pantalla, "gcRolPedido"))
                rol.Refresh()   ' painted: the white-listed day is opened to editing
                Dim dia = Function(nombre As String) rol.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = nombre).Index
                rol.CurrentCell = rol.Rows(0).Cells(dia("Martes"))   ' the user clicks week 1's Tuesday
                ' BeginEdit(True) reports whether editing started. It must be True on week 1's
                ' whitelisted Tuesday and False on Monday of the same row.
                Assert.True(rol.BeginEdit(True))
                ' CancelEdit drops the open edit so nothing is written when the current cell moves
                ' to Monday.
                rol.CancelEdit()
                rol.CurrentCell = rol.Rows(0).Cells(dia("Lunes"))
                Assert.False(rol.BeginEdit(True))
            End Using
        Finally
            Ejecutar("DELETE FROM reposicion_lista_blanca WHERE idlista_blanca = @i", "@i", id)
        End Try
    End Sub

    <Fact>
    Public Sub ImportarReposicionesMuestraSuBarraDeEstadoAbajo()
        Using pantalla As New ReposicionesImportar2
            pantalla.Show()
            Application.DoEvents()
            ' its status bar names the top side; the group box at (-28, 3) covered it there
            Dim abajo As Control = Ctl(pantalla, "barDockControlBottom")
            Assert.Contains(DirectCast(Ctl(pantalla, "btnProcesar"), BarItem).Caption,
                            abajo.Controls.OfType(Of ToolStrip)().SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)()).Select(Function(i) i.Text))
        End Using
    End Sub

    <Fact>
    Public Sub UnTipoDeTarjetaSeGrabaConSuColorComoEntero()
        ' Mod 100000 keeps the tick suffix short within the name.
        Dim nombre = "TARJETA DX " & (Now.Ticks Mod 100000)
        Try
            Using pantalla As New TipoTarjetaEdit
                pantalla.Show()
                Ctl(pantalla, "txtTarjeta").EditValue = nombre
                Ctl(pantalla, "txtImporte").EditValue = 5000D
                Ctl(pantalla, "txtPorcentaje").EditValue = 10D
                pantalla.guardar()   ' no colour chosen: the designer's Color.Empty
            End Using
            ' With no colour chosen, the saved colour column must read as integer 0.
            Assert.Equal(0, CInt(Ejecutar("SELECT color FROM tarjeta_tipo WHERE nombre = @n", "@n", nombre)))
        Finally
            Ejecutar("DELETE FROM tarjeta_tipo WHERE nombre = @n", "@n", nombre)
        End Try
    End Sub

    <Fact>
    Public Sub NuevoProductoMuestraElNombreDeCadaTipo()
        Using pantalla As New NuevoProducto
            pantalla.Show()
            Application.DoEvents()
            ' The radio group's first child is the box that holds one RadioButton per product
            ' type.
            Dim caja = DirectCast(Ctl(pantalla, "rgProductos"), Control).Controls(0)
            Dim tipos = caja.Controls.OfType(Of RadioButton)().ToList()
            Assert.Equal({"Producto Terminado Padre/Hijo", "Producto Terminado - Solo Padre", "Telas", "Avios", "Otros"}, tipos.Select(Function(r) r.Text))
            ' each caption (15 pt bold) has the height of its line, inside the chooser
            Assert.All(tipos, Sub(r) Assert.True(r.Height >= r.Font.Height AndAlso r.Bottom <= caja.ClientSize.Height))
        End Using
    End Sub

    <Fact>
    Public Sub UnaSolicitudMarcadaSeRecepcionaConElBotonDeLaBarra()
        ' A request in state 03 with one line for a tick-named product. Nuevo returns the id used
        ' below.
        Dim BE As New Compra_Solicitud_BE With {.Fecha_Solicitud = Today, .Fecha_entrega = Today.AddDays(3), .Codigo_moneda = "01", .Tipo_cambio = 3.5D,
                                                .Titulo_uso = "RECEPCION DX", .Codigo_Estado = "03"}
        BE.Detalles = New List(Of Compra_Solicitud_BE.DetalleBE) From {New Compra_Solicitud_BE.DetalleBE With {.Codigo_Producto = "P" & Now.Ticks, .Descripcion_Articulo = "PAPEL",
                      .IdAlmacen = 1, .Cantidad_Solicitada = 1, .Codigo_UniMed = "01", .Importe_total = 10}}
        Dim id = TelviZo.BusinessLogic.Compra_Solicitud_BL.Nuevo(BE, Nothing)
        TelviZo.BusinessLogic.Compra_Solicitud_BL.envioAprobacion(id, "ADMIN")
        ' Approves the request using the idauditoria from ADMIN's pending approvals. The (0) index
        ' throws if the request did not reach ADMIN's pending list.
        TelviZo.BusinessLogic.Compra_Solicitud_BL.aprobarSC(id, TelviZo.BusinessLogic.Compra_Solicitud_BL.aprobacionesPedientesPorUsuario("ADMIN").Select("idsolicitud=" & id)(0)("idauditoria"))
        Using pantalla As New SolicitudesRecepcion
            pantalla.Show()
            Dim trabajo = DirectCast(Ctl(pantalla, "BackgroundWorker1"), System.ComponentModel.BackgroundWorker), limite = Now.AddSeconds(60)
            ' Waits until the worker is idle and the header grid has data, at most 60 seconds.
            Do While (trabajo.IsBusy OrElse DirectCast(Ctl(pantalla, "gcCabecera"), DevExpress.XtraGrid.GridControl).DataSource Is Nothing) AndAlso Now < limite
                Application.DoEvents()
            Loop
            Dim vista = DirectCast(Ctl(pantalla, "gvCabecera"), GridView), pendientes = Tabla(Ctl(pantalla, "gcCabecera"))
            ' The index found in the view is also used for the inner DataGridView, so both must
            ' list rows in the same order.
            Dim fila = Enumerable.Range(0, vista.RowCount).Single(Function(i) CInt(vista.GetRowCellValue(i, "idsolicitud")) = id)
            ' the user ticks the request's check (Mono toggles it in edit mode) and then clicks the bar's Recepcionar
            Marcar(pendientes.Rows(fila).Cells(pendientes.Columns.OfType(Of DataGridViewCheckBoxColumn)().First().Index))
            DirectCast(Ctl(pantalla, "btnRecepcionar"), BarItem).PerformClick()
        End Using
        ' Recepcionar must have set flag_recepcionado to "S" on the request.
        Assert.Equal("S", Ejecutar("SELECT flag_recepcionado FROM compras_solicitud_cabecera WHERE idsolicitud = @i", "@i", id))
    End Sub

    ''' <summary>In the product picker a quantity typed in one row stays when another row is then ticked (that row takes 1), and Aceptar brings back both.</summary>
    <Fact>
    Public Sub ElSelectorDeProductosGuardaLaCantidadTecleadaAlMarcarOtraFila()
        ' Warehouse 1, for an entry ("E").
        Using pantalla As New ProductosInvetarios With {.Idalmacen = 1, .Entrada_salida = "E"}
            pantalla.Show()
            Ctl(pantalla, "txtFlitro").EditValue = "10001000"
            pantalla.Actualizar()
            ' The filter makes both products used below appear. Esperar waits until the grid has a
            ' DataSource.
            Esperar(Function() Ctl(pantalla, "gcProductos").DataSource IsNot Nothing)
            Dim vista = DirectCast(Ctl(pantalla, "gvProductos"), GridView), celdas = Tabla(Ctl(pantalla, "gcProductos"))
            Dim fila = Function(producto As String) Enumerable.Range(0, vista.RowCount).Single(Function(i) CStr(vista.GetRowCellValue(i, "codigo_producto")) = producto)
            ' celda finds a DataGridView cell from a product and a column name. It takes the row
            ' from the view's row index and the column from that column's position among the
            ' view's visible columns.
            Dim celda = Function(producto As String, campo As String) celdas.Rows(fila(producto)).Cells(vista.VisibleColumns.IndexOf(vista.Columns(campo)))
            ' 7 typed in the quantity of 1000100002, then a click on the check of 1000100001
            celdas.CurrentCell = celda("1000100002", "cantidad")
            celdas.BeginEdit(True)
            ' The 7 is left uncommitted in the editing control. Ticking another row must post it
            ' rather than lose it.
            celdas.EditingControl.Text = "7"
            Marcar(celda("1000100001", "ok"))
            Application.DoEvents()
            pantalla.Grabar()
            ' Sorted, Filas must hold the ticked row with quantity 1 and the typed row with 7.
            Assert.Equal({"1000100001 1", "1000100002 7"}, pantalla.Filas.Select(Function(r) r("codigo_producto") & " " & CDec(r("cantidad")).ToString("0")).OrderBy(Function(x) x))
        End Using
    End Sub

End Class
