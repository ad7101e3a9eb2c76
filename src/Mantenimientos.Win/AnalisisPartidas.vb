' Queries movement cost rows for one warehouse and date range on a background worker, then shows
' them in a pivot grid and two charts: one bar per partida, and a spline of totals per 8-day
' window. actualiza copies the selected warehouse and dates into fields and starts the worker.
' actualiza_inicio runs on the worker thread and fills TB or msg_error. actualiza_fin runs when
' the worker completes, restores the buttons and either reports the error or binds TB and redraws
' both charts. The charts and the printed report read TB, while the Excel export writes out what
' the pivot grid shows.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports DevExpress.XtraReports.UI

Public Class AnalisisPartidas
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Filled by almacenPorDefecto from the configured branch; only its idalmacen is read here.
    ''' </summary>
    Private BESucursal As New Sucursal_BE
    ''' <summary>
    ''' Last query result, written on the worker thread by actualiza_inicio and read on the UI
    ''' thread by actualiza_fin, GRAFICO, graficoSemana and imprimir; a failed query leaves the
    ''' previous table in place.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Non-empty only after a failed query; actualiza_fin shows it and resets it to empty.
    ''' </summary>
    Private msg_error As String
    Private filtro As String
    ''' <summary>
    ''' Snapshot of control values taken by actualiza before the worker starts, so the worker thread
    ''' reads these fields instead of the controls.
    ''' </summary>
    Private almacenConsulta As Object
    Private fechaInicioConsulta As Object
    Private fechaFinConsulta As Object
    Public Sub validaUsuario()
        Try
            ' The button shows when IIf yields 0 (BarItemVisibility.Always) and hides with 1
            ' (Never); any exception is swallowed, so the buttons then keep their designer
            ' visibility.
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.consumoPartidas_inventarios, Definiciones.eTipoAcceso.Imprimir), 0, 1)
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.consumoPartidas_inventarios, Definiciones.eTipoAcceso.Exportar), 0, 1)
        Catch ex As Exception

        End Try

    End Sub
    Public Sub inicio()
        ' The first list item is selected first, and almacenPorDefecto, called afterwards, may
        ' replace it with the branch's warehouse; dates default from the first of the current
        ' month to now.
        Me.cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB_Externo(False, "", 0)
        cbAlmacen.ItemIndex = 0
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        almacenPorDefecto()
        validaUsuario()
    End Sub
    Public Sub almacenPorDefecto()
        ' Val yields 0 for a missing or non-numeric setting, so the branch lookup runs only for a
        ' positive id.
        If Val(System.Configuration.ConfigurationManager.AppSettings("idsucursal")) > 0 Then
            BESucursal = Sucursal_BL.traerSucursalPorID(System.Configuration.ConfigurationManager.AppSettings("idsucursal"))
            If BESucursal.idalmacen <> Nothing Then
                Me.cbAlmacen.EditValue = BESucursal.idalmacen
            End If
        End If
    End Sub
    Private Sub AnalisisPartidas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicio()
    End Sub
    Public Sub actualiza()
        ' Only one query runs at a time; a request while the worker is busy is rejected with an
        ' alert, not queued.
        If BackgroundWorker1.IsBusy = True Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else

            If Me.cbAlmacen.EditValue = Nothing Then
                Exit Sub
            Else
                ' Nothing converts to 0, BarItemVisibility.Always, which shows the progress item
                ' that actualiza_fin hides again.
                Me.BarEditItem2.Visibility = Nothing
                ' These stay disabled until actualiza_fin, so no second query or export can start
                ' mid-run.
                Me.btnActualizar.Enabled = False
                Me.btnBuscar.Enabled = False
                Me.btnExportar.Enabled = False
                Me.pgPartidas.DataSource = Nothing
                pgPartidas.RefreshData()
                almacenConsulta = Me.cbAlmacen.EditValue
                fechaInicioConsulta = Me.deFechaInicio.EditValue
                fechaFinConsulta = Me.deFechaFin.EditValue
                Me.BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub
    Public Sub actualiza_inicio()
        Try
            ' CInt forces the warehouse id to an integer before it enters the filter text, e.g. 5
            ' gives "h.idalmacen=5"; a non-numeric value throws and ends up in msg_error.
            filtro = "h.idalmacen=" & CInt(almacenConsulta) & ""
            TB = ConsultasStock_BL.AnalisisPartidas(fechaInicioConsulta, fechaFinConsulta, filtro)
        Catch ex As Exception
            ' The exception is kept instead of rethrown so actualiza_fin, on the UI thread, can
            ' report it.
            msg_error = ex.Message
        End Try
    End Sub
    Public Sub actualiza_fin()
        ' Runs from RunWorkerCompleted on the UI thread, so controls can be touched here; the
        ' buttons are restored on success and failure alike.
        BarEditItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnExportar.Enabled = True

        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' The charts that follow read TB directly, not the grid.
            pgPartidas.DataSource = TB
            pgPartidas.BestFit()
            GRAFICO()
            graficoSemana()
        End If
    End Sub
    Public Sub GRAFICO()
        Dim d As DataRow
        Dim dg As DataTable = New DataTable
        dg.Columns.Add("partida", GetType(String))
        dg.Columns.Add("nombre_partida", GetType(String))
        dg.Columns.Add("importe_soles", GetType(Decimal))
        d = Nothing
        ' Builds one row per distinct partida: rows of a partida already in dg are skipped, and
        ' its total is summed over all of TB at once. E.g. TB rows A 10, A 5, B 3 give dg rows A
        ' 15 and B 3.
        For Each r As DataRow In TB.Rows
            Dim rows() As DataRow = dg.Select("partida='" & r("partida") & "'")
            If rows.Count > 0 Then
                Continue For
            End If
            d = dg.NewRow
            d("partida") = r("partida")
            d("nombre_partida") = r("partida_nombre")
            d("importe_soles") = TB.Compute("sum(costo_movimiento)", "partida='" & r("partida") & "'")
            dg.Rows.Add(d)

        Next
        dg.AcceptChanges()

        ' Each partida gets its own bar series with a single point, so each shows as a separate
        ' legend entry; partidas totalling zero are left out.
        Me.ccPartidas.Series.Clear()
        Dim arr As ArrayList = New ArrayList()
        Dim total As Decimal = 0
        Dim x As Integer = 0
        Dim serie As String = ""
        For Each r As DataRow In dg.Rows
            If r("importe_soles") = 0 Then Continue For
            ' A null nombre_partida is labelled "(SIN NOMBRE)", e.g. "A - (SIN NOMBRE)".
            serie = r("partida") & " - " & IIf(
                IsDBNull(r("nombre_partida")), "(SIN NOMBRE)", r("nombre_partida"))

            Dim c As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series(serie, DevExpress.XtraCharts.ViewType.Bar)
            ccPartidas.Series.AddRange(New DevExpress.XtraCharts.Series() {c})
            ' The series were cleared first and x counts only added series, so x is the index of
            ' c.
            ccPartidas.Series(x).Points.Add(New DevExpress.XtraCharts.SeriesPoint(serie, r("importe_soles")))
            x += 1
            c.PointOptions.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Number
            c.PointOptions.ValueNumericOptions.Precision = 2
            CType(c.View, DevExpress.XtraCharts.BarSeriesView).AxisX.Label.Angle = 20
        Next
        ccPartidas.Refresh()
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        actualiza_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        actualiza_fin()
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        actualiza()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        actualiza()
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty temp file; appending the suffix gives a different path,
        ' which ExportToXls creates and Process.Start then opens with the program associated with
        ' .xls.
        Dim NombreArchivo As String = My.Computer.FileSystem.GetTempFileName & "_StockFecha_Productos.xls"
        pgPartidas.ExportToXls(NombreArchivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(NombreArchivo)

    End Sub
    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        imprimir()
    End Sub
    Public Sub imprimir()
        Try
            ' Prints the last result in TB, so nothing prints until a query has returned rows.
            If TB.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "No se encontraron registros.", "", My.Resources.problema)
                Exit Sub
            End If

            Dim r As Reportes.Win.RPTConsumoPartidas = New Reportes.Win.RPTConsumoPartidas
            Dim ds As DataSet = New DataSet
            Dim fila As DataRow = Nothing
            Dim be_empresa As TelviZo.BusinessEntities.Empresa_BE = New Empresa_BE
            ' The first table of this DataSet supplies the column schema filled below.
            ds = TelviZo.BusinessLogic.Rpt_Logistica_BL.consumoPartidas
            be_empresa = TelviZo.BusinessLogic.Empresa_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings("idempresa"), True)

            For Each it As DataRow In TB.Rows
                fila = ds.Tables(0).NewRow
                ' Company and filter fields repeat on every detail row; the dates and warehouse
                ' name come from the controls as they are now, not from the values the last query
                ' used.
                fila("empresa_logo") = be_empresa.Logo

                fila("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                fila("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                fila("fecha_inicio") = Me.deFechaInicio.EditValue
                fila("fecha_fin") = Me.deFechaFin.EditValue
                fila("almacen") = Me.cbAlmacen.Text

                fila("codigo_producto") = it("codigo_producto")
                fila("producto") = it("producto")
                fila("categoria") = it("categoria")
                fila("linea") = it("linea")
                fila("sublinea") = it("sublinea")
                fila("tipoproducto") = it("tipoproducto")
                fila("unidad_medida") = it("unidad_medida")

                '       composición
                fila("partida") = it("partida")
                fila("partida_nombre") = it("partida_nombre")

                fila("costo_movimiento") = it("costo_movimiento")
                fila("costo_movimientod") = it("costo_movimientod")

                fila("cantidad") = it("cantidad")


                ds.Tables(0).Rows.Add(fila)
            Next
            ds.Tables(0).AcceptChanges()

            Dim plantilla As String = ""
            ' LoadLayout reads a file, so the stored template text is written to this temp path
            ' first.
            Dim nombreLayout As String = My.Computer.FileSystem.GetTempFileName & "_repx"

            plantilla = Plantilla_BL.traerPlantilla(Entidad.Reporte.AnalisisPartidas, "S")
            If plantilla = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                Exit Sub
            End If

            System.IO.File.WriteAllText(nombreLayout, plantilla)

            r.LoadLayout(nombreLayout)
            r.SqlConnection1.ConnectionString = TelviZo.BusinessEntities.General.Conexion
            r.DataSource = ds
            r.ShowRibbonPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Public Sub graficoSemana()
        ' Returning here leaves ccSemana showing its previous series.
        If IsNothing(TB) Or TB.Rows.Count = 0 Then Exit Sub
        ' Windows start at the earliest fecha and stop once a window start passes the latest one.
        Dim mayor As DateTime = TB.Compute("max(fecha)", "")
        Dim menor As DateTime = TB.Compute("min(fecha)", "")
        Dim continuar As Boolean = True
        Dim dt As DataTable = New DataTable
        dt.Columns.Add("semana", GetType(Integer))
        dt.Columns.Add("importe", GetType(Decimal))
        dt.AcceptChanges()
        Dim max As Decimal
        Dim index As Integer = 0
        Dim r As DataRow
        Dim dia As DateTime
        ' Runs at least once. E.g. earliest day 1, latest day 20: windows start on days 1, 9 and
        ' 17, giving weeks 1 to 3; after the third, menor is day 25, past day 20, and the loop
        ' ends.
        While continuar
            dia = menor
            ' DataTable.Compute returns DBNull when no row falls in the window, so this flag turns
            ' an empty window into a zero amount. Each window runs from menor to menor plus 7 days
            ' inclusive, including any time of day on the last day.
            Dim t As Boolean = IsDBNull(TB.Compute("sum(costo_movimiento)", "fecha>=#" & menor.ToString("MM/dd/yyyy") & "# and fecha<#" & menor.AddDays(8).ToString("MM/dd/yyyy") & "#"))
            max = IIf(t, 0, TB.Compute("sum(costo_movimiento)", "fecha>=#" & menor.ToString("MM/dd/yyyy") & "# and fecha<#" & menor.AddDays(8).ToString("MM/dd/yyyy") & "#"))
            index += 1
            r = dt.NewRow
            r("semana") = index
            ' Math.Round rounds half to even by default, e.g. 2.345 gives 2.34.
            r("importe") = Math.Round(max, 2)
            dt.Rows.Add(r)

            menor = menor.AddDays(8)
            If menor > mayor Then continuar = False
        End While
        ccSemana.Series.Clear()
        ' The series name carries the total of all window amounts; each point has its week number
        ' on the X axis.
        Dim serie As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("COSTO REAL S/ " & dt.Compute("sum(importe)", ""), DevExpress.XtraCharts.ViewType.Spline)
        ccSemana.Series.AddRange(New DevExpress.XtraCharts.Series() {serie})
        For Each v As DataRow In dt.Rows

            ccSemana.Series.Item(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint(v("semana"), v("importe")))
        Next
        dt.AcceptChanges()
        ccSemana.Refresh()
    End Sub

End Class
