' Shows a purchase-analysis ranking of products for a date range: the top N products by quantity
' or amount, one "OTROS PRODUCTOS" row that totals all the rest, and each row's percentage and
' running total in soles. Actualizar copies the filter controls into the form fields on the UI
' thread and starts BackgroundWorker1. The worker runs Actualizar_Incio, which builds TB from two
' rankingProducto queries, and Actualizar_Fin binds TB to the grid afterwards. Clicking a product
' loads its detail on BackgroundWorker2 into the lower panel. Both workers report failures through
' the shared Msje_Error field, and the grid can then be exported to Excel or printed through a
' stored report layout.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Configuration
Imports System.Drawing.Printing
Imports System.IO
Public Class RankingProductos
#Region "Variables Generales"
    ''' <summary>
    ''' Ranking result. Each run replaces it with a new table from the first query, and
    ''' Actualizar_Fin binds it to gcProductos.
    ''' </summary>
    Dim TB As DataTable = New DataTable
    Dim TBPresentaciones As DataTable = New DataTable
    Dim TBDet As DataTable = New DataTable
    ''' <summary>
    ''' Set from txtTop in Actualizar, then widened inside Actualizar_Incio for the second query, so
    ''' every run must go through Actualizar to restore the user's value.
    ''' </summary>
    Dim Topx As Integer
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Shared by both background workers. An empty string means the last run succeeded.
    ''' </summary>
    Dim Msje_Error As String
    ''' <summary>
    ''' "D" or "A", passed to rankingProducto as the sort direction.
    ''' </summary>
    Dim Asc_Desc As String
    ''' <summary>
    ''' "C" for quantity or "I" for amount, passed to rankingProducto as the ranking measure.
    ''' </summary>
    Dim Importe_Cantidad As String
#End Region
#Region "Procedimientos y Funciones"
    ''' <summary>
    ''' The DevExpress bar item visibility value 0 shows the button and 1 hides it, so each button
    ''' is shown only when the user has that access right for this program.
    ''' </summary>
    Public Sub Valida_Usuario()
        Try
            btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RankingProductos, eTipoAcceso.Exportar), 0, 1)
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RankingProductos, eTipoAcceso.Imprimir), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on form load. It sets the defaults, applies per-credential columns and starts the first
    ''' query at once.
    ''' </summary>
    Sub Inicio()
        Valida_Usuario()
        chkVerProveedores.EditValue = False
        SplitContainerControl1.Panel2.Visible = False
        SplitContainerControl1.Panel1.Dock = DockStyle.Fill
        ' Default range is the current month so far; on the 15th it runs from the 1st at midnight
        ' to the present moment.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now
        txtTop.EditValue = 20
        personaliza()
        Actualizar()
    End Sub

#Region "Actualizar"
    ''' <summary>
    ''' Reads every control value into fields before the worker starts, because the worker thread
    ''' must not read WinForms controls.
    ''' </summary>
    Sub Actualizar()
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        Topx = txtTop.EditValue
        ' Index 0 of rgTopPor ranks by quantity and any other index ranks by amount.
        If rgTopPor.SelectedIndex = 0 Then
            Importe_Cantidad = "C"
        Else
            Importe_Cantidad = "I"
        End If
        ' Index 0 of rgOpciones sorts descending ("most bought"), and any other index sorts
        ' ascending.
        If rgOpciones.SelectedIndex = 0 Then
            Asc_Desc = "D"
        Else
            Asc_Desc = "A"
        End If
        ' Shows the progress item and disables both query buttons, so RunWorkerAsync is not called
        ' again while the worker is busy; that call throws if the worker is already running.
        BarEditItem1.Visibility = 0
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        gcProductos.DataSource = Nothing
        gvProductos.RefreshData()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on BackgroundWorker1's thread. Any exception is stored in Msje_Error instead of being
    ''' raised, so Actualizar_Fin can report it on the UI thread.
    ''' </summary>
    Sub Actualizar_Incio()
        Msje_Error = ""
        Try
            Dim ImporteDolares As String = ""
            Dim cadena As String = ""
            Dim retornoTB As New DataTable

            ' PRIMERO...OBTENGO EL RANKING SEGÚN PRODUCTO
            TB = TelviZo.BusinessLogic.AnalisisCompras_BL.rankingProducto(fechaIni, fechaFin, Topx, Importe_Cantidad, Asc_Desc, "")
            ' Makes the second query return every remaining product instead of only N more.
            Topx = 999999999

            ' SEGUNDO
            For Each iFilaProd As DataRow In TB.Rows
                ' Doubles any single quote so a code such as A'1 becomes 'A''1' inside the SQL
                ' list.
                cadena = cadena & "'" & iFilaProd("codigo_producto").ToString().Replace("'", "''") & "',"
            Next

            ' TERCERO
            If cadena <> "" Then
                cadena = " a.codigo_producto not in(" & cadena.Substring(0, cadena.Length - 1) & ")"
            End If
            ' CUARTO
            retornoTB = TelviZo.BusinessLogic.AnalisisCompras_BL.rankingProducto(fechaIni, fechaFin, Topx, Importe_Cantidad, Asc_Desc, cadena)
            If Not IsNothing(retornoTB) Then
                If retornoTB.Rows.Count > 0 Then
                    Dim importeTotalSoles As Decimal = 0
                    Dim importeTotalDolares As Decimal = 0
                    Dim cantidadTotal As Decimal = 0
                    Dim iFilaVacio As DataRow = Nothing
                    importeTotalSoles = CDec(retornoTB.Compute("sum(importe_soles)", ""))
                    importeTotalDolares = CDec(retornoTB.Compute("sum(importe_dolares)", ""))
                    cantidadTotal = CDec(retornoTB.Compute("sum(cantidad)", ""))

                    ' The aggregate row is added only when an amount in either currency is
                    ' positive. Remaining rows that carry only quantity add no row.
                    If importeTotalDolares > 0 Or importeTotalSoles > 0 Then
                        ' The row is built from TB's schema, so every column assigned here must
                        ' exist in the first query's result.
                        iFilaVacio = TB.NewRow()
                        iFilaVacio("codigo_producto") = ""
                        iFilaVacio("producto") = "OTROS PRODUCTOS"
                        iFilaVacio("importe_soles") = importeTotalSoles
                        iFilaVacio("importe_dolares") = importeTotalDolares
                        iFilaVacio("cantidad") = cantidadTotal
                        iFilaVacio("categoria") = ""
                        iFilaVacio("linea") = ""
                        iFilaVacio("marca") = ""
                        iFilaVacio("codigo_barras") = ""
                        iFilaVacio("linea_contable") = ""
                        TB.Rows.Add(iFilaVacio)
                    End If
                End If
            End If
            TB.AcceptChanges()

            ' These columns can be added because TB is a new table from rankingProducto on each
            ' run; adding them again to the same table would throw a duplicate-column error.
            TB.Columns.Add("orden", GetType(Int32))
            TB.Columns.Add("porc_soles", GetType(Decimal))
            TB.Columns.Add("acumulado_soles", GetType(Decimal))
            TB.Columns.Add("porc_acumulado", GetType(Decimal))
            TB.AcceptChanges()


            Dim Contador As Integer = 1
            Dim ImporteTOTAL_soles As Decimal = 0
            Dim ImporteAcumulado_soles As Decimal = 0
            Dim PorcentajeAcumulado_soles As Decimal = 0

            ' The first pass totals soles over all rows, including OTROS PRODUCTOS, and numbers
            ' the rows 1..n in query order. The aggregate row is last because it was appended.
            For Each iFilaPre As DataRow In TB.Rows
                ImporteTOTAL_soles = ImporteTOTAL_soles + iFilaPre("importe_soles")
                iFilaPre("orden") = Contador
                Contador = Contador + 1
            Next

            ' Worked example: soles of 60, 30 and 10 give a total of 100, so porc_soles is 60, 30,
            ' 10, acumulado_soles is 60, 90, 100 and porc_acumulado is 60, 90, 100.
            For Each iFila As DataRow In TB.Rows
                iFila("porc_soles") = (iFila("importe_soles") / ImporteTOTAL_soles) * 100
                ImporteAcumulado_soles = ImporteAcumulado_soles + iFila("importe_soles")
                iFila("acumulado_soles") = ImporteAcumulado_soles

                PorcentajeAcumulado_soles = PorcentajeAcumulado_soles + iFila("porc_soles")
                iFila("porc_acumulado") = PorcentajeAcumulado_soles
            Next
            TB.AcceptChanges()

        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' For the ValdaVik credential it hides the plain quantity column and shows the box, bottle,
    ''' factor and converted-unit columns, placing boxes and bottles at positions 3 and 4. Other
    ''' credentials keep the designer layout.
    ''' </summary>
    Sub personaliza()
        Dim Credencial As eCredencial = CredencialSistema
        Select Case Credencial
            Case eCredencial.ValdaVik
                colCantidad.Visible = False
                ColCajas.Visible = True
                ColCajas.VisibleIndex = 3
                ColBotellas.Visible = True
                ColBotellas.VisibleIndex = 4
                colFactor.Visible = True
                ColUnitConvertidas.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Runs on the UI thread from RunWorkerCompleted. On error the grid stays empty, because
    ''' Actualizar cleared it before the run.
    ''' </summary>
    Sub Actualizar_Fin()
        BarEditItem1.Visibility = 1
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            TB.AcceptChanges()
            gcProductos.DataSource = TB
            gvProductos.BestFitColumns()

        End If
    End Sub

#End Region
#Region "Exportar Excel"
    Sub Exportar()
        ' The detail grid is exported when it holds the focus, and the product grid otherwise.
        If Not gcDetalle.ContainsFocus Then
            ' GetTempFileName creates an empty temp file, and appending the suffix gives a
            ' separate .xls path next to it. Process.Start then opens that file with the program
            ' associated with .xls.
            Dim XLS As String = My.Computer.FileSystem.GetTempFileName() & "_Ranking_Productos.xls"
            gvProductos.ExportToXls(XLS)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(XLS)
        Else
            Dim XLS As String = My.Computer.FileSystem.GetTempFileName() & "_Ranking_Productos.xls"
            gcDetalle.ExportToXls(XLS)
            AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
            System.Diagnostics.Process.Start(XLS)
        End If
    End Sub
#End Region
#Region "Imprimir Reporte"
    Private Sub btnImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    ''' <summary>
    ''' Copies the rows visible in gvProductos, in the view's order, into the RANKING_PRODUCTOS
    ''' table. The company header and the filter captions are repeated on every row. The report
    ''' layout is then loaded from stored template 5017 and previewed.
    ''' </summary>
    Sub Imprimir()
        Try
            Dim todos As Integer = 0

            Dim Iproducto As New Producto_BE
            Dim Ifamilialinea As New Familia_Linea_BE
            Dim IEmpresa As New Empresa_BE
            IEmpresa = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), True)

            Dim ds As Reportes.Win.DT_Logistica = New Reportes.Win.DT_Logistica
            For x As Integer = 0 To gvProductos.RowCount - 1
                Dim row As DataRow = ds.Tables("RANKING_PRODUCTOS").NewRow()

                row("empresa_nombre") = ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                row("empresa_ruc") = ConfigurationManager.AppSettings("ruc_empresa")
                row("empresa_telefono") = ConfigurationManager.AppSettings("telefono_empresa")
                row("empresa_direccion") = ConfigurationManager.AppSettings("direccion_empresa")
                row("empresa_logo") = IEmpresa.Logo
                ' These captions come from the radio groups at print time, so they describe the
                ' current selection, which may differ from the query that filled the grid.
                row("importe_cantidad") = IIf(rgTopPor.SelectedIndex = 0, "y por Cantidad", "y por Importe")
                row("mas_menos_comprado") = IIf(rgOpciones.SelectedIndex = 0, "El más comprado", "El menos comprado")
                row("top") = txtTop.EditValue

                row("codigo_producto") = gvProductos.GetRowCellValue(x, "codigo_producto")
                row("fecha_inicio") = Format(deFechaInicio.EditValue, "dd/MM/yyyy")
                row("fecha_fin") = Format(deFechaFin.EditValue, "dd/MM/yyyy")
                row("descripcion") = gvProductos.GetRowCellValue(x, "producto")
                row("cantidad") = gvProductos.GetRowCellValue(x, "cantidad")
                row("categoria") = gvProductos.GetRowCellValue(x, "categoria")
                row("linea") = gvProductos.GetRowCellValue(x, "linea")
                row("sublinea") = gvProductos.GetRowCellValue(x, "sublinea")
                ' Amounts and percentages are copied as the grid's display text, so the report
                ' shows the grid's formatting rather than raw decimals.
                row("importe_soles") = gvProductos.GetRowCellDisplayText(x, "importe_soles")
                row("importe_dolares") = gvProductos.GetRowCellValue(x, "importe_dolares")
                row("porc_importe_soles") = gvProductos.GetRowCellDisplayText(x, "porc_soles")
                row("acumulado_soles") = gvProductos.GetRowCellDisplayText(x, "acumulado_soles")
                row("porc_acumulado_soles") = gvProductos.GetRowCellDisplayText(x, "porc_acumulado")
                ds.Tables("RANKING_PRODUCTOS").Rows.Add(row)
            Next
            ds.Tables("RANKING_PRODUCTOS").AcceptChanges()

            Dim oRPT As New Reportes.Win.RPTRankingProducto()
            Dim plantilla As String = My.Computer.FileSystem.GetTempFileName + "_repx"
            Dim stirng_plantilla As String = ""
            stirng_plantilla = Plantilla_BL.traerPlantilla(5017, "S")
            ' With no stored template the print stops before any preview is shown.
            If stirng_plantilla = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.problema)
                Exit Sub
            End If
            ' LoadLayout reads from a file path, so the template text is written to a temp file
            ' first.
            File.WriteAllText(plantilla, stirng_plantilla)
            oRPT.LoadLayout(plantilla)
            oRPT.SqlConnection1.ConnectionString = Conexion()
            oRPT.DataSource = ds.Tables("RANKING_PRODUCTOS")
            oRPT.ShowPreview()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
#End Region

#Region "Detalle"
    ''' <summary>
    ''' When the detail panel is hidden, the ranking panel fills the whole container.
    ''' </summary>
    Private Sub chkVerProveedores_CheckedChanged(sender As Object, e As EventArgs) Handles chkVerProveedores.CheckedChanged
        If CBool(chkVerProveedores.EditValue) = True Then
            SplitContainerControl1.Panel2.Visible = True
            SplitContainerControl1.Panel1.Dock = DockStyle.None
        Else
            SplitContainerControl1.Panel2.Visible = False
            SplitContainerControl1.Panel1.Dock = DockStyle.Fill

        End If
    End Sub

    Private Sub gcProductos_Click(sender As System.Object, e As System.EventArgs) Handles gcProductos.Click
        ' A click while a ranking or detail load is running is ignored rather than starting a second run.
        If BackgroundWorker2.IsBusy OrElse BackgroundWorker1.IsBusy Then
            Exit Sub
        End If
        BarEditItem1.Visibility = 0
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        gcDetalle.DataSource = Nothing
        gvDetalle.RefreshData()
        ' The product code is passed as the worker argument so the worker never touches the grid.
        ' The OTROS PRODUCTOS row passes an empty code.
        BackgroundWorker2.RunWorkerAsync(CStr(gvProductos.GetFocusedRowCellValue("codigo_producto")))
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Msje_Error = ""
        Try
            ' Only the detail table is replaced here, and it is bound to gcDetalle when the worker
            ' completes.
            TBDet = TelviZo.BusinessLogic.AnalisisCompras_BL.rankingProductoDetalle(CStr(e.Argument))
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        BarEditItem1.Visibility = 1
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            TBDet.AcceptChanges()
            gcDetalle.DataSource = TBDet
            gvDetalle.BestFitColumns()
        End If
    End Sub

    ''' <summary>
    ''' Each double-click switches the split between side by side and stacked.
    ''' </summary>
    Private Sub SplitContainerControl1_DoubleClick(sender As Object, e As EventArgs) Handles SplitContainerControl1.DoubleClick
        If SplitContainerControl1.Horizontal = True Then
            SplitContainerControl1.Horizontal = False
        Else
            SplitContainerControl1.Horizontal = True
        End If
    End Sub
#End Region
#End Region

#Region "Eventos"
    ''' <summary>
    ''' When a ranking query is still running, Yes requests cancellation and lets the form close,
    ''' while No or Cancel keeps the form open.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Me.BackgroundWorker1.CancelAsync()
                Exit Sub
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicio()
    End Sub
    Private Sub btnSalir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub
    ''' <summary>
    ''' Handles btnActualizar, while btnBuscar_Click handles btnBuscar, so both buttons start the
    ''' same query.
    ''' </summary>
    Private Sub btnBuscar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    ''' <summary>
    ''' The ranking work runs here on the worker thread, and the completed handler then calls
    ''' Actualizar_Fin on the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Incio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Actualizar_Fin()
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub
#End Region

End Class
