' Opens the purchasing, perception, wholesale-analysis and plan screens the way their callers do,
' seeding rows with SQL that returns the new key and deleting them in Finally, detail tables
' before their headers. Orden and BorrarOrden are a pair: one approved purchase order with a line
' of 10 units, 4 received, used by both ProductosOC and ComprasPorFamilia. Dialogs that a click
' opens, PercepcionesAdd and ProductoBA, are driven from an Application.Idle handler that waits
' until the dialog is visible, detaches itself and then acts on it; Finally detaches it again when
' the dialog never appeared. Background loads are awaited with Terminado or Esperar before grids
' are read.
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>ComprasPorFamilia, Planeamiento_BA, ProductosOC and the faults of PercepcionesEdit and
''' AnalisisMayorista: the screens opened as their callers open them, on data the test makes.</summary>
Public Class PantallasITests

    Public Sub New()
        Entorno.Iniciar()
    End Sub

    ''' <summary>An approved purchase order of today of the demo supplier, one line of 10 with 4 received; returns its id.</summary>
    Private Shared Function Orden() As Integer
        ' RETURNING idorden makes the insert yield the generated key, which becomes the order's
        ' id; the order number and supplier are fixed, so only this id tells the rows of one run
        ' apart.
        Dim id = CInt(Ejecutar("INSERT INTO compras_orden_cabecera (numero_orden, fecha_emision, idpersona, codigo_moneda, tipo_cambio, importe_total, flag_aprobado, codigo_estado) " &
                               "VALUES (97001, @f, 2, '01', 1, 500, 'S', '03') RETURNING idorden", "@f", Now.Date))
        ' 10 ordered with 4 received leaves 6 to receive, the figure ProductosOC is checked
        ' against; the 500 matches the header total that ComprasPorFamilia's sum must reach.
        Ejecutar("INSERT INTO compras_orden_detalle (idorden, secuencia, codigo_producto, cantidad, cantidad_atendida, importe_total, codigo_estado) " &
                 "VALUES (@id, 1, '1000100001', 10, 4, 500, '03')", "@id", id)
        Return id
    End Function

    ''' <summary>
    ''' Lines are deleted before the header, the reverse of Orden's inserts.
    ''' </summary>
    Private Shared Sub BorrarOrden(id As Integer)
        Ejecutar("DELETE FROM compras_orden_detalle WHERE idorden = @id", "@id", id)
        Ejecutar("DELETE FROM compras_orden_cabecera WHERE idorden = @id", "@id", id)
    End Sub

    <Fact>
    Public Sub PercepcionesEditAgregaElDocumentoYLoGuardaConSuPercepcion()
        ' Dated 10 May 2001 so that the add dialog's search window below, 1 to 31 May 2001, finds
        ' it.
        Dim doc = CInt(Ejecutar("INSERT INTO cabecera_documento (idempresa, idsucursal, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, " &
                                "nombre, importe_total, codigo_moneda, tipo_cambio, codigo_estado, flag_pos) VALUES (1, 1, '01', 1, 89, 'F001-89', @f, 'CLIENTE PRUEBA', 1000, '01', 3.75, '01', 'N') " &
                                "RETURNING idtransaccion", "@f", New Date(2001, 5, 10)))
        ' PercepcionesAdd is a dialog: when it shows, the document is searched and chosen as a user does.
        Dim elegir As EventHandler = Sub(s, e)
                                         ' The first Idle after the click can come before the
                                         ' dialog is shown; the handler returns until a visible
                                         ' PercepcionesAdd exists.
                                         Dim add = Application.OpenForms.OfType(Of PercepcionesAdd)().FirstOrDefault()
                                         If add Is Nothing OrElse Not add.Visible Then Exit Sub
                                         ' Detached before acting, so it runs once even though
                                         ' Idle keeps firing while the dialog is handled.
                                         RemoveHandler Application.Idle, elegir
                                         Ctl(add, "deFechaInicio").EditValue = New Date(2001, 5, 1)
                                         Ctl(add, "deFechaFin").EditValue = New Date(2001, 5, 31)
                                         Ctl(add, "btnBuscar").PerformClick()
                                         Dim tb = DirectCast(Ctl(add, "GridControl1").DataSource, DataTable)
                                         ' Select returns the inserted document's row and IndexOf
                                         ' gives its position in the table, used as the grid's row
                                         ' handle for the focus.
                                         Ctl(add, "GridView1").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idtransaccion = " & doc)(0))
                                         ' Accepting the dialog lets btnAgregar's click in the
                                         ' test return, after which the chosen document is row 0
                                         ' of gcPrincipal.
                                         Ctl(add, "btnGrabar").PerformClick()
                                     End Sub
        ' Starts at 0 so that Finally can run its deletes even when the save fails before the id
        ' is read.
        Dim id As Integer = 0
        Try
            Using pantalla As New PercepcionesEdit
                pantalla.Show()
                ' Attached after Show and just before the click that opens the dialog, so the
                ' handler meets only that dialog.
                AddHandler Application.Idle, elegir
                ' This call returns only once PercepcionesAdd has closed, which the Idle handler
                ' brings about through its Grabar.
                Ctl(pantalla, "btnAgregar").PerformClick()
                Dim linea = DirectCast(Ctl(pantalla, "gcPrincipal").DataSource, DataTable).Rows(0)
                Assert.Equal("F001-89", linea("documento"))
                Assert.Equal(doc, CInt(linea("idtransaccion_percepcion")))
                Ctl(pantalla, "btnGuardar").PerformClick()
                Assert.Equal("1", pantalla.Tag)
            End Using
            ' The saved perception is the newest detail row that points at the inserted document;
            ' MAX picks the latest if an earlier run left one.
            id = CInt(Ejecutar("SELECT MAX(idtransaccion) FROM detalle_documento WHERE idtransaccion_percepcion = @d", "@d", doc))
            ' Reopening by Id checks that the saved perception loads back with the same document.
            Using pantalla As New PercepcionesEdit With {.Id = id}
                pantalla.Show()
                Assert.Equal("F001-89", DirectCast(Ctl(pantalla, "gcPrincipal").DataSource, DataTable).Rows(0)("documento"))
            End Using
        Finally
            ' Needed for the case where the dialog never showed and the handler stayed attached to
            ' Application.Idle.
            RemoveHandler Application.Idle, elegir
            Ejecutar("DELETE FROM detalle_documento WHERE idtransaccion = @id", "@id", id)
            ' One statement removes both the perception's header and the source document.
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion IN (@id, @d)", "@id", id, "@d", doc)
        End Try
    End Sub

    ''' <summary>Vista Previa of a new perception before a customer is chosen goes on to the print (its address blank) instead of failing on the customer's row.</summary>
    <Fact>
    Public Sub PercepcionesEditVistaPreviaSinClienteNoFalla()
        Using pantalla As New PercepcionesEdit
            pantalla.Show()
            ' Record.Exception returns Nothing when the call completes, so any exception thrown by
            ' imprimir fails the test.
            Assert.Null(Record.Exception(Sub() pantalla.imprimir()))
        End Using
    End Sub

    ''' <summary>A saved perception of a month with no perception rate (May 2019) opens with its customer, series and number, instead of failing on
    ''' the missing rate row when its customer is set and stopping the load.</summary>
    <Fact>
    Public Sub PercepcionesEditAbreLaDeUnMesSinTasaDePercepcion()
        Dim id = CInt(Ejecutar("INSERT INTO cabecera_documento (idempresa, idsucursal, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, idpersona, " &
                               "nombre, importe_total, codigo_moneda, tipo_cambio, codigo_estado, flag_pos, flag_percepcion) VALUES (1, 1, '040', 1, 92, 'P001-92', @f, 1, 'CLIENTE PRUEBA', 0, '01', 3.75, '01', 'N', 'S') " &
                               "RETURNING idtransaccion", "@f", New Date(2019, 5, 10)))
        Try
            Using pantalla As New PercepcionesEdit With {.Id = id}
                pantalla.Show()
                ' Series 1 and number 92 appear as 001-000092: the series padded to three digits,
                ' the number to six.
                Assert.Equal("Percepción 001-000092", pantalla.Text)
            End Using
        Finally
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @id", "@id", id)
        End Try
    End Sub

    <Fact>
    Public Sub PercepcionesEliminaElDocumentoElegido()
        ' A perception document (PER, 040) of today: the list shows it and Eliminar, answered Si, deletes it.
        Dim doc = CInt(Ejecutar("INSERT INTO cabecera_documento (idempresa, idsucursal, codigo_documento, numero_serie, numero_documento, documento, fecha_documento, " &
                                "nombre, importe_total, codigo_moneda, tipo_cambio, codigo_estado, flag_pos) VALUES (1, 1, '040', 1, 91, 'P001-91', @f, 'CLIENTE PRUEBA', 20, '01', 3.75, '01', 'N') " &
                                "RETURNING idtransaccion", "@f", Now.Date))
        Try
            Using pantalla As New Percepciones
                pantalla.Show()
                ' Waits for the list's background load before the grid's table is read.
                Terminado(Ctl(pantalla, "hiloDatos"))
                Dim tb = DirectCast(Ctl(pantalla, "gcPrincipal").DataSource, DataTable)
                Ctl(pantalla, "gvPrincipal").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idtransaccion = " & doc)(0))
                ' The Eliminar click runs inside Confirmando, which answers the prompt; the list
                ' then reloads on hiloDatos, awaited next.
                Confirmando(Sub() Ctl(pantalla, "btnEliminar").PerformClick())
                Terminado(Ctl(pantalla, "hiloDatos"))
            End Using
            ' Counted after the screen is disposed; zero rows means Eliminar removed the header
            ' itself.
            Assert.Equal(0, CInt(Ejecutar("SELECT COUNT(*) FROM cabecera_documento WHERE idtransaccion = @d", "@d", doc)))
        Finally
            ' Removes the document only when Eliminar did not.
            Ejecutar("DELETE FROM cabecera_documento WHERE idtransaccion = @d", "@d", doc)
        End Try
    End Sub

    <Fact>
    Public Sub AnalisisMayoristaOfreceTodosLosVendedores()
        Using pantalla As New AnalisisMayorista
            pantalla.Show()
            Dim tb = DirectCast(Ctl(pantalla, "cbVendedor").Properties.DataSource, DataTable)
            ' The all-vendors entry must come last in the vendor combo's source, hence row Count -
            ' 1.
            Assert.Equal("TODOS VENDEDORES MAYORISTAS", tb.Rows(tb.Rows.Count - 1)("vendedor"))
        End Using
    End Sub

    <Fact>
    Public Sub ProductosOCMuestraLasLineasPorRecibirDeLaOrden()
        Dim id = Orden()
        Try
            Using pantalla As New ProductosOC
                pantalla.Show()
                Dim tb = DirectCast(Ctl(pantalla, "gcCabecera").DataSource, DataTable)
                Ctl(pantalla, "gvCabecera").FocusedRowHandle = tb.Rows.IndexOf(tb.Select("idorden = " & id)(0))
                Dim gc = Ctl(pantalla, "gcCabecera")
                ' OnClick is protected, so it is invoked by reflection to raise the grid's Click
                ' as a mouse click would; that click loads the focused order's lines.
                gc.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(gc, {EventArgs.Empty})
                ' The detail grid fills after the click returns, so the test polls until it has a
                ' DataSource.
                Esperar(Function() Ctl(pantalla, "gcDetalle").DataSource IsNot Nothing)
                ' 10 ordered minus 4 received leaves 6 to receive.
                Assert.Equal(6D, CDec(DirectCast(Ctl(pantalla, "gcDetalle").DataSource, DataTable).Rows(0)("porRecepcionar")))
            End Using
        Finally
            BorrarOrden(id)
        End Try
    End Sub

    <Fact>
    Public Sub ComprasPorFamiliaSumaLasComprasDelProveedor()
        Dim id = Orden()
        Try
            Using pantalla As New ComprasPorFamilia
                pantalla.Show()
                ' A one-day range of today takes in the order, which Orden dates Now.Date.
                Ctl(pantalla, "deFechaInicio").EditValue = Now.Date
                Ctl(pantalla, "deFechaFin").EditValue = Now.Date
                Ctl(pantalla, "btnBuscar").PerformClick()
                ' Both must hold: the grid has a table and hiloDatos is no longer busy.
                Esperar(Function() Ctl(pantalla, "gcPrincipal").DataSource IsNot Nothing AndAlso Not Ctl(pantalla, "hiloDatos").IsBusy)
                Dim tb = DirectCast(Ctl(pantalla, "gcPrincipal").DataSource, DataTable)
                ' At least 500 because other orders of the same supplier dated today can add to
                ' this one's total.
                Assert.True(CDec(tb.Compute("SUM(importe)", "persona = 'PROVEEDOR DEMO S.A.C.'")) >= 500D)
                ' The supplier chart must show at least one series from the same search.
                Assert.True(Ctl(pantalla, "ccProveedores").Series.Count > 0)
            End Using
        Finally
            BorrarOrden(id)
        End Try
    End Sub

    <Fact>
    Public Sub PlaneamientoBAPasaLasLineasALaFaseSiguiente()
        Dim plan = CInt(Ejecutar("INSERT INTO plan (titulo, codigo_estado) VALUES ('PLAN PRUEBA', '01') RETURNING idplan"))
        ' One phase-1 line of 12 units, checked again in phase 2 after the change.
        Ejecutar("INSERT INTO plan_ba (idplan, fase, codigo_padre, unidades, codigo_estado) VALUES (@p, 1, 'PADRE-1', 12, '01')", "@p", plan)
        Try
            Using pantalla As New Planeamiento_BA With {.IdPlan = plan, .NroFase = 1, .Roles = "BRAND MANAGER BA", .EsEdicion = "S", .tipoEdicion = "F"}
                pantalla.Show()
                Ctl(pantalla, "btnCambiarFase").PerformClick()
                ' The screen itself moves NroFase from 1 to 2.
                Assert.Equal(2, pantalla.NroFase)
            End Using
            ' STRING_AGG ordered by phase gives "phase:state" pairs: phase 1 must end in state 07
            ' and a phase 2 must exist in state 01.
            Assert.Equal("1:07,2:01", Ejecutar("SELECT STRING_AGG(CAST(fase AS varchar) || ':' || codigo_estado, ',' ORDER BY fase) FROM plan_fase WHERE idplan = @p", "@p", plan))
            ' The line's 12 units must be copied into phase 2.
            Assert.Equal(12, CInt(Ejecutar("SELECT unidades FROM plan_ba WHERE idplan = @p AND fase = 2", "@p", plan)))
        Finally
            ' Phases and lines are deleted before the plan they belong to.
            Ejecutar("DELETE FROM plan_fase WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan_ba WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan WHERE idplan = @p", "@p", plan)
        End Try
    End Sub

    ''' <summary>A plan line's sizes cut from S-M-L-XL to S-M in the phase grid: the dropped sizes lose their weight, so the line's 8 units
    ''' go 4 and 4 to the sizes left (the weights of L and XL stayed and were counted: 2 each).</summary>
    <Fact>
    Public Sub PlaneamientoBATallasReducidasRepartenLasUnidadesEntreLasQueQuedan()
        Dim plan = CInt(Ejecutar("INSERT INTO plan (titulo, tipo_plan, codigo_estado) VALUES ('PLAN TALLAS', 'R', '01') RETURNING idplan"))
        ' Four sizes with curve 1-1-1-1 and 8 units in all; talla1 to talla4 hold the weights of
        ' S, M, L and XL.
        Ejecutar("INSERT INTO plan_ba (idplan, fase, nombre_estilo, tallas, curva, talla1, talla2, talla3, talla4, unds_totales) VALUES (@p, 1, 'ESTILO TALLAS', 'S-M-L-XL', '1-1-1-1', 1, 1, 1, 1, 8)", "@p", plan)
        Try
            Using pantalla As New Planeamiento_BA With {.IdPlan = plan, .NroFase = 1, .Roles = "BRAND MANAGER BA", .EsEdicion = "S", .esImportacionDesdeExcel = "S", .tipoEdicion = "F"}
                pantalla.Show()
                Dim vista = Ctl(pantalla, "gvDetalle")
                vista.FocusedRowHandle = 0
                ' Setting tallas on the focused row spreads unds_totales over the sizes left, each
                ' getting units times its weight over the sum of the remaining weights: 8 × 1 / 2
                ' = 4.
                vista.SetFocusedRowCellValue("tallas", "S-M")
                Assert.Equal("4|4", String.Join("|", CDec(vista.GetRowCellValue(0, "unds1")), CDec(vista.GetRowCellValue(0, "unds2"))))
            End Using
        Finally
            Ejecutar("DELETE FROM plan_ba WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan WHERE idplan = @p", "@p", plan)
        End Try
    End Sub

    ''' <summary>Nueva Fase of a plan from a sheet with no fase column (PlanLista hands Planeamiento_BA the imported rows): Grabar puts
    ''' the lines in the plan's new phase, which opens (they went to phase 0 and no phase opened).</summary>
    <Fact>
    Public Sub PlaneamientoBADesdeExcelGrabaLasLineasEnLaFaseNueva()
        Dim plan = CInt(Ejecutar("INSERT INTO plan (titulo, tipo_plan, codigo_estado) VALUES ('PLAN EXCEL', 'R', '01') RETURNING idplan"))
        ' The sheet has idplan_ba and text columns but no fase column.
        Dim hoja As New DataTable
        hoja.Columns.Add("idplan_ba", GetType(Integer))
        For Each c In {"codigo_padre", "unidades", "temporada", "idtemporada", "marca", "codigo_marca", "categoria", "idcategoria", "linea", "idlinea"}
            hoja.Columns.Add(c)
        Next
        ' Fills idplan_ba 2, codigo_padre PADRE-XL and unidades "15"; the other columns stay
        ' DBNull.
        hoja.Rows.Add(2, "PADRE-XL", "15")
        Try
            ' EsEdicion "N" with no NroFase set is the new-phase path; TBDetalle hands the
            ' imported rows to the screen instead of a load.
            Using pantalla As New Planeamiento_BA With {.IdPlan = plan, .EsEdicion = "N", .esImportacionDesdeExcel = "S", .tipoEdicion = "F", .Roles = "BRAND MANAGER BA", .TBDetalle = hoja}
                pantalla.Show()
                pantalla.Grabar()
            End Using
            ' Exactly one phase, number 1, in state 01.
            Assert.Equal("1:01", Ejecutar("SELECT STRING_AGG(CAST(fase AS varchar) || ':' || codigo_estado, ',' ORDER BY fase) FROM plan_fase WHERE idplan = @p", "@p", plan))
            ' The sheet's 15 units must land in phase 1.
            Assert.Equal(15, CInt(Ejecutar("SELECT unidades FROM plan_ba WHERE idplan = @p AND fase = 1", "@p", plan)))
        Finally
            Ejecutar("DELETE FROM plan_fase WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan_ba WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan WHERE idplan = @p", "@p", plan)
        End Try
    End Sub

    ''' <summary>A plan line opened in ProductoBA (Planeamiento_BA's double-click) is given its brand, sizes, curve, supplier, season
    ''' and purchase type; the plan saved and the line opened again, ProductoBA shows them (the line held none of ProductoBA's columns).</summary>
    <Fact>
    Public Sub PlaneamientoBALineaEditadaEnProductoBAReabreConSusDatos()
        Dim plan = CInt(Ejecutar("INSERT INTO plan (titulo, tipo_plan, codigo_estado) VALUES ('PLAN BA 196', 'R', '01') RETURNING idplan"))
        ' The second line, ESTILO DOS, has no sizes; MAX(idplan_ba) picks the line with the larger
        ' key.
        Ejecutar("INSERT INTO plan_ba (idplan, fase, nombre_estilo, tallas, idcategoria, idlinea, idsublinea) VALUES (@p, 1, 'ESTILO UNO', 'S-M-L', 1, 1, 1), " &
                 "(@p, 1, 'ESTILO DOS', NULL, 1, 1, 1)", "@p", plan)
        Dim linea = CInt(Ejecutar("SELECT MAX(idplan_ba) FROM plan_ba WHERE idplan = @p", "@p", plan))
        Try
            EnProductoBA(plan, linea, Sub(f)
                                          Ctl(f, "cboTemporada").Codigo = "8"
                                          Ctl(f, "cbMarca").EditValue = 1
                                          Ctl(f, "cbTallas").EditValue = "S-M-L"
                                          Ctl(f, "txtCurva").EditValue = "1-2-1"
                                          Ctl(f, "cboProveedor").Codigo = "2"
                                          Ctl(f, "cboHecho").Codigo = "896"
                                          Ctl(f, "cboTipoCompra").Codigo = "915"
                                          ' Fills the sequence only when ProductoBA leaves it
                                          ' blank, so one already shown is kept.
                                          If CStr(Ctl(f, "txtSecuencia").EditValue) = "" Then Ctl(f, "txtSecuencia").EditValue = "001"
                                          Ctl(f, "btnGrabar").PerformClick()
                                      End Sub, True)
            Dim visto As String = Nothing
            EnProductoBA(plan, linea, Sub(f)
                                          ' Read back as ProductoBA shows them on reopening;
                                          ' cbTallas by its Text, the others by EditValue or
                                          ' Codigo.
                                          visto = String.Join("|", Ctl(f, "cbMarca").EditValue, Ctl(f, "cbTallas").Text, Ctl(f, "txtCurva").EditValue, Ctl(f, "cboProveedor").Codigo,
                                                              Ctl(f, "cboTemporada").Codigo, Ctl(f, "cboTipoCompra").Codigo)
                                      End Sub, False)
            ' cboHecho is set above but not among the values read back.
            Assert.Equal("1|S-M-L|1-2-1|2|8|915", visto)
        Finally
            Ejecutar("DELETE FROM plan_ba WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan WHERE idplan = @p", "@p", plan)
        End Try
    End Sub

    ''' <summary>A plan line of 12 units given the curve 1-2-1 over S-M-L in ProductoBA and saved: its units go 3, 6 and 3 to the sizes
    ''' (the curve was split only for a line of no units).</summary>
    <Fact>
    Public Sub PlaneamientoBACurvaDeProductoBAReparteLasUnidadesDeLaLinea()
        Dim plan = CInt(Ejecutar("INSERT INTO plan (titulo, tipo_plan, codigo_estado) VALUES ('PLAN CURVA', 'R', '01') RETURNING idplan"))
        Dim linea = CInt(Ejecutar("INSERT INTO plan_ba (idplan, fase, nombre_estilo, tallas, unds_totales, idcategoria, idlinea, idsublinea) VALUES (@p, 1, 'ESTILO CURVA', 'S-M-L', 12, 1, 1, 1) " &
                                  "RETURNING idplan_ba", "@p", plan))
        Try
            EnProductoBA(plan, linea, Sub(f)
                                          Ctl(f, "cboTemporada").Codigo = "8"
                                          Ctl(f, "cbMarca").EditValue = 1
                                          Ctl(f, "cbTallas").EditValue = "S-M-L"
                                          Ctl(f, "txtCurva").EditValue = "1-2-1"
                                          Ctl(f, "cboProveedor").Codigo = "2"
                                          Ctl(f, "cboHecho").Codigo = "896"
                                          Ctl(f, "cboTipoCompra").Codigo = "915"
                                          If CStr(Ctl(f, "txtSecuencia").EditValue) = "" Then Ctl(f, "txtSecuencia").EditValue = "001"
                                          Ctl(f, "btnGrabar").PerformClick()
                                      End Sub, True)
            ' Curve 1-2-1 sums to 4, so 12 splits into 12×1/4 = 3, 12×2/4 = 6 and 12×1/4 = 3; the
            ' inner CAST to int drops any decimals before the text is joined.
            Assert.Equal("3|6|3", CStr(Ejecutar("SELECT CAST(CAST(unds1 AS int) AS varchar) || '|' || CAST(CAST(unds2 AS int) AS varchar) || '|' || CAST(CAST(unds3 AS int) AS varchar) " &
                                                "FROM plan_ba WHERE idplan_ba = @l", "@l", linea)))
        Finally
            Ejecutar("DELETE FROM plan_ba WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan WHERE idplan = @p", "@p", plan)
        End Try
    End Sub

    ''' <summary>The season a plan line is given in ProductoBA (a TEMPORADAS item, as the phase editor's season finder offers) is
    ''' the one the plan grid lists when the phase is opened again (the grid read it as a row of table temporada: blank).</summary>
    <Fact>
    Public Sub PlaneamientoBATemporadaGrabadaEnProductoBAEsLaDeLaGrillaDelPlan()
        Dim plan = CInt(Ejecutar("INSERT INTO plan (titulo, tipo_plan, codigo_estado) VALUES ('PLAN BA 202', 'R', '01') RETURNING idplan"))
        Dim linea = CInt(Ejecutar("INSERT INTO plan_ba (idplan, fase, nombre_estilo, tallas, idcategoria, idlinea, idsublinea) VALUES (@p, 1, 'ESTILO UNO', 'S-M-L', 1, 1, 1) " &
                                  "RETURNING idplan_ba", "@p", plan))
        Try
            EnProductoBA(plan, linea, Sub(f)
                                          Ctl(f, "cboTemporada").Codigo = "8"
                                          Ctl(f, "cbMarca").EditValue = 1
                                          Ctl(f, "txtCurva").EditValue = "1-2-1"
                                          Ctl(f, "cboProveedor").Codigo = "2"
                                          Ctl(f, "cboHecho").Codigo = "896"
                                          Ctl(f, "cboTipoCompra").Codigo = "915"
                                          If CStr(Ctl(f, "txtSecuencia").EditValue) = "" Then Ctl(f, "txtSecuencia").EditValue = "001"
                                          Ctl(f, "btnGrabar").PerformClick()
                                      End Sub, True)
            ' Reopened with the same options EnProductoBA uses, so the grid's season column comes
            ' from the saved line.
            Using pantalla As New Planeamiento_BA With {.IdPlan = plan, .NroFase = 1, .Roles = "BRAND MANAGER BA", .EsEdicion = "S", .esImportacionDesdeExcel = "S", .tipoEdicion = "F"}
                pantalla.Show()
                ' The grid must show the season's name for the code 8 set in ProductoBA.
                Assert.Equal("VERANO", Ctl(pantalla, "gvDetalle").GetRowCellValue(0, "temporada").ToString())
            End Using
        Finally
            Ejecutar("DELETE FROM plan_ba WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan WHERE idplan = @p", "@p", plan)
        End Try
    End Sub

    ''' <summary>Two new styles of one plan with the same season, brand, line and purchase type, each saved in ProductoBA, get two
    ''' parent codes, so Dashboard BA counts two parents (ProductoBA's load took the sequence again from table producto alone: both got the first).</summary>
    <Fact>
    Public Sub PlaneamientoBADosEstilosGrabadosEnProductoBATienenPadresDistintos()
        Dim plan = CInt(Ejecutar("INSERT INTO plan (titulo, tipo_plan, codigo_estado) VALUES ('PLAN BA 213', 'R', '01') RETURNING idplan"))
        ' Both lines share season, brand, category, line and sub-line and differ only in style
        ' name, so they can get two parent codes only if the second save counts the first.
        Ejecutar("INSERT INTO plan_ba (idplan, fase, nombre_estilo, idtemporada, codigo_marca, idcategoria, idlinea, idsublinea, origen) VALUES " &
                 "(@p, 1, 'CAMISA LINO', 8, 1, 1, 2, 1, 'IMPORTADO'), (@p, 1, 'CAMISA DENIM', 8, 1, 1, 2, 1, 'IMPORTADO')", "@p", plan)
        Try
            ' The MIN and MAX ids open the two lines one after the other; ToList runs both queries
            ' before any dialog opens.
            For Each linea In {"MIN", "MAX"}.Select(Function(m) CInt(Ejecutar("SELECT " & m & "(idplan_ba) FROM plan_ba WHERE idplan = @p", "@p", plan))).ToList()
                ' Each dialog is only saved, with what its line already holds.
                EnProductoBA(plan, linea, Sub(f) Ctl(f, "btnGrabar").PerformClick(), True)
            Next
            ' Counts the parents of this plan's lines; 2 means the second save did not reuse the
            ' first parent code.
            Assert.Equal(2, CInt(New TelviZo.BusinessLogic.Planeamiento_BL().TraerNroPadresFase(" a.idplan = " & plan).Rows(0)("nro_padres")))
        Finally
            Ejecutar("DELETE FROM plan_fase WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan_ba WHERE idplan = @p", "@p", plan)
            Ejecutar("DELETE FROM plan WHERE idplan = @p", "@p", plan)
        End Try
    End Sub

    ''' <summary>Opens the plan as PlanLista's Editar Fase opens a sheet's plan, double-clicks the line and, once ProductoBA shows, hands it to
    ''' accion; with grabar, the plan is saved after.</summary>
    Private Shared Sub EnProductoBA(plan As Integer, linea As Integer, accion As Action(Of ProductoBA), grabar As Boolean)
        ' Declared as Nothing first so that the lambda can name itself in RemoveHandler.
        Dim enDialogo As EventHandler = Nothing
        enDialogo = Sub(s, e)
                        Dim f = Application.OpenForms.OfType(Of ProductoBA)().FirstOrDefault()
                        ' The first Idle events can come before ProductoBA is shown; the handler
                        ' returns until it is visible.
                        If f Is Nothing OrElse Not f.Visible Then Exit Sub
                        RemoveHandler Application.Idle, enDialogo
                        accion(f)
                        If f.Visible Then f.Close()   ' as Salir, once read (or when Grabar refused)
                    End Sub
        Try
            Using pantalla As New Planeamiento_BA With {.IdPlan = plan, .NroFase = 1, .Roles = "BRAND MANAGER BA", .EsEdicion = "S", .esImportacionDesdeExcel = "S", .tipoEdicion = "F"}
                pantalla.Show()
                Dim vista = Ctl(pantalla, "gvDetalle")
                ' Finds the grid row of the wanted line by idplan_ba; First throws if the line is
                ' not in the grid.
                vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(i) CInt(vista.GetRowCellValue(i, "idplan_ba")) = linea)
                AddHandler Application.Idle, enDialogo
                ' The double-click is raised on the single DataGridView inside gcDetalle; Single
                ' throws unless exactly one is there.
                Dim tabla = DirectCast(Ctl(pantalla, "gcDetalle"), Control).Controls.OfType(Of DataGridView)().Single()
                ' OnDoubleClick is protected on Control and invoked by reflection; the call
                ' returns once ProductoBA closes, which the Idle handler does.
                GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tabla, {EventArgs.Empty})
                ' Saving after the dialog has closed writes the line as ProductoBA left it into
                ' plan_ba.
                If grabar Then pantalla.Grabar()
            End Using
        Finally
            ' Detached again for the case where ProductoBA never showed and the handler stayed
            ' attached.
            RemoveHandler Application.Idle, enDialogo
        End Try
    End Sub

End Class
