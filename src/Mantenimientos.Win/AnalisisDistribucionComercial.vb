' Loads a sales distribution analysis for a date range into a pivot grid, saves and restores pivot
' layouts as stored templates, exports the grid to Excel, and can chart monthly sales against
' purchases. On load, CargarDatos sets the default range and fills the template list. Buscar
' disables the search buttons and starts BackgroundWorker1, whose DoWork runs hilo_inicio to query
' into TB and record any error in msg_error. RunWorkerCompleted then runs hilo_fin on the UI
' thread, which re-enables the buttons and either shows the error or binds TB to the grid.
' Template links built by CargaPlantillas carry their id in Tag, which Mensajebtn uses to restore
' a layout.
Imports Utilitarios
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraNavBar

Public Class AnalisisDistribucionComercial
    ''' <summary>
    ''' Range read from the date editors by hilo_inicio and passed to the sales query.
    ''' </summary>
    Dim fechaIni, fechaFin As Date
    ''' <summary>
    ''' Written by hilo_inicio during the background search and bound by hilo_fin afterwards;
    ''' graficoVentasMensuales also aggregates it, so it needs fecha_documento and importe_total
    ''' columns.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    ''' <summary>
    ''' A non-empty value tells hilo_fin the search failed; hilo_fin resets it to empty after
    ''' showing it, so the next search starts without an error.
    ''' </summary>
    Dim msg_error As String
    Dim BLPlantillas As New PlantillaERP_BL
    ''' <summary>
    ''' Chooses in hilo_inicio whether the query is limited to one branch; it must be set before a
    ''' search runs.
    ''' </summary>
    Property idmodulo As Integer


    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnImprimir_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub btnBuscar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    ''' <summary>
    ''' Only grand-total headers are renamed to "Total"; all other header values keep their default
    ''' text.
    ''' </summary>
    Private Sub PivotGridControl1_FieldValueDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs)
        If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
            e.DisplayText = "Total"
        End If
    End Sub

    Public Sub CargarDatos()
        ' The default range runs from the 1st of the current month up to now; for example, on the
        ' 17th it covers the 1st through the 17th.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = Now
        personaliza()
        CargaPlantillas()
    End Sub
    Public Sub personaliza()
    End Sub

    Public Sub Buscar()
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Both search buttons stay disabled while the worker runs, because a second RunWorkerAsync
        ' on a busy worker throws; hilo_fin enables them again.
        Me.btnActualizar.Enabled = False
        Me.btnBuscar.Enabled = False
        Me.BackgroundWorker1.RunWorkerAsync()
    End Sub
    Public Sub hilo_inicio()
        Try
            Me.fechaIni = deFechaInicio.EditValue
            Me.fechaFin = deFechaFin.EditValue

            Dim where As String
            ' The Gerencial_Ventas and Comercial modules get an empty filter and see every branch;
            ' any other module is limited to the idsucursal from the application config.
            Select Case idmodulo
                Case General.eModulo.Gerencial_Ventas, General.eModulo.Comercial
                    where = ""
                Case Else
                    where = "j.idsucursal = '" & System.Configuration.ConfigurationManager.AppSettings("idsucursal") & "'"
            End Select

            TB = Venta_BL.AnalisisDistribucion(Me.fechaIni, Me.fechaFin, where)
        Catch ex As Exception
            ' The exception is not rethrown; its message is kept for hilo_fin, and TB keeps
            ' whatever it held before.
            msg_error = ex.Message
        End Try
        Exit Sub
    End Sub
    Public Sub hilo_fin()
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnActualizar.Enabled = True
        Me.btnBuscar.Enabled = True

        ' This runs through RunWorkerCompleted on the UI thread, so controls can be touched here.
        ' On error, the grid keeps its previous data source.
        If msg_error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            Me.PivotGridControl1.DataSource = TB
            Me.PivotGridControl1.BestFit()
        End If
        Exit Sub
    End Sub
    Public Sub Exportar()
        ' GetTempFileName creates an empty file. It is deleted and its name reused as a unique
        ' prefix, so for example a temp name X becomes X_AnalisisVentas.xls.
        Dim tmpName As String = My.Computer.FileSystem.GetTempFileName
        If IO.File.Exists(tmpName) Then IO.File.Delete(tmpName)
        Dim filename = tmpName & "_AnalisisVentas.xls"
        Me.PivotGridControl1.ExportToXls(filename)
        Me.AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the exported file with whatever program is associated with .xls.
        System.Diagnostics.Process.Start(filename)

    End Sub
    Public Sub Imprimir()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        hilo_fin()
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim f As New PlantillaXML_Lista
        f.VerTodos = True
        f.IDTipo = Definiciones.eTipoConsulta.DistribucionComercial
        ' The template list is reloaded only when the list dialog returns OK.
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            CargaPlantillas()
        End If
    End Sub
    Sub CargaPlantillas()
        Dim TB As New DataTable
        Try
            ' Links are cleared first so that repeated reloads don't add duplicates.
            navLista2.ItemLinks.Clear()

            TB = BLPlantillas.Lista(Definiciones.eTipoConsulta.DistribucionComercial, True)

            Dim i As Integer = 1
            ' The loop counts from 1 so the names come out as navVista_1, navVista_2 and so on;
            ' rows are therefore read at i - 1. With no rows, the loop body never runs.
            For i = 1 To TB.Rows.Count
                Dim n As New NavBarItem
                n.Caption = " - " & TB.Rows(i - 1).Item("plantilla")
                n.Tag = TB.Rows(i - 1).Item("idplantilla")
                n.Name = "navVista_" & i
                AddHandler n.LinkClicked, AddressOf Mensajebtn
                navLista2.ItemLinks.Add(n)
            Next
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub Mensajebtn(sender As Object, e As NavBarLinkEventArgs)
        Try
            ' Tag holds the idplantilla set in CargaPlantillas. The stored XML replaces the pivot
            ' layout, and the link caption becomes the window title.
            Dim idplantilla As Integer = CType(sender, NavBarItem).Tag
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(idplantilla))
            PivotGridControl1.RefreshData()
            Me.Text = CType(sender, NavBarItem).Caption
            Me.AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & CType(sender, NavBarItem).Caption, My.Resources.ok)
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Sub GuardaPlantilla()
        Dim agregar As Boolean
        Dim BEPlantillasXML As New PlantillaERP_BE
        Try
            ' An IDPlantilla of 0 together with the query type describes a new template; the edit
            ' dialog fills in the rest through the same entity object.
            BEPlantillasXML.IDPlantilla = 0
            BEPlantillasXML.IDTipo = Definiciones.eTipoConsulta.DistribucionComercial

            Dim A As New PlantillaXML_Edit()
            A.BEPlantillaXML = BEPlantillasXML
            If A.ShowDialog = DialogResult.OK Then

                ' The layout passes through a temp file because SaveLayoutToXml writes to a path.
                ' The Finally block removes both the .xml file and the empty file created by
                ' GetTempFileName, even when saving fails.
                Dim tmpName As String = My.Computer.FileSystem.GetTempFileName
                Dim filename As String = tmpName & ".xml"
                Try
                    PivotGridControl1.SaveLayoutToXml(filename)
                    BEPlantillasXML.Archivo = IO.File.ReadAllText(filename)
                Finally
                    If IO.File.Exists(filename) Then IO.File.Delete(filename)
                    If IO.File.Exists(tmpName) Then IO.File.Delete(tmpName)
                End Try

                agregar = BLPlantillas.Agregar(BEPlantillasXML)
                If agregar Then
                    Me.AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    ' After a successful save the list is rebuilt so the new view appears as a
                    ' link.
                    CargaPlantillas()
                Else
                    Me.AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        GuardaPlantilla()
    End Sub

    ''' <summary>
    ''' Builds two tables of monthly totals with columns mes ("month-year", such as "3-" followed by
    ''' the year), nro_mes and importe: one from the sales in TB and one from purchase orders. It
    ''' then plots both as spline series on ccVentasMensuales.
    ''' </summary>
    Public Sub graficoVentasMensuales()
        Dim dtM As New DataTable
        Dim dtM2 As New DataTable
        dtM.Columns.Add("mes", GetType(String))
        dtM.Columns.Add("nro_mes", GetType(Integer))
        dtM.Columns.Add("importe", GetType(Decimal))
        dtM.AcceptChanges()
        For Each row As DataRow In TB.Select(Nothing, "fecha_documento ASC").ToArray
            Dim dr As DataRow = dtM.NewRow
            Dim mes As String = CDate(row("fecha_documento")).Month & "-" & CDate(row("fecha_documento")).Year
            ' A month is added only the first time it is seen. Its total comes from a full scan of
            ' TB for the same month and year, with a null importe_total counted as 0; for example,
            ' rows of 100, null and 50 in one month give 150.
            If dtM.Select("mes='" & mes & "'").Count = 0 Then
                Dim fecha As Date = CDate(row("fecha_documento"))
                dr("mes") = fecha.Month & "-" & fecha.Year
                dr("nro_mes") = fecha.Month

                Dim importe As Decimal = 0
                For Each row2 As DataRow In TB.Rows
                    If CDate(row2("fecha_documento")).Month = fecha.Month And CDate(row2("fecha_documento")).Year = fecha.Year Then
                        importe += IIf(IsDBNull(row2("importe_total")) = True, 0, row2("importe_total"))
                    End If
                Next
                dr("importe") = importe

                dtM.Rows.Add(dr)
            End If
        Next
        dtM.AcceptChanges()

        dtM2 = dtM.Clone
        Dim dtCompraMensual As New DataTable
        dtM2.Clear()
        ' Purchase orders over the same date editors' range, limited to approved orders whose
        ' codigo_estado isn't '05'. They are grouped the same way on fecha_emision and summed on
        ' importe_soles, with no null check.
        dtCompraMensual = Compra_Orden_BL.Listar_Todos_Cabecera(Me.deFechaInicio.EditValue, Me.deFechaFin.EditValue, "a.flag_aprobado='S' and a.codigo_estado<>'05'")
        For Each row As DataRow In dtCompraMensual.Select(Nothing, "fecha_emision ASC").ToArray
            Dim dr As DataRow = dtM2.NewRow
            Dim mes As String = CDate(row("fecha_emision")).Month & "-" & CDate(row("fecha_emision")).Year
            If dtM2.Select("mes='" & mes & "'").Count = 0 Then
                Dim fecha As Date = CDate(row("fecha_emision"))
                dr("mes") = fecha.Month & "-" & fecha.Year
                dr("nro_mes") = fecha.Month

                Dim importe As Decimal = 0
                For Each row2 As DataRow In dtCompraMensual.Rows
                    If CDate(row2("fecha_emision")).Month = fecha.Month And CDate(row2("fecha_emision")).Year = fecha.Year Then
                        importe += row2("importe_soles")
                    End If
                Next
                dr("importe") = importe

                dtM2.Rows.Add(dr)
            End If
        Next
        dtM2.AcceptChanges()

        Dim montoVentas, montoCompras As Decimal
        montoVentas = 0
        montoCompras = 0
        ' Compute on an empty table yields DBNull, hence the row-count guards. Each series name
        ' ends with the rounded sum of the table whose points that series receives.
        If dtM2.Rows.Count > 0 Then
            montoVentas = Math.Round(dtM2.Compute("sum(importe)", ""), 2)
        End If
        ccVentasMensuales.Series.Clear()
        Dim series As New DevExpress.XtraCharts.Series("Compras Mensuales - " & montoVentas, DevExpress.XtraCharts.ViewType.Spline)
        If dtM.Rows.Count > 0 Then
            montoCompras = Math.Round(dtM.Compute("sum(importe)", ""), 2)
        End If
        Dim series2 As New DevExpress.XtraCharts.Series("Ventas Mensuales - " & montoCompras, DevExpress.XtraCharts.ViewType.Spline)
        ' series2 is added first, so Series(0) is the sales series filled from dtM, and Series(1)
        ' is the purchases series filled from dtM2.
        ccVentasMensuales.Series.AddRange(New DevExpress.XtraCharts.Series() {series2, series})
        ' Points follow the row order, which is already ascending by date (month and year).
        For Each dr As DataRow In dtM.Rows
            ccVentasMensuales.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint(dr("mes"), dr("importe")))
            series2.PointOptions.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Number
            series2.PointOptions.ValueNumericOptions.Precision = 2
        Next
        For Each dr As DataRow In dtM2.Rows
            ccVentasMensuales.Series(1).Points.Add(New DevExpress.XtraCharts.SeriesPoint(dr("mes"), dr("importe")))
            series.PointOptions.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Number
            series.PointOptions.ValueNumericOptions.Precision = 2
        Next

        ccVentasMensuales.Refresh()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' Checking the box shows row totals and row grand totals; in both states, totals for
        ' single values stay hidden.
        If CheckEdit1.Checked = True Then
            PivotGridControl1.OptionsView.ShowRowTotals = True
            PivotGridControl1.OptionsView.ShowRowGrandTotals = True
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        Else
            PivotGridControl1.OptionsView.ShowRowTotals = False
            PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        End If

        PivotGridControl1.Refresh()
    End Sub
End Class
