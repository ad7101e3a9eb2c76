' Stock-by-date screen that queries stock for the chosen warehouses and date, shows it in a grid
' with a category pie chart, prints a single-warehouse report, and runs a two-stage Kardex
' recalculation. Loading and recalculation use paired methods: the "Inicio" or "procesoInicio"
' half runs inside a BackgroundWorker's DoWork and stores failures in Msje_Error instead of
' throwing. The "Fin" half runs on RunWorkerCompleted and reads that message to decide between an
' error alert and showing results. TB is the shared result table that the grid, chart, report and
' recalculation guards all read. Recalculation chains BackgroundWorker2 into BackgroundWorker3
' through a snapshot of grid rows and filter values.
#Region "Imports"
Imports DevExpress.XtraRichEdit.Model
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports Notificaciones.Win
Imports SPM.Win
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports System.Data.OleDb
Imports Google.Apis.Auth
Imports Google.Apis.Drive.v3
Imports Google.Apis.Services
Imports System.IO.Compression

#End Region

Partial Public Class StockFecha
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Metodos Privados"

    ''' <summary>
    ''' Rows captured on the UI thread in Kardex_Fin so BackgroundWorker3 can iterate them without
    ''' touching GridView1 from a worker thread.
    ''' </summary>
    Private FilasRecalculo As New List(Of DataRow)
    ''' <summary>
    ''' Warehouse selection copied from cbAlmacen at the moment recalculation starts; used when
    ''' stock is not split per warehouse.
    ''' </summary>
    Private AlmacenRecalculo As Object
    ''' <summary>
    ''' Copy of chkVerStockPorAlmacen taken with the rows; decides whether each row's own idalmacen
    ''' or AlmacenRecalculo is passed to the recalculation.
    ''' </summary>
    Private PorAlmacenRecalculo As Object

    ''' <summary>
    ''' Runs off the UI thread. Fills TB, redraws the chart through Invoke, and for the Coloso
    ''' credential adds box and bottle counts. Any exception ends the method with its text in
    ''' Msje_Error for CargarDatos_Fin to report.
    ''' </summary>
    Public Sub CargarDatos_Inicio()
        Msje_Error = ""

        Try
            TB = ConsultasStock_BL.StockFecha(cbAlmacen.EditValue, codigo_categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, TipoBusqueda, fecha, Flag_Stock_Cero_Consultas, "", Costos, chkVerStockPorAlmacen.EditValue)


            If chkStockCero.EditValue = "N" Then
                For Each drListado As DataRow In TB.Select("stock=0")
                Next
            End If


            ' dibujar touches the chart control, so it is marshalled to the UI thread; it runs
            ' before the cajas/botellas columns are added, so the chart only sees the queried
            ' columns.
            Me.Invoke(New MethodInvoker(AddressOf dibujar))
            Dim TbListaDetalles As New DataTable
            If TelviZo.BusinessEntities.General.CredencialSistema = TelviZo.BusinessEntities.General.eCredencial.Coloso Then
                TB.Columns.Add("cajas", GetType(Integer))
                TB.Columns.Add("botellas", GetType(Integer))
                Dim Cajas As Decimal
                Dim Botellas As Decimal

                ' Per product, stock is split into whole boxes and leftover bottles using each
                ' non-default unit factor, e.g. stock 50 with factor 12 gives 50/12 = 4.17,
                ' truncated to 4 boxes, and 50 Mod 12 = 2 bottles.
                For Each dwProductos As DataRow In TB.Rows
                    Cajas = 0

                    Botellas = 0

                    ' Unit code "04" is taken as already counted in boxes: the whole stock goes to
                    ' cajas and botellas is 0; products whose unit has no detail rows keep both
                    ' new columns as DBNull.
                    If dwProductos("codigo_unimed") <> "04" Then

                        TbListaDetalles = Unidad_Medida_BL.ListaDetalles(dwProductos("codigo_unimed"))

                        If TbListaDetalles.Rows.Count > 0 Then

                            For Each dw As DataRow In TbListaDetalles.Rows
                                If dw("flag_predeterminado") <> "S" Then
                                    ' Cajas accumulates across non-default detail rows while
                                    ' Botellas is overwritten, so with several such rows only the
                                    ' last factor decides the bottle remainder.
                                    Cajas += dwProductos("stock") / dw("factor_alm_multiplica_por")
                                    Botellas = dwProductos("stock") Mod dw("factor_alm_multiplica_por")
                                End If
                            Next
                            dwProductos("cajas") = Fix(Cajas)
                            dwProductos("botellas") = Botellas


                        End If
                    Else
                        dwProductos("cajas") = dwProductos("stock")
                        dwProductos("botellas") = 0
                    End If


                Next
                ' Marks the filled-in cajas/botellas values as unchanged so the table carries no
                ' pending edits when bound to the grid.
                TB.AcceptChanges()
            End If
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after loading; restores the progress bar and buttons first, so they
    ''' come back whether or not the query failed.
    ''' </summary>
    Public Sub CargarDatos_Fin()
        beProgreso.Visibility = BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnImprimir.Enabled = True

        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Sin Conexion", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else

            ' TB is bound only on success; after an error the grid keeps whatever it showed
            ' before.
            GridControl1.DataSource = TB
            GridView1.BestFitColumns()


        End If
    End Sub

    ''' <summary>
    ''' Opens the product Kardex window for the focused grid row, from the first day of the selected
    ''' date's month up to that date.
    ''' </summary>
    Public Sub Kardex_Producto()
        Dim Almacenes = cbAlmacen.EditValue.ToString
        Dim ListaAlmacenes() As String = Almacenes.Split(",")

        If GridView1.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim ocpKardexProductos = New KardexProducto()

            ocpKardexProductos.MdiParent = Me.MdiParent
            ' With a single warehouse selected the combo value is used directly; with a
            ' comma-separated list, the focused row's idalmacen column decides which warehouse's
            ' Kardex opens.
            ocpKardexProductos.Codigo_Almacen = IIf(ListaAlmacenes.Length = 1, cbAlmacen.EditValue, GridView1.GetFocusedRowCellValue("idalmacen"))
            ocpKardexProductos.Id_Registro = GridView1.GetFocusedRowCellValue("codigo_producto")
            ' The shared fecha field is refreshed from the date editor here, so later code that
            ' reads fecha sees this value.
            fecha = deFecha.EditValue
            ' The start date is assembled as day/month/year text, e.g. a fecha in March 2024
            ' becomes "01/3/2024", and parsed with CDate, so its reading follows the current
            ' culture's date order.
            ocpKardexProductos.Fecha_Ini = CDate("01/" & fecha.Month & "/" & fecha.Year)
            ocpKardexProductos.Fecha_Fin = fecha
            ocpKardexProductos.Costos = Costos
            If ocpKardexProductos.Visible Then
                ocpKardexProductos.Focus()
                ocpKardexProductos.Cargar_Datos()
            Else
                ocpKardexProductos.Show()
            End If

        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If

    End Sub

    ''' <summary>
    ''' Builds the stock report from TB, one report row per stock row, and opens a preview.
    ''' </summary>
    Public Sub imprimir()
        Dim Almacenes As String = cbAlmacen.EditValue.ToString
        Dim ListaAlmacenes() As String = Almacenes.Split(",")

        ' Splitting an empty EditValue still yields one element, so the explicit "" test is what
        ' rejects a missing selection; "A,B" yields two elements and is rejected as multiple
        ' warehouses.
        If ListaAlmacenes.Length > 1 Or cbAlmacen.EditValue = "" Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar solo un almacén para la impresión del reporte.", "", My.Resources.problema)
        Else
            Dim dsReporte As New DataSet
            dsReporte = Rpt_Logistica_BL.reporteStock()

            ' Date, warehouse name and title are repeated on every row, taken from the current
            ' controls rather than from the query that filled TB.
            For Each drStock As DataRow In TB.Rows
                Dim drReporte As DataRow = dsReporte.Tables(0).NewRow
                drReporte("fecha") = deFecha.EditValue
                drReporte("almacen") = cbAlmacen.Text
                drReporte("codigo_producto") = drStock("codigo_producto")
                drReporte("descripcion") = drStock("producto")
                drReporte("cantidad") = drStock("stock")
                drReporte("categoria") = drStock("categoria")
                drReporte("linea") = drStock("linea")
                drReporte("unidad_medida") = drStock("unidad_medida")
                Select Case TelviZo.BusinessEntities.General.CredencialSistema
                    Case TelviZo.BusinessEntities.General.eCredencial.Materiales
                        drReporte("titulo") = "REPORTE DE STOCK DE MATERIALES POR FECHA"
                    Case Else
                        drReporte("titulo") = "REPORTE DE STOCK POR FECHA"
                End Select
                dsReporte.Tables(0).Rows.Add(drReporte)
            Next

            Dim rptInventarios As New Reportes.Win.RPTInventarios
            ' The report gets the system connection string before DataSource is set, then previews
            ' the in-memory dataset.
            rptInventarios.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion()
            rptInventarios.DataSource = dsReporte
            rptInventarios.ShowPreview()
        End If
    End Sub

    ''' <summary>
    ''' Validates state, asks for confirmation and starts the first stage of the Kardex
    ''' recalculation on BackgroundWorker2.
    ''' </summary>
    Public Sub Recalcular()
        Dim Almacenes As String = cbAlmacen.EditValue.ToString
        Dim ListaAlmacenes() As String = Almacenes.Split(",")

        ' Checks run in order: no data, an active load on BackgroundWorker1, then an active
        ' recalculation on BackgroundWorker2 or 3; only one alert is shown.
        If IsNothing(TB) Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
        ElseIf TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para recalcular.", "", My.Resources.problema)
        ElseIf BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla.", "", My.Resources.problema)
        ElseIf BackgroundWorker2.IsBusy OrElse BackgroundWorker3.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "", My.Resources.problema)
        Else
            Posicion = 0
            Dim frmConfirmacion As New Mensaje_Confirmacion
            frmConfirmacion.Titulo = "Pregunta"
            frmConfirmacion.Mensaje = "¿Esta seguro de Recalcular los códigos actuales?"
            frmConfirmacion.ShowDialog()
            ' The dialog must both close with Tag "1" and report an affirmative Respuesta; any
            ' other close leaves buttons untouched and no worker starts.
            If frmConfirmacion.Tag = "1" Then
                If frmConfirmacion.Respuesta Then
                    ' These buttons stay disabled until procesoFin2 re-enables them at the end of
                    ' the second stage.
                    btnActualizar.Enabled = False
                    btnBuscar.Enabled = False
                    btnSalir.Enabled = False
                    beProgreso.Visibility = BarItemVisibility.Always
                    BackgroundWorker2.RunWorkerAsync()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' DoWork body of BackgroundWorker2; it only raises Recalcular_Kardex_Inicio so Kardex_Fin
    ''' knows the first stage completed.
    ''' </summary>
    Public Sub Kardex_Inicio()
        Msje_Error = ""
        Try
            Recalcular_Kardex_Inicio = True
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread when BackgroundWorker2 finishes and launches the second stage, the
    ''' actual per-product recalculation.
    ''' </summary>
    Public Sub Kardex_Fin()
        Try
            If Not Msje_Error = "" Then
                AlertControl1.Show(Me, "Denegado", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            ElseIf Recalcular_Kardex_Inicio Then
                Posicion = Posicion
                FilasRecalculo = New List(Of DataRow)
                ' DataRowCount and GetDataRow follow the grid's current filtering and sorting, so
                ' only rows visible in the grid are recalculated, not every row of TB.
                For i As Integer = 0 To GridView1.DataRowCount - 1
                    FilasRecalculo.Add(GridView1.GetDataRow(i))
                Next
                AlmacenRecalculo = cbAlmacen.EditValue
                PorAlmacenRecalculo = chkVerStockPorAlmacen.EditValue
                ' Starts BackgroundWorker3 only after the snapshot fields are set, because
                ' procesoInicio2 reads nothing but these fields.
                BackgroundWorker3.RunWorkerAsync()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' DoWork body of BackgroundWorker3. It recalculates each captured product for the whole
    ''' current calendar year, 01/01 to 31/12 of Now.Year.
    ''' </summary>
    Public Sub procesoInicio2()
        Msje_Error = ""
        Try
            ' Per-warehouse mode passes each row's own idalmacen; otherwise every product uses the
            ' warehouse selection captured at start.
            If PorAlmacenRecalculo Then
                For Each drProducto As DataRow In FilasRecalculo
                    ' Recalcular_Kardex is overwritten on each pass, so after the loop it holds
                    ' only the last product's result; an exception stops the loop, leaving later
                    ' rows unprocessed.
                    Recalcular_Kardex = ConsultasStock_BL.Kardex_Producto_Recalculo(drProducto("codigo_producto"), drProducto("idalmacen"), CDate("01/01/" & Now.Year), CDate("31/12/" & Now.Year))
                Next
            Else
                For Each drProducto As DataRow In FilasRecalculo
                    Recalcular_Kardex = ConsultasStock_BL.Kardex_Producto_Recalculo(drProducto("codigo_producto"), AlmacenRecalculo, CDate("01/01/" & Now.Year), CDate("31/12/" & Now.Year))
                Next
            End If
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Ends the recalculation chain on the UI thread: reports success or the stored error, then
    ''' restores buttons and hides the progress bar in both cases.
    ''' </summary>
    Public Sub procesoFin2()
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            AlertControl1.Show(Me, "Exito", "El proceso de Reclaculo de Kardex se realizo con exito", "", My.Resources.ok)
        End If
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnSalir.Enabled = True
        beProgreso.Visibility = BarItemVisibility.Never
    End Sub

    ''' <summary>
    ''' Rebuilds the pie chart from TB, one slice per category holding that category's summed stock.
    ''' </summary>
    Public Sub dibujar()
        Dim Serie As New Series("DISTRIBUCIÓN POR CATEGORIAS", ViewType.Pie)
        ccStock.Series.Clear()
        Dim htCategorias As New Hashtable

        ' The Hashtable keyed by idcategoria ensures Compute runs once per category; its value
        ' pairs the display name with the stock sum.
        For Each drStock As DataRow In TB.Rows
            If Not htCategorias.Contains(drStock("idcategoria")) Then
                Dim deNueva As New DictionaryEntry
                deNueva.Key = drStock("categoria")
                ' Rows with a null idcategoria are skipped before being added, so they never enter
                ' the table and never form a slice.
                If IsDBNull(drStock("idcategoria")) Then Continue For
                ' The filter is built by concatenating the id, e.g. id 7 gives "idcategoria=7" and
                ' sums stock over all rows of that category.
                deNueva.Value = TB.Compute("sum(stock)", "idcategoria=" & drStock("idcategoria"))
                htCategorias.Add(drStock("idcategoria"), deNueva)
            End If
        Next

        ' Hashtable enumeration order is not insertion order, so slice order is not tied to row
        ' order in TB.
        Dim Enumerador As IDictionaryEnumerator = htCategorias.GetEnumerator()
        While Enumerador.MoveNext()
            Dim deItem As DictionaryEntry = CType(Enumerador.Current, DictionaryEntry)
            Dim deCategoria As New DictionaryEntry
            deCategoria = CType(deItem.Value, DictionaryEntry)
            ' Categories whose stock sums to 0 get no slice; a null name is shown as "SIN
            ' CATEGORIA" and surrounding spaces are trimmed.
            If deCategoria.Value = 0 Then
            Else
                If IsDBNull(deCategoria.Key) Then deCategoria.Key = "SIN CATEGORIA"
                Dim Descripcion As String = RTrim(LTrim(deCategoria.Key))
                Serie.Points.Add(New SeriesPoint(Descripcion, New Object() {deCategoria.Value}))
            End If
        End While

        ccStock.Series.Add(Serie)
        Serie.LegendPointOptions.PointView = PointView.Argument
        Serie.PointOptions.PointView = PointView.ArgumentAndValues
        ' Percent formatting makes each label show the slice's share of the total instead of the
        ' raw stock sum.
        Serie.PointOptions.ValueNumericOptions.Format = NumericFormat.Percent
        Serie.PointOptions.ValueNumericOptions.Precision = 2
        CType(Serie.Label, PieSeriesLabel).ResolveOverlappingMode = ResolveOverlappingMode.None
        Dim VistaPie As PieSeriesView = CType(Serie.View, PieSeriesView)
        VistaPie.Titles.Add(New SeriesTitle())
        VistaPie.Titles(0).Text = Serie.Name
        ' Explosion is driven by these filters because ExplodeMode is set to UseFilters below;
        ' RuntimeExploding also lets the user pull slices out.
        VistaPie.ExplodedPointsFilters.Add(New SeriesPointFilter(SeriesPointKey.Value_1, DataFilterCondition.GreaterThanOrEqual, 9.0))
        VistaPie.ExplodedPointsFilters.Add(New SeriesPointFilter(SeriesPointKey.Argument, DataFilterCondition.NotEqual, "Others"))
        VistaPie.ExplodeMode = PieExplodeMode.UseFilters
        VistaPie.ExplodedDistancePercentage = 30
        VistaPie.RuntimeExploding = True
        VistaPie.HeightToWidthRatio = 99
    End Sub

#End Region

#Region "Botones"

    ''' <summary>
    ''' Search button; the query itself is handled by CargarDatos.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        CargarDatos()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub

    Private Sub btnRecalcular_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRecalcular.ItemClick
        Recalcular()
    End Sub

    ''' <summary>
    ''' Opens the Excel import dialog modally; no Handles clause binds it to a control here.
    ''' </summary>
    Private Sub btnCargarPlantilla_ItemClick(sender As Object, e As ItemClickEventArgs)
        Dim frmImportar As New Importar_Excel_VTEX
        frmImportar.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts sending the loaded codes to White Label on BackgroundWorker5 after guard checks and
    ''' confirmation.
    ''' </summary>
    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs)
        If IsNothing(TB) Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para Cargar a Vtex White Label", "", My.Resources.problema)
        ElseIf TB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Denegado", "No se encontraron códigos para Cargar a Vtex White Label", "", My.Resources.problema)
        ElseIf cbAlmacen.EditValue = Nothing Then
            AlertControl1.Show(Me, "Denegado", "Debe seleccionar al menos un almacén", "", My.Resources.problema)
        ElseIf BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando una consulta previa, primero debe cancelarla.", "", My.Resources.problema)
        ElseIf BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un recalculo de producto, primero debe cancelarlo", "", My.Resources.problema)
        ElseIf BackgroundWorker4.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un envio masivo de producto, primero debe cancelarlo", "", My.Resources.problema)
        ElseIf BackgroundWorker5.IsBusy Then
            AlertControl1.Show(Me, "Denegado", "Se esta procesando un WhiteLabel, primero debe cancelarlo", "", My.Resources.problema)
        Else
            Dim frmConfirmacion As New Mensaje_Confirmacion
            frmConfirmacion.Titulo = "Pregunta"
            frmConfirmacion.Mensaje = "¿Esta seguro de enviar todos estos códigos a White Label?"
            frmConfirmacion.ShowDialog()
            If frmConfirmacion.Tag = "1" Then
                If frmConfirmacion.Respuesta Then
                    btnActualizar.Enabled = False
                    btnBuscar.Enabled = False
                    btnSalir.Enabled = False
                    beProgreso.Visibility = BarItemVisibility.Always
                    BackgroundWorker5.RunWorkerAsync()
                End If
            End If
        End If
    End Sub

#End Region

#Region "Eventos"

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Kardex_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Kardex_Fin()
    End Sub

    Private Sub BackgroundWorker3_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        procesoInicio2()
    End Sub

    Private Sub BackgroundWorker3_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        procesoFin2()
    End Sub

    ''' <summary>
    ''' The warehouse column only makes sense when stock is split per warehouse, so its visibility
    ''' follows this checkbox.
    ''' </summary>
    Private Sub chkVerStockPorAlmacen_CheckedChanged(sender As Object, e As EventArgs) Handles chkVerStockPorAlmacen.CheckedChanged
        If chkVerStockPorAlmacen.EditValue Then
            colAlmacen.Visible = True
        Else
            colAlmacen.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the warehouse list from both filter checkboxes, so toggling one keeps the other's
    ''' condition, e.g. both checked gives " 1 = 1 " plus the non-contable and non-consignment
    ''' conditions.
    ''' </summary>
    Private Sub chkAlmacenContable_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlmacenContable.CheckedChanged
        Dim Condicion As String = " 1 = 1 "
        Dim TbAlmacenes As DataTable
        If chkAlmacenContable.EditValue Then
            Condicion += " and ISNULL(flag_no_kardex_contable, 'N') = 'N' "
            If chkSinConsignacion.EditValue Then Condicion += " and ISNULL(flag_almacen_consignacion,'N') = 'N' "
            TbAlmacenes = Almacen_BL.Lista_CB(False, Condicion, 0)
        Else
            If chkSinConsignacion.EditValue Then Condicion += " and ISNULL(flag_almacen_consignacion,'N') = 'N' "
            TbAlmacenes = Almacen_BL.Lista_CB(False, Condicion, 0)
        End If
        ' The combo's list is replaced only when the filtered query returns rows; an empty result
        ' leaves the previous list in place.
        If TbAlmacenes.Rows.Count > 0 Then cbAlmacen.Properties.DataSource = TbAlmacenes
    End Sub

    ''' <summary>
    ''' Mirror of chkAlmacenContable_CheckedChanged with the two conditions appended in the opposite
    ''' order; the resulting filter is equivalent.
    ''' </summary>
    Private Sub chkSinConsignacion_CheckedChanged(sender As Object, e As EventArgs) Handles chkSinConsignacion.CheckedChanged
        Dim Condicion As String = " 1 = 1 "
        Dim TbAlmacenes As DataTable
        If chkSinConsignacion.EditValue Then
            Condicion += " and ISNULL(flag_almacen_consignacion,'N') = 'N' "
            If chkAlmacenContable.EditValue Then Condicion += " and ISNULL(flag_no_kardex_contable, 'N') = 'N' "
            TbAlmacenes = Almacen_BL.Lista_CB(False, Condicion, 0)
        Else
            If chkAlmacenContable.EditValue Then Condicion += " and ISNULL(flag_no_kardex_contable, 'N') = 'N' "
            TbAlmacenes = Almacen_BL.Lista_CB(False, Condicion, 0)
        End If
        If TbAlmacenes.Rows.Count > 0 Then cbAlmacen.Properties.DataSource = TbAlmacenes
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
    End Sub

#End Region

   End Class
