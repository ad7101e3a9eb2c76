' Loads a price trend per product for a date range, supplier, product and currency on a background
' thread, shows it in a grid and draws a two-point chart for the clicked row. hilo reads the
' editors into an object array and starts BackgroundWorker1. DoWork calls
' HistorialPrecios_BL.TendenciaPrecios and leaves its result in the shared fields tb and
' msg_error. RunWorkerCompleted binds tb to the grid and reports any error. From the focused row
' the user can open the product form or the price-history form, or export the grid to an Excel
' file.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports DevExpress.Utils

Public Class TendenciaPrecios
    ''' <summary>
    ''' tb and msg_error are written in DoWork and read in RunWorkerCompleted; hilo refuses a new
    ''' run while the worker is busy, so one run cannot overwrite another's result.
    ''' </summary>
    Dim tb As New DataTable
    Dim BLHistorial As New HistorialPrecios_BL

    Dim filtro As String
    Dim msg_error As String

    ''' <summary>
    ''' Set by the caller before the form is shown; a non-empty code makes Load fill the filters and
    ''' run the query at once.
    ''' </summary>
    Private _codigo_producto As String
    Public Property Codigo_producto() As String
        Get
            Return _codigo_producto
        End Get
        Set(ByVal value As String)
            _codigo_producto = value
        End Set
    End Property

    ''' <summary>
    ''' Only used when Codigo_producto is set, as the start date of that automatic query.
    ''' </summary>
    Private _fecha_inicio As Date
    Public Property Fecha_inicio() As Date
        Get
            Return _fecha_inicio
        End Get
        Set(ByVal value As Date)
            _fecha_inicio = value
        End Set
    End Property

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        filtro = ""
        msg_error = ""
        ' The indexes must follow the order of the array built in hilo: start date, end date,
        ' supplier number, product code, currency.
        Dim p As Object() = CType(e.Argument, Object())

        Try
            tb = BLHistorial.TendenciaPrecios(p(0), p(1), p(2), p(3), p(4), filtro)

        Catch ex As Exception
            ' On failure tb is cleared, so RunWorkerCompleted shows the error and an empty grid.
            msg_error = ex.Message
            tb = New DataTable
        End Try
    End Sub

    Private Sub btnActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        hilo()
    End Sub

    Private Sub HistorialPrecios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The currency list and its default are assigned first, so the query started below uses them.
        cbMoneda.Properties.DataSource = Varios_BL.ListaCBMonedas("", "")
        cbMoneda.EditValue = "01"

        ' In VB a Nothing string compares equal to "", so an unset code also takes the Else
        ' branch.
        If Codigo_producto <> "" Then
            deFechaInicio.EditValue = Fecha_inicio
            deFechaFin.EditValue = Now
            cboProductos.Codigo = Codigo_producto
            hilo()
        Else
            With deFechaInicio
                ' Defaults to the first day of the current month, e.g. any day in March gives 1
                ' March at midnight.
                .EditValue = New Date(Now.Year, Now.Month, 1)
            End With
        End If
        ' The worker has already received its arguments, so setting the end date here again does
        ' not change a query already started.
        deFechaFin.EditValue = Now
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        gcTendencia.DataSource = tb
        gvTendencia.BestFitColumns()
        progres.Visibility = BarItemVisibility.Never
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", msg_error, "error", My.Resources.problema)
        End If
    End Sub
    ''' <summary>
    ''' Editor values are read here on the UI thread and passed as the worker argument, so DoWork
    ''' never touches controls. Val turns the supplier code into a number, giving 0 for an empty or
    ''' non-numeric code.
    ''' </summary>
    Sub hilo()
        If BackgroundWorker1.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando una consulta previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            progres.Visibility = BarItemVisibility.Always
            BackgroundWorker1.RunWorkerAsync(New Object() {deFechaInicio.EditValue, deFechaFin.EditValue, Val(cboProveedor.Codigo), cboProductos.Codigo, cbMoneda.EditValue})
        End If
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem2.ItemClick
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Sub Exportar()
        ' GetTempFileName creates a temp file and the suffix yields a second, new name such as
        ' "tmp1A.tmp_Productos.xls". Process.Start then opens it with the program registered for
        ' .xls.
        Dim nomArchivoTemp As String = My.Computer.FileSystem.GetTempFileName & "_Productos.xls"
        gvTendencia.ExportToXls(nomArchivoTemp)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(nomArchivoTemp)
    End Sub

    Private Sub btnVerProducto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerProducto.ItemClick
        Dim ff As Man_Producto

        ' A new Man_Producto is created on every click, so Visible is False and the Show branch is
        ' the one taken.
        If gvTendencia.GetFocusedRowCellValue("codigo_producto") <> "" Then
            ff = New Man_Producto
            ff.txtFiltro.EditValue = gvTendencia.GetFocusedRowCellValue("codigo_producto")
            ff.MdiParent = Me.MdiParent
            If ff.Visible Then
                ff.Focus()
            Else
                ff.Show()
            End If
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        hilo()
    End Sub

    Private Sub gcTendencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcTendencia.Click
        If gvTendencia.GetFocusedRowCellValue("codigo_producto") <> "" Then
            ' The chart holds one series at a time, named after the product code.
            ChartControl1.Series.Clear()
            Dim series1 As Series = New Series(gvTendencia.GetFocusedRowCellValue("codigo_producto"), ViewType.Spline)

            ChartControl1.Series.AddRange(New Series() {series1})

            ' Only two points are plotted, the first and last price of the period. Dates are
            ' plotted as their grid display text and prices as "n"-formatted strings, e.g. 1234.5
            ' shows as 1,234.50 in an en-US culture.
            ChartControl1.Series(0).Points.Add(New SeriesPoint(gvTendencia.GetFocusedRowCellDisplayText("inicial_fecha"), New Object() {Format(gvTendencia.GetFocusedRowCellValue("inicial_precio"), "n")}))
            ChartControl1.Series(0).Points.Add(New SeriesPoint(gvTendencia.GetFocusedRowCellDisplayText("ultima_fecha"), New Object() {Format(gvTendencia.GetFocusedRowCellValue("ultimo_precio"), "n")}))

            ChartControl1.Refresh()

        End If
    End Sub

    Private Sub btnHistorialPrecio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistorialPrecio.ItemClick
        If gvTendencia.GetFocusedRowCellValue("codigo_producto") <> "" Then

            Dim codigo_producto As String = gvTendencia.GetFocusedRowCellValue("codigo_producto")
            ' This local tb hides the form's field, so the grid's table is left untouched.
            Dim tb As DataTable = Producto_BL.buscarPrecioAcuerdo(codigo_producto)
            If tb.Rows.Count > 0 Then
                ' Only the first agreement row is shown, even when several come back.
                AlertControl1.Show(Me, "Precio con Acuerdo", tb.Rows(0).Item("proveedor") & vbCrLf & codigo_producto & " : " & tb.Rows(0).Item("moneda") & " " & tb.Rows(0).Item("importe"), "", My.Resources.accept)
            Else
                AlertControl1.Show(Me, "Precio con Acuerdo", "No se encontraron acuerdos.", "", My.Resources.warning)

            End If


            Dim form_historial As New HistorialPrecios
            form_historial.Codigo_producto = codigo_producto
            ' The history form's automatic query starts from this form's start date.
            form_historial.Fecha_inicio = deFechaInicio.EditValue

            form_historial.MdiParent = Me.MdiParent
            If form_historial.Visible Then
                form_historial.Focus()
            Else
                form_historial.Show()
            End If

            AlertControl1.Show(Me, "Precio Historico", "Buscando precios en todo el " & Now.Year, "", My.Resources.accept)

        End If
    End Sub
End Class
