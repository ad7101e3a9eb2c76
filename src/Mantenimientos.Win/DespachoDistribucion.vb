' Builds a month-by-indicator report in a DevExpress grid. A fixed set of labelled rows is created
' in a DataTable, and the generate button adds one numeric column, named after the start date's
' month, and writes into it by row index. The values come from DespachoDistribucion_BL calls given
' both editor dates, and from stock sums over ConsultasStock_BL tables for the end date. Because
' cells are addressed by position, the row order from CrearEstructuraInicial must match the fill
' indexes. The grid is then grouped by Grupo, expanded and fitted to its content.
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports TelviZo.BusinessLogic
Public Class DespachoDistribucion
    ''' <summary>
    ''' Table bound to the grid. Generating the report replaces it with a new instance, so its
    ''' columns and rows start fresh each time.
    ''' </summary>
    Dim miDataTable As New DataTable
    Dim BL As New DespachoDistribucion_BL
    ''' <summary>
    ''' Maps 1 to 12 to Spanish month names; for example, 9 gives "Setiembre". The result names the
    ''' DataColumn and is also the column key when cells are set, so both must come through this
    ''' function to match.
    ''' </summary>
    Private Function GetMes(ByVal num As Integer) As String
        Dim mes As String
        Select Case num
            Case 1
                mes = "Enero"
            Case 2
                mes = "Febrero"
            Case 3
                mes = "Marzo"
            Case 4
                mes = "Abril"
            Case 5
                mes = "Mayo"
            Case 6
                mes = "Junio"
            Case 7
                mes = "Julio"
            Case 8
                mes = "Agosto"
            Case 9
                mes = "Setiembre"
            Case 10
                mes = "Octubre"
            Case 11
                mes = "Noviembre"
            Case 12
                mes = "Diciembre"
        End Select
        Return mes
    End Function
    ''' <summary>
    ''' Adds the two text columns and twenty label rows in a fixed order. A row's position is its
    ''' identity: several Grupo2 labels such as "Trx" repeat, and the generate handler writes cells
    ''' by indexes 0 to 19. Inserting or reordering rows here shifts every value written later.
    ''' Columns.Add with an existing name throws, so this needs a table that has no Grupo columns
    ''' yet.
    ''' </summary>
    Private Sub CrearEstructuraInicial()
        miDataTable.Columns.Add("Grupo")
        miDataTable.Columns.Add("Grupo2")

        Dim myRow = miDataTable.NewRow
        myRow("Grupo") = "01 Recepion"
        myRow("Grupo2") = "Unidades"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "02 L. Inversa"
        myRow("Grupo2") = "Reas Unid."
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "02 L. Inversa"
        myRow("Grupo2") = "Trx"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "02 L. Inversa"
        myRow("Grupo2") = "Alm. Unid."
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "02 L. Inversa"
        myRow("Grupo2") = "Trx"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "03 C. Almacen"
        myRow("Grupo2") = "(PT) Unid."
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "03 C. Almacen"
        myRow("Grupo2") = "Telas (mt)"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Boutiques Unid."
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Trx"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "N. S. Tiempos(dia)"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Total cant. solic."
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "T/D unidades"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Trx"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "N. S. Tiempos(dia)"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Total cant. solic."
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Abierto unidades"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Trx"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "N. S. Tiempos(dia)"
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Total cant. solic."
        miDataTable.Rows.Add(myRow)
        myRow = miDataTable.NewRow
        myRow("Grupo") = "04 Despacho y Distribucion"
        myRow("Grupo2") = "Unidad. Proyectad."
        miDataTable.Rows.Add(myRow)
    End Sub

    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub BarLargeButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem3.ItemClick
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds the table with a single numeric column for the start month and fills it from the
    ''' business layer and stock queries. For example, a start date in July produces a "Julio"
    ''' column that every cell write below targets.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem1.ItemClick
        Dim fechainicio As Date = deinicio.EditValue

        If defin.EditValue = Nothing Then
        End If

        Dim fechafin As Date = defin.EditValue
        Dim inicio As Integer = fechainicio.Month
        Dim final As Integer = fechafin.Month

        Dim miNuevoDataColumn As DataColumn

        ' A new table is needed because CrearEstructuraInicial adds its columns by name and would
        ' collide with the previous ones. The grid columns are cleared so that only the ones added
        ' below are shown.
        miDataTable = New DataTable

        GridView1.Columns.Clear()
        CrearEstructuraInicial()
        ' Grid columns are added explicitly for each DataColumn because the clear removed them.
        ' AddVisible binds each one by field name.
        miNuevoDataColumn = miDataTable.Columns(0)
        Dim myGridColumn1 = GridView1.Columns.AddVisible(miNuevoDataColumn.ColumnName)
        myGridColumn1.Caption = "Grupo"
        myGridColumn1.Name = miNuevoDataColumn.ColumnName
        miNuevoDataColumn = miDataTable.Columns(1)
        Dim myGridColumn2 = GridView1.Columns.AddVisible(miNuevoDataColumn.ColumnName)
        myGridColumn2.Caption = "Grupo2"
        myGridColumn2.Name = miNuevoDataColumn.ColumnName

        Dim mesLetras As String = ""
        mesLetras = Me.GetMes(inicio)
        ' The month column is typed Double to hold the numeric values written below.
        miNuevoDataColumn = miDataTable.Columns.Add(mesLetras, GetType(System.Double))
        Dim myGridColumn = GridView1.Columns.AddVisible(miNuevoDataColumn.ColumnName)
        myGridColumn.Caption = mesLetras
        myGridColumn.Name = miNuevoDataColumn.ColumnName

        ' Marks the label rows as unchanged before the table is bound.
        miDataTable.AcceptChanges()
        GridControl1.DataSource = miDataTable

        '********************************************************
        ' Llenar primera columna
        '********************************************************
        Dim mes As Integer = fechainicio.Month + 1
        Dim fechaInicioRecorte, fechaFinRecorte As Date
        ' Every business-layer call below receives the full start-to-end range from the two
        ' editors, not just the start month.
        fechaInicioRecorte = CType(deinicio.EditValue, DateTime)
        fechaFinRecorte = CType(defin.EditValue, DateTime)

        ' Rows 0 to 4 are the reception row and the four reverse-logistics rows in label order.
        ' Throughout, each LlenarN call fills row N-1.
        GridView1.SetRowCellValue(0, GetMes(fechaInicioRecorte.Month), BL.Llenar1(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(1, GetMes(fechaInicioRecorte.Month), BL.Llenar2(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(2, GetMes(fechaInicioRecorte.Month), BL.Llenar3(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(3, GetMes(fechaInicioRecorte.Month), BL.Llenar4(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(4, GetMes(fechaInicioRecorte.Month), BL.Llenar5(fechaInicioRecorte, fechaFinRecorte))

        Dim tmp1 As New DataTable
        Dim tmp2 As New DataTable
        Dim tmp3 As New DataTable
        Dim tmp4 As New DataTable
        Dim tablaStockTelas As New DataTable
        ' Four stock queries for the end date, each taking a comma-separated code list as a
        ' string. Their stock_final totals are added together for the finished-goods row, and a
        ' fifth query feeds the fabric row.
        tmp1 = ConsultasStock_BL.StockFecha_Light("116,196", fechaFinRecorte)
        tmp2 = ConsultasStock_BL.StockFecha_Light("39, 234", fechaFinRecorte)
        tmp3 = ConsultasStock_BL.StockFecha_Light("137,237", fechaFinRecorte)
        tmp4 = ConsultasStock_BL.StockFecha_Light("44,40", fechaFinRecorte)
        tablaStockTelas = ConsultasStock_BL.StockFecha_Light("19,208,343", fechaFinRecorte)

        Dim sum1, sum2, sum3, sum4, stockTelas As Decimal
        ' Compute returns DBNull when a table has no rows, so IIf substitutes 0. IIf evaluates
        ' both branches, so Compute runs twice. For example, rows with stock_final 10 and 5 give
        ' 15, and an empty table gives 0.
        sum1 = CDec(IIf(IsDBNull(tmp1.Compute("sum(stock_final)", "")), 0, tmp1.Compute("sum(stock_final)", "")))
        sum2 = CDec(IIf(IsDBNull(tmp2.Compute("sum(stock_final)", "")), 0, tmp2.Compute("sum(stock_final)", "")))
        sum3 = CDec(IIf(IsDBNull(tmp3.Compute("sum(stock_final)", "")), 0, tmp3.Compute("sum(stock_final)", "")))
        sum4 = CDec(IIf(IsDBNull(tmp4.Compute("sum(stock_final)", "")), 0, tmp4.Compute("sum(stock_final)", "")))

        Dim suma As Decimal = sum1 + sum3 + sum2 + sum4
        stockTelas = CDec(IIf(IsDBNull(tablaStockTelas.Compute("sum(stock_final)", "")), 0, tablaStockTelas.Compute("sum(stock_final)", "")))

        ' Row 5 gets the combined finished-goods stock and row 6 the fabric stock. From row 7 on,
        ' the dispatch figures come from the business layer.
        GridView1.SetRowCellValue(5, GetMes(fechaInicioRecorte.Month), suma)
        GridView1.SetRowCellValue(6, GetMes(fechaInicioRecorte.Month), stockTelas)
        GridView1.SetRowCellValue(7, GetMes(fechaInicioRecorte.Month), BL.Llenar8(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(8, GetMes(fechaInicioRecorte.Month), BL.Llenar9(fechaInicioRecorte, fechaFinRecorte))

        GridView1.SetRowCellValue(10, GetMes(fechaInicioRecorte.Month), BL.Llenar11(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(11, GetMes(fechaInicioRecorte.Month), BL.Llenar12(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(12, GetMes(fechaInicioRecorte.Month), BL.Llenar13(fechaInicioRecorte, fechaFinRecorte))

        GridView1.SetRowCellValue(14, GetMes(fechaInicioRecorte.Month), BL.Llenar15(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(15, GetMes(fechaInicioRecorte.Month), BL.Llenar16(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(16, GetMes(fechaInicioRecorte.Month), BL.Llenar17(fechaInicioRecorte, fechaFinRecorte))
        GridView1.SetRowCellValue(18, GetMes(fechaInicioRecorte.Month), BL.Llenar19(fechaInicioRecorte, fechaFinRecorte))

        ' Applies a numeric display format with three decimals ("n3") to every grid column.
        For Each c As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            c.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            c.DisplayFormat.FormatString = "n3"
        Next
        Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns("Grupo")

        ' Grouping by Grupo inside BeginSort/EndSort regroups in one pass, so rows sharing a Grupo
        ' label appear under one header. The empty Catch lets the grid stay ungrouped if grouping
        ' fails.
        GridView1.BeginSort()
        Try
            GridView1.ClearGrouping()

            col.GroupIndex = 0
        Catch ex As Exception
        End Try
        GridView1.EndSort()

        ' The groups are expanded so that every row is visible, and then the columns are sized to
        ' their content.
        GridView1.ExpandAllGroups()

        GridView1.BestFitColumns()
    End Sub

    ''' <summary>
    ''' The initial load shows only the label rows, with no month column. It sets the default range
    ''' and applies the same grouping as the generate handler.
    ''' </summary>
    Private Sub DespachoDistribucion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CrearEstructuraInicial()
        GridControl1.DataSource = miDataTable
        ' The start is day 1 of the current month at midnight, and the end is the current moment,
        ' so today's data falls inside the range.
        deinicio.EditValue = New DateTime(Now.Year, Now.Month, 1)
        defin.EditValue = Now
        Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns("Grupo")

        GridView1.BeginSort()
        Try
            GridView1.ClearGrouping()

            col.GroupIndex = 0
        Catch ex As Exception
        End Try
        GridView1.EndSort()

        GridView1.ExpandAllGroups()

        GridView1.BestFitColumns()
    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLargeButtonItem2.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Exports the grid as .xls to a path built from a fresh temp file name with a suffix appended,
    ''' so the export is written to a path separate from the temp file. It then shows a notice and
    ''' opens the file with its associated program through the shell.
    ''' </summary>
    Public Sub Exportar()
        Dim archivo As String = My.Computer.FileSystem.GetTempFileName() & "DespachoDistribucion.xls"
        GridView1.ExportToXls(archivo)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)

        Process.Start(archivo)
    End Sub
End Class
