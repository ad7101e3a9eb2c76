' Builds a monthly grid of daily logistics figures: twenty fixed rows, each labelled by a Grupo
' and Grupo2 pair, get one numeric column per day of the chosen month. Load binds an empty
' structure and fills the month and year pickers. The run button copies the selection into fields
' and starts BackgroundWorker1, whose DoWork calls kpi_mensual to rebuild miDataTable off the UI
' thread, querying DespachoDistribucion_BL and ConsultasStock_BL once per day. RunWorkerCompleted
' then rebinds, formats and groups the grid and unlocks the controls, and Exportar writes the
' current grid to an xlsx file named with the month label that kpi_mensual stored.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel

Public Class DespachoDistribucion_Mensual

    ''' <summary>
    ''' Holds the grid's data: columns 0 and 1 are Grupo and Grupo2, and each later column is a day.
    ''' kpi_mensual replaces it on the worker thread, and the grid sees the new table only when
    ''' RunWorkerCompleted rebinds it.
    ''' </summary>
    Dim miDataTable As New DataTable
    Private BL As New DespachoDistribucion_BL
    Private TBMes As New DataTable
    Private TBAnio As New DataTable
    ''' <summary>
    ''' Month label built by kpi_mensual from the GetMes name, a hyphen and the year text, and read
    ''' by Exportar for the file name; it stays empty until a run reaches that step.
    ''' </summary>
    Dim MesExcel As String = ""
    ''' <summary>
    ''' Copies of the combo values taken on the UI thread, so the worker never reads the controls;
    ''' anioSel is only checked for a selection, while anioTexto, the displayed year, is what builds
    ''' the dates.
    ''' </summary>
    Dim mesSel, anioSel As Object
    Dim anioTexto As String = ""

    ''' <summary>
    ''' Spanish month name for 1 to 12, used only in the export label; any other number falls
    ''' through the Select and returns Nothing.
    ''' </summary>
    Private Function GetMes(ByVal num As Integer) As String
        Select Case num
            Case 1
                Return "Enero"
            Case 2
                Return "Febrero"
            Case 3
                Return "Marzo"
            Case 4
                Return "Abril"
            Case 5
                Return "Mayo"
            Case 6
                Return "Junio"
            Case 7
                Return "Julio"
            Case 8
                Return "Agosto"
            Case 9
                Return "Setiembre"
            Case 10
                Return "Octubre"
            Case 11
                Return "Noviembre"
            Case 12
                Return "Diciembre"
        End Select
    End Function

    ''' <summary>
    ''' Adds the two label columns and the twenty rows in a fixed order; kpi_mensual writes to rows
    ''' by index 0 to 19, so inserting or reordering a row here shifts every figure. Calling it
    ''' twice on the same table throws because the columns already exist, which is why kpi_mensual
    ''' creates a new table first.
    ''' </summary>
    Private Sub CrearEstructuraInicial()
        miDataTable.Columns.Add("Grupo") '0
        miDataTable.Columns.Add("Grupo2")
        Dim dr As DataRow
        '1
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "01 Recepion"
        dr.Item("Grupo2") = "Unidades"
        miDataTable.Rows.Add(dr)
        '2
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "02 L. Inversa"
        dr.Item("Grupo2") = "Reas Unid."
        miDataTable.Rows.Add(dr)
        '3
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "02 L. Inversa"
        dr.Item("Grupo2") = "Trx"
        miDataTable.Rows.Add(dr)
        '4
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "02 L. Inversa"
        dr.Item("Grupo2") = "Alm. Unid."
        miDataTable.Rows.Add(dr)
        '5
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "02 L. Inversa"
        dr.Item("Grupo2") = "Trx"
        miDataTable.Rows.Add(dr)
        '6
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "03 C. Almacen"
        dr.Item("Grupo2") = "(PT) Unid."
        miDataTable.Rows.Add(dr)
        '7
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "03 C. Almacen"
        dr.Item("Grupo2") = "Telas (mt)"
        miDataTable.Rows.Add(dr)
        '8
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Boutiques Unid."
        miDataTable.Rows.Add(dr)
        '9
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Trx"
        miDataTable.Rows.Add(dr)
        '10
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "N. S. Tiempos(dia)"
        miDataTable.Rows.Add(dr)
        '11
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Total cant. solic."
        miDataTable.Rows.Add(dr)
        '12
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "T/D unidades"
        miDataTable.Rows.Add(dr)
        '13
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Trx"
        miDataTable.Rows.Add(dr)
        '14
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "N. S. Tiempos(dia)"
        miDataTable.Rows.Add(dr)
        '15
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Total cant. solic."
        miDataTable.Rows.Add(dr)
        '16
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Abierto unidades"
        miDataTable.Rows.Add(dr)
        '17
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Trx"
        miDataTable.Rows.Add(dr)
        '18
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "N. S. Tiempos(dia)"
        miDataTable.Rows.Add(dr)
        '19
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Total cant. solic."
        miDataTable.Rows.Add(dr)
        '20
        dr = miDataTable.NewRow
        dr.Item("Grupo") = "04 Despacho y Distribucion"
        dr.Item("Grupo2") = "Unidad. Proyectad."
        miDataTable.Rows.Add(dr)

    End Sub

    Private Sub BarLargeButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem3.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker thread, so every alert goes through Me.Invoke. It rebuilds
    ''' miDataTable one day column at a time; an exception is caught and shown, leaving the columns
    ''' filled so far, and RunWorkerCompleted binds that table anyway.
    ''' </summary>
    Public Sub kpi_mensual()
        Try

            ' On a missing selection it exits before replacing miDataTable, so the grid is rebound
            ' to the previous result.
            If IsDBNull(mesSel) = True Or mesSel = Nothing Then
                Me.Invoke(New Action(Sub() AlertControl1.Show(Me, "Seleccionar Mes", "Debe seleccionar el mes", "ERROR", My.Resources.remove)))
                Exit Sub
            End If

            If IsDBNull(anioSel) = True Or anioSel = Nothing Then
                Me.Invoke(New Action(Sub() AlertControl1.Show(Me, "Seleccionar Año", "Debe seleccionar el año", "ERROR", My.Resources.remove)))
                Exit Sub
            End If

            ' The month combo's EditValue is used directly as the month number.
            Dim id_mes As Integer = mesSel
            MesExcel = GetMes(id_mes)
            MesExcel = MesExcel + "-" + anioTexto
            Dim miColumn As DataColumn
            miDataTable = New DataTable
            Dim mes_m As String

            CrearEstructuraInicial()

            ' Stops at the first day that is not a valid date, so the column count equals the
            ' month's length: for February of a leap year, days 1 to 29 parse, day 30 fails, and
            ' 29 columns are added.
            For i = 1 To 31
                mes_m = mesSel

                ' The text is day-month-year and is parsed with the current culture, so this check
                ' and the conversions below assume a culture that reads that order.
                If Not IsDate(i & "-" & mes_m & "-" & anioTexto) Then
                    Exit For
                Else
                    ' Both values are midnight of the same day, so every per-day call below gets a
                    ' one-day start and end pair.
                    Dim fecha0 As DateTime = i & "-" & mes_m & "-" & anioTexto
                    Dim fecha As DateTime = i & "-" & mes_m & "-" & anioTexto

                    ' The column is named by the day number; since Grupo and Grupo2 take indexes 0
                    ' and 1, day i lands at index i + 1, so day 1 is at index 2.
                    miColumn = miDataTable.Columns.Add(i, GetType(Double))
                    miDataTable.AcceptChanges()

                    miDataTable.Rows(0).Item(i + 1) = BL.Llenar1(fecha0, fecha)
                    miDataTable.Rows(1).Item(i + 1) = BL.Llenar2(fecha0, fecha)
                    miDataTable.Rows(2).Item(i + 1) = BL.Llenar3(fecha0, fecha)
                    miDataTable.Rows(3).Item(i + 1) = BL.Llenar4(fecha0, fecha)
                    miDataTable.Rows(4).Item(i + 1) = BL.Llenar5(fecha0, fecha)
                    Dim tabla As New DataTable
                    Dim tabla2 As New DataTable
                    Dim tabla_kimball As New DataTable
                    Dim tabla_kimball2 As New DataTable
                    Dim tabla_kimball3 As New DataTable
                    ' Each call returns stock rows as of this day for a comma-separated list of
                    ' ids; only the sums of stock_final are used.
                    tabla = ConsultasStock_BL.StockFecha_Light("116,196", fecha)
                    tabla_kimball = ConsultasStock_BL.StockFecha_Light("39, 234", fecha)
                    tabla_kimball2 = ConsultasStock_BL.StockFecha_Light("137,237", fecha)
                    tabla_kimball3 = ConsultasStock_BL.StockFecha_Light("44,40", fecha)
                    tabla2 = ConsultasStock_BL.StockFecha_Light("19,208,343", fecha)

                    ' Compute yields DBNull when the table has no rows, which becomes 0; IIf
                    ' evaluates both branches, so the sum runs twice.
                    Dim diurno As Decimal = IIf(IsDBNull(tabla.Compute("sum(stock_final)", "")), 0, tabla.Compute("sum(stock_final)", ""))
                    Dim tercero As Decimal = IIf(IsDBNull(tabla_kimball.Compute("sum(stock_final)", "")), 0, tabla_kimball.Compute("sum(stock_final)", ""))
                    Dim nocturno As Decimal = IIf(IsDBNull(tabla_kimball2.Compute("sum(stock_final)", "")), 0, tabla_kimball2.Compute("sum(stock_final)", ""))
                    Dim hugo As Decimal = IIf(IsDBNull(tabla_kimball3.Compute("sum(stock_final)", "")), 0, tabla_kimball3.Compute("sum(stock_final)", ""))

                    ' Row 5 gets the total of the four sums, while row 6 takes the separate query
                    ' alone. Example: sums of 100, 40, 25 and 10 give 175.
                    Dim total As Decimal = diurno + nocturno + tercero + hugo
                    Dim total2 As Decimal = IIf(IsDBNull(tabla2.Compute("sum(stock_final)", "")), 0, tabla2.Compute("sum(stock_final)", ""))

                    miDataTable.Rows(5).Item(i + 1) = total 'stock producto terminado unidades Prenda Sólida + Prenda Estampada.
                    miDataTable.Rows(6).Item(i + 1) = total2
                    ' Rows 9, 13, 17 and 19 get no value in this loop, so their day cells stay
                    ' empty.
                    miDataTable.Rows(7).Item(i + 1) = BL.Llenar8(fecha0, fecha)
                    miDataTable.Rows(8).Item(i + 1) = BL.Llenar9(fecha0, fecha)
                    miDataTable.Rows(10).Item(i + 1) = BL.Llenar11(fecha0, fecha)
                    miDataTable.Rows(11).Item(i + 1) = BL.Llenar12(fecha0, fecha)
                    miDataTable.Rows(12).Item(i + 1) = BL.Llenar13(fecha0, fecha)
                    miDataTable.Rows(14).Item(i + 1) = BL.Llenar15(fecha0, fecha)
                    miDataTable.Rows(15).Item(i + 1) = BL.Llenar16(fecha0, fecha)
                    miDataTable.Rows(16).Item(i + 1) = BL.Llenar17(fecha0, fecha)
                    miDataTable.Rows(18).Item(i + 1) = BL.Llenar19(fecha0, fecha)

                End If

            Next

        Catch ex As Exception
            Me.Invoke(New Action(Sub() AlertControl1.Show(Me, "Error", ex.Message, "ERROR", My.Resources.remove)))
        End Try
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        ' kpi_mensual works on the values read here, on the UI thread; the combos and these
        ' buttons stay locked until RunWorkerCompleted enables them again.
        cbMes.Enabled = False
        cbAnio.Enabled = False
        BarLargeButtonItem1.Enabled = False
        BarLargeButtonItem2.Enabled = False
        ' anioTexto takes the combo's displayed text rather than its EditValue, since the dates in
        ' kpi_mensual are built from that text.
        mesSel = cbMes.EditValue : anioSel = cbAnio.EditValue : anioTexto = cbAnio.Text
        mpb1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' RunWorkerAsync throws if the worker is still busy; disabling the button above prevents a
        ' second start until RunWorkerCompleted.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Shows the empty twenty-row structure before any run and fills the pickers; Llenar_Mes and
    ''' Llenar_Anio add columns to their tables, so they run only once per form.
    ''' </summary>
    Private Sub DespachoDistribucion_Mensual_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CrearEstructuraInicial()
        GridControl1.DataSource = miDataTable

        Llenar_Mes()
        Llenar_Anio()

        Dim colPrenda As DevExpress.XtraGrid.Columns.GridColumn
        colPrenda = GridView1.Columns("Grupo")
        ' BeginSort and EndSort batch the regrouping into one update. If Grupo is not found,
        ' colPrenda is Nothing and the exception is swallowed, leaving the grid ungrouped.
        GridView1.BeginSort()
        Try
            GridView1.ClearGrouping()
            colPrenda.GroupIndex = 0
        Catch ex As Exception
        End Try
        GridView1.EndSort()
        GridView1.ExpandAllGroups()

        GridView1.BestFitColumns()
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem2.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Exports what GridView1 currently shows to a fixed folder, which is created the first time it
    ''' is missing.
    ''' </summary>
    Public Sub Exportar()
        Util.LiberarMemoria()

        If IO.Directory.Exists("C:\Torberio-Data") = False Then
            IO.Directory.CreateDirectory("C:\Torberio-Data")
        End If

        ' The name joins the form name, the month label from the last run and the current time as
        ' ddMMyyyy-HHmmss; before any run the label part is empty.
        Dim StrfileName As String = "C:\Torberio-Data\" & "DespachoDistribucion_Mensual" & " - " & MesExcel & " - " & Format(Now, "ddMMyyyy") & "-" & Format(Now, "HHmmss") & ".xlsx"
        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        ' WYSIWYG export keeps the grid's grouped layout in the sheet.
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        options.AllowFixedColumns = DevExpress.Utils.DefaultBoolean.True
        options.ShowGridLines = True
        options.ShowTotalSummaries = DevExpress.Utils.DefaultBoolean.False
        options.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        options.RawDataMode = True
        GridView1.ExportToXlsx(StrfileName, options)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en C:\Torberio-Data", "OK", My.Resources.ok)
    End Sub

    ''' <summary>
    ''' Month list for cbMes: idmes holds the number 1 to 12 that kpi_mensual reads as the month,
    ''' and mes is the displayed name.
    ''' </summary>
    Sub Llenar_Mes()
        TBMes.Columns.Add("idmes", GetType(Integer))
        TBMes.Columns.Add("mes", GetType(String))

        Dim dr As DataRow
        '1
        dr = TBMes.NewRow
        dr.Item("idmes") = 1
        dr.Item("mes") = "Enero"
        TBMes.Rows.Add(dr)
        '2
        dr = TBMes.NewRow
        dr.Item("idmes") = 2
        dr.Item("mes") = "Febrero"
        TBMes.Rows.Add(dr)
        '3
        dr = TBMes.NewRow
        dr.Item("idmes") = 3
        dr.Item("mes") = "Marzo"
        TBMes.Rows.Add(dr)
        '4
        dr = TBMes.NewRow
        dr.Item("idmes") = 4
        dr.Item("mes") = "Abril"
        TBMes.Rows.Add(dr)
        '5
        dr = TBMes.NewRow
        dr.Item("idmes") = 5
        dr.Item("mes") = "Mayo"
        TBMes.Rows.Add(dr)
        '6
        dr = TBMes.NewRow
        dr.Item("idmes") = 6
        dr.Item("mes") = "Junio"
        TBMes.Rows.Add(dr)
        '7
        dr = TBMes.NewRow
        dr.Item("idmes") = 7
        dr.Item("mes") = "Julio"
        TBMes.Rows.Add(dr)
        '8
        dr = TBMes.NewRow
        dr.Item("idmes") = 8
        dr.Item("mes") = "Agosto"
        TBMes.Rows.Add(dr)
        '9
        dr = TBMes.NewRow
        dr.Item("idmes") = 9
        dr.Item("mes") = "Septiembre"
        TBMes.Rows.Add(dr)
        '10
        dr = TBMes.NewRow
        dr.Item("idmes") = 10
        dr.Item("mes") = "Octubre"
        TBMes.Rows.Add(dr)
        '11
        dr = TBMes.NewRow
        dr.Item("idmes") = 11
        dr.Item("mes") = "Noviembre"
        TBMes.Rows.Add(dr)
        '12
        dr = TBMes.NewRow
        dr.Item("idmes") = 12
        dr.Item("mes") = "Diciembre"
        TBMes.Rows.Add(dr)
        TBMes.AcceptChanges()
        cbMes.Properties.DataSource = TBMes
    End Sub

    ''' <summary>
    ''' Fixed year list from 2015 to 2025; idanio is only a row key, and the displayed anio text is
    ''' what the form reads back as the year.
    ''' </summary>
    Sub Llenar_Anio()
        TBAnio.Columns.Add("idanio", GetType(Integer))
        TBAnio.Columns.Add("anio", GetType(String))

        Dim dr As DataRow
        '1
        dr = TBAnio.NewRow
        dr.Item("idanio") = 1
        dr.Item("anio") = "2015"
        TBAnio.Rows.Add(dr)
        '2
        dr = TBAnio.NewRow
        dr.Item("idanio") = 2
        dr.Item("anio") = "2016"
        TBAnio.Rows.Add(dr)
        '3
        dr = TBAnio.NewRow
        dr.Item("idanio") = 3
        dr.Item("anio") = "2017"
        TBAnio.Rows.Add(dr)
        '4
        dr = TBAnio.NewRow
        dr.Item("idanio") = 4
        dr.Item("anio") = "2018"
        TBAnio.Rows.Add(dr)
        '5
        dr = TBAnio.NewRow
        dr.Item("idanio") = 5
        dr.Item("anio") = "2019"
        TBAnio.Rows.Add(dr)
        '6
        dr = TBAnio.NewRow
        dr.Item("idanio") = 6
        dr.Item("anio") = "2020"
        TBAnio.Rows.Add(dr)
        '7
        dr = TBAnio.NewRow
        dr.Item("idanio") = 7
        dr.Item("anio") = "2021"
        TBAnio.Rows.Add(dr)
        '8
        dr = TBAnio.NewRow
        dr.Item("idanio") = 8
        dr.Item("anio") = "2022"
        TBAnio.Rows.Add(dr)
        '9
        dr = TBAnio.NewRow
        dr.Item("idanio") = 9
        dr.Item("anio") = "2023"
        TBAnio.Rows.Add(dr)
        '10
        dr = TBAnio.NewRow
        dr.Item("idanio") = 10
        dr.Item("anio") = "2024"
        TBAnio.Rows.Add(dr)

        '11
        dr = TBAnio.NewRow
        dr.Item("idanio") = 11
        dr.Item("anio") = "2025"
        TBAnio.Rows.Add(dr)

        TBAnio.AcceptChanges()
        cbAnio.Properties.DataSource = TBAnio
    End Sub

    ''' <summary>
    ''' Runs on a pool thread; kpi_mensual catches its own exceptions, so the completion handler
    ''' always takes the same path.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Util.LiberarMemoria()
        kpi_mensual()
    End Sub

    ''' <summary>
    ''' Back on the UI thread: clears the old columns so the grid regenerates one per column of the
    ''' new miDataTable, then applies a three-decimal numeric format, where 1234.5 shows as
    ''' 1,234.500 under an en-US culture, and regroups by Grupo as on load.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        mpb1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        BarLargeButtonItem1.Enabled = True
        BarLargeButtonItem2.Enabled = True
        cbMes.Enabled = True
        cbAnio.Enabled = True

        '------------------------------------------------------------
        GridView1.Columns.Clear()
        GridControl1.DataSource = miDataTable
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            column.DisplayFormat.FormatString = "n3"
        Next

        Dim colPrenda As DevExpress.XtraGrid.Columns.GridColumn
        colPrenda = GridView1.Columns("Grupo")
        GridView1.BeginSort()
        Try
            GridView1.ClearGrouping()
            colPrenda.GroupIndex = 0
        Catch ex As Exception
        End Try
        GridView1.EndSort()
        GridView1.ExpandAllGroups()
        GridView1.BestFitColumns()
    End Sub
End Class
