' Windows form that ranks purchase consumption by product over a date range, with an optional
' project filter, in the Pareto style. Inicio sets default dates and then calls Actualizar.
' Actualizar copies the dates into fields, locks the search buttons and starts BackgroundWorker1.
' On the worker, Actualizar_Incio fills TB and adds the share and cumulative columns, and any
' error goes into Msje_Error. RunWorkerCompleted then calls Actualizar_Fin, which binds TB or
' shows the error. Exportar and Imprimir read their values from the grid view, not from TB.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports System.IO
Imports System.Data
Imports DevExpress.XtraReports.UI

Public Class ABCCompras
    ''' <summary>
    ''' Holds the result table, filled on the worker thread and bound to the grid afterwards; each
    ''' refresh replaces it with a new table from the business layer.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim Topx As Integer
    ''' <summary>
    ''' Copied from the date editors on the UI thread in Actualizar, so the worker reads plain
    ''' fields instead of controls.
    ''' </summary>
    Dim fechaIni, fechaFin As Date
    ''' <summary>
    ''' Passes the error from the worker to Actualizar_Fin; an empty string means the load
    ''' succeeded.
    ''' </summary>
    Dim Msje_Error As String
    Dim Asc_Desc As String
    Dim Importe_Cantidad As String
    Dim IGV As Decimal
    ''' <summary>
    ''' Closing while a load runs asks first: Yes requests cancellation and lets the form close,
    ''' while No or Cancel keep it open. Cancellation is only seen after the query finishes.
    ''' </summary>
    Private Sub Con_Analisis_Logistico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Con_ListaVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub btnExportar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    ''' <summary>
    ''' Both search buttons go through Actualizar, which disables them, so RunWorkerAsync is not
    ''' started again while the worker is busy.
    ''' </summary>
    Private Sub btnBuscar_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub
    'ITEM CLICK DE BOTON ACTUALIZAR

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Actualizar_Incio()
        ' Checked only after the whole load has finished; setting e.Cancel makes
        ' RunWorkerCompleted see Cancelled and skip binding.
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The form may have been closed during the load, so binding or touching controls is
        ' skipped.
        If e.Cancelled OrElse Me.IsDisposed Then
            Return
        End If
        Actualizar_Fin()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Public Sub Valida_Usuario()
        Try
            ' IIf returns 0 when access is granted and 1 otherwise, which map to the
            ' BarItemVisibility values Always and Never.
            Me.btnExportar.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_ABCCompras, Definiciones.eTipoAcceso.Exportacion), 0, 1)
            Me.btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Con_ABCCompras, Definiciones.eTipoAcceso.Imprimir), 0, 1)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub


    Public Sub Inicio()
        Valida_Usuario()
        ' Default range runs from the first day of the current month to now.
        Me.deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        Me.deFechaFin.EditValue = Now
        IGV = Varios_BL.Tasa_IGV(Now.Year, Now.Month)
        ' With the flag "S" the project selector is shown. Actualizar_Incio still applies any code
        ' the combo holds, whether the combo is visible or not.
        If (System.Configuration.ConfigurationManager.AppSettings("flag_proyectoOC")) = "S" Then
            Me.lblProyecto.Visible = True
            Me.cboProyecto.Visible = True
        Else
            Me.lblProyecto.Visible = False
            Me.cboProyecto.Visible = False
        End If
        personaliza()
        Actualizar()
    End Sub

    'ACTUALIZA INGRESO DE PRODUCTOS ORDENADOS DE MAYOR A MENOR APUNTANDO A PARETO
    Public Sub Actualizar()
        ' Read here on the UI thread before the worker starts; the worker uses the fields.
        fechaIni = CDate(deFechaInicio.EditValue)
        fechaFin = CDate(deFechaFin.EditValue)
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Me.btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        ' Unbinds the grid so old results are not shown while the new load runs.
        gcProductos.DataSource = Nothing
        gvProductos.RefreshData()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub Actualizar_Incio()
        ' Reset on each run so an error from an earlier load is not shown again.
        Msje_Error = ""
        Try
            Dim filtro_codigo, filtro_proyecto As String
            filtro_codigo = ""
            filtro_proyecto = ""
            Dim tbClon As New DataTable
            ' In VB a string compared with Nothing is also equal when it is empty, so an empty
            ' code means no filter. Apostrophes are doubled before the code is placed inside the
            ' quoted filter text.
            If Not (cboProyecto.Codigo = Nothing) Then
                filtro_proyecto = "i.idproyecto='" & cboProyecto.Codigo.Replace("'", "''") & "'"
            End If

            TB = AnalisisCompras_BL.ABCCompras(fechaIni, fechaFin, filtro_proyecto)
            ' With no rows the extra columns are never added; Msje_Error stays empty, so
            ' Actualizar_Fin binds the empty table.
            If TB.Rows.Count = 0 Then
                Return
            End If

            TB.Columns.Add("orden", GetType(Integer))
            TB.Columns.Add("porc_consumo_soles", GetType(Decimal))
            TB.Columns.Add("acumulado_consumo_soles", GetType(Decimal))
            TB.Columns.Add("porc_acumulado_consumo_soles", GetType(Decimal))
            TB.Columns.Add("porc_item_soles", GetType(Decimal))
            TB.Columns.Add("porc_acumulado_item_soles", GetType(Decimal))
            TB.AcceptChanges()
            ' Numbers the rows 1..n in the order ABCCompras returns them. The rows are not sorted
            ' here, so the ranking and the running totals follow that order.
            Dim i As Integer = 1
            Dim importe_acumulado As Decimal = 0
            Dim importe_acumulado_porcentaje As Decimal = 0
            Dim total_porcent_item As Decimal = 0
            For Each row As DataRow In TB.Rows
                row("orden") = i
                i = i + 1
            Next
            ' After the loop i is n+1; subtracting one leaves the row count used for each item's
            ' share.
            i = i - 1
            Dim importe As Decimal = TB.Compute("sum(importe_consumo)", "")
            ' Example with amounts 50, 30 and 20 (total 100): porc_consumo_soles gives 50, 30, 20;
            ' the running amount gives 50, 80, 100; the cumulative percent gives 50, 80, 100. Each
            ' row's item share is 1/3*100 = 33.33, giving cumulative 33.33, 66.67, 100.
            For Each row As DataRow In TB.Rows
                row("porc_consumo_soles") = (row("importe_consumo") / importe) * 100
                importe_acumulado = importe_acumulado + row("importe_consumo")
                row("acumulado_consumo_soles") = importe_acumulado
                importe_acumulado_porcentaje = importe_acumulado_porcentaje + row("porc_consumo_soles")
                row("porc_acumulado_consumo_soles") = importe_acumulado_porcentaje
                row("porc_item_soles") = 1 / i * 100
                total_porcent_item = total_porcent_item + row("porc_item_soles")
                row("porc_acumulado_item_soles") = total_porcent_item
            Next
            TB.AcceptChanges()
        Catch ex As Exception
            ' The exception is kept rather than shown, because this code runs off the UI thread;
            ' Actualizar_Fin reports it.
            Msje_Error = ex.Message
        End Try
    End Sub

    Public Sub personaliza()
    End Sub
   
    ''' <summary>
    ''' Runs on the UI thread from RunWorkerCompleted. It hides the load indicator and unlocks the
    ''' buttons whether the load failed or not.
    ''' </summary>
    Public Sub Actualizar_Fin()
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.Resources.problema)
        Else
            TB.AcceptChanges()
            Me.gcProductos.DataSource = TB
            gvProductos.BestFitColumns()
         
        End If
    End Sub

    Public Sub Exportar()
        Dim Archivo_a_Exportar As String
        ' GetTempFileName creates an empty temp file; adding the suffix gives a new path, which
        ' the export writes. Process.Start then opens it with the program associated with the file
        ' type.
        Archivo_a_Exportar = My.Computer.FileSystem.GetTempFileName + "_Ranking_Productos.xls"
        gvProductos.ExportToXls(Archivo_a_Exportar)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.Resources.ok)
        Process.Start(Archivo_a_Exportar)
    End Sub


    Private Sub btnImprimir_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    ''' <summary>
    ''' Builds a RANKING_PRODUCTOS row for each grid row, in grid order, and adds company header
    ''' data from the app settings and the logo from Empresa_BL. It loads a report layout stored
    ''' through Plantilla_BL and shows a preview, and any exception is shown as an alert.
    ''' </summary>
    Public Sub Imprimir()
        Try
            Dim indice As Integer = 0
            Dim producto As Producto_BE = New Producto_BE
            Dim linea As Familia_Linea_BE = New Familia_Linea_BE
            Dim empresa As Empresa_BE = New Empresa_BE
            empresa = Empresa_BL.Obtener(System.Configuration.ConfigurationManager.AppSettings.Item("idempresa"), True)
            Dim PDTImprimir As New Reportes.Win.DT_Logistica
            Dim dr As DataRow
            ' Each row gets the same company header and date range, so the report can print them
            ' from any row.
            For i As Integer = 0 To gvProductos.RowCount - 1
                dr = PDTImprimir.Tables("RANKING_PRODUCTOS").NewRow
                dr("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                dr("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                dr("empresa_telefono") = System.Configuration.ConfigurationManager.AppSettings("telefono_empresa")
                dr("empresa_direccion") = System.Configuration.ConfigurationManager.AppSettings("direccion_empresa")
                dr("empresa_logo") = empresa.Logo
                dr("codigo_producto") = gvProductos.GetRowCellValue(i, "codigo_producto")
                dr("fecha_inicio") = Format((deFechaInicio).EditValue, "dd/MM/yyyy")
                dr("fecha_fin") = Format((deFechaFin).EditValue, "dd/MM/yyyy")
                dr("descripcion") = gvProductos.GetRowCellValue(i, "producto")
                dr("cantidad") = gvProductos.GetRowCellValue(i, "cantidad")
                dr("categoria") = gvProductos.GetRowCellValue(i, "categoria")
                dr("linea") = gvProductos.GetRowCellValue(i, "linea")
                dr("sublinea") = gvProductos.GetRowCellValue(i, "sublinea")
                ' The amounts and percentages use the grid's display text, so the printed values
                ' keep the grid's formatting.
                dr("importe_soles") = gvProductos.GetRowCellDisplayText(i, "importe_consumo")
                dr("porc_importe_soles") = gvProductos.GetRowCellDisplayText(i, "porc_consumo_soles")
                dr("acumulado_soles") = gvProductos.GetRowCellDisplayText(i, "acumulado_consumo_soles")
                dr("porc_acumulado_soles") = gvProductos.GetRowCellDisplayText(i, "porc_acumulado_consumo_soles")
                PDTImprimir.Tables("RANKING_PRODUCTOS").Rows.Add(dr)
            Next
            PDTImprimir.Tables("RANKING_PRODUCTOS").AcceptChanges()
            Dim Rpt As New Reportes.Win.RPTRankingProducto
            Dim rutatemp As String
            rutatemp = My.Computer.FileSystem.GetTempFileName() + "_repx"
            Dim Plantilla As String = ""
            ' An empty result means no template is stored for this report, and printing stops
            ' before any preview.
            Plantilla = Plantilla_BL.traerPlantilla(5017, "S")
            If Plantilla = "" Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continaur.", "", My.Resources.Resources.problema)
                Exit Sub
            End If
            ' The layout text is written to a temp file because LoadLayout is given a file path
            ' here.
            File.WriteAllText(rutatemp, Plantilla)
            Rpt.LoadLayout(rutatemp)
            Rpt.SqlConnection1.ConnectionString = General.Conexion
            Rpt.DataSource = PDTImprimir.Tables("RANKING_PRODUCTOS")
            Rpt.ShowPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

    Private Sub btnHistorialPrecios_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistorialPrecios.ItemClick
        ' Acts only when the focused row has a product code. It first shows the agreed price from
        ' the first row returned, if there is one, then opens the price history as a child of the
        ' same MDI parent.
        If gvProductos.GetFocusedRowCellValue("codigo_producto") <> "" Then
            Dim codigo_producto As String = gvProductos.GetFocusedRowCellValue("codigo_producto")
            Dim tbPrecio As DataTable = Producto_BL.buscarPrecioAcuerdo(codigo_producto)
            If tbPrecio.Rows.Count > 0 Then
                AlertControl1.Show(Me, "Precio con Acuerdo", tbPrecio.Rows(0).Item("proveedor") & vbCrLf & codigo_producto & " : " & tbPrecio.Rows(0).Item("moneda") & " " & tbPrecio.Rows(0).Item("importe"), "", My.Resources.Resources.accept)
            End If
            Dim frm As New HistorialPrecios
            frm.Codigo_producto = codigo_producto
            ' History starts on January 1 of the current year, matching the year named in the
            ' alert below.
            frm.Fecha_inicio = New Date(Now.Year, 1, 1)
            frm.MdiParent = MdiParent
            If frm.Visible Then
                frm.Focus()
            Else
                frm.Show()
            End If
            AlertControl1.Show(Me, "Precio Historico", "Buscando precios en todo el " & Now.Year, "", My.Resources.Resources.accept)
        End If
    End Sub
End Class
