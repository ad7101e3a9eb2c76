' Drives a sales analysis screen that loads sales rows into a pivot grid for a chosen date range
' and set of filters, and lets the user save and restore pivot layouts as named views. A search
' turns the filter controls into SQL fragments on a BackgroundWorker, and the completion handler
' binds the returned table on the UI thread. The worker and the completion handler pass results
' through the fields TB and msg_error. Saved views are pivot layouts stored as XML text and listed
' as links that restore the layout when clicked.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraLayout
Imports System.Drawing.Printing
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class DMVentas
    ''' <summary>
    ''' The date range is copied from the editors on each search before being passed to the sales
    ''' query.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date
    ''' <summary>
    ''' Written by the worker and bound to the pivot only when msg_error is empty, so a failed
    ''' search leaves the previous data on screen.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TB_Linea As New DataTable
    ''' <summary>
    ''' Set by the worker on any exception and cleared after it is shown, so the next search starts
    ''' without an error.
    ''' </summary>
    Dim msg_error As String
    Dim BLPlantillas As New PlantillaERP_BL

    ''' <summary>
    ''' InitializeComponent creates all designer controls, so any code that touches them must run
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub DMVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of the current month to now, e.g. on 15 March
        ' it is 1 March to 15 March.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()

        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CBCorp2
        cboCanal.Properties.DataSource = Canal_BL.traerCanales
        cboMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
        cboCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB2(True)
        ' Runs after the category source is set because the line list is filtered by the selected
        ' category.
        Cargar_Linea()

        CargaPlantillas()
    End Sub

    Private Sub cboCategoria_EditValueChanged(sender As Object, e As EventArgs) Handles cboCategoria.EditValueChanged
        Cargar_Linea()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        options.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        ' GetTempFileName creates an empty temp file, and the suffix makes a second, distinct path
        ' for the workbook.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_DMVentas.xlsx"
        PivotGridControl1.ExportToXlsx(_fileName, options)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the workbook with whatever program Windows associates with .xlsx.
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        link.Component = PivotGridControl1
        link.Landscape = True
        link.ShowPreview()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        PivotGridControl1.OptionsView.ShowRowTotals = CheckEdit1.Checked
        PivotGridControl1.OptionsView.ShowRowGrandTotals = CheckEdit1.Checked
        ' Per-value totals stay hidden whether the box is checked or not, and only row totals and
        ' grand totals follow the box.
        PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        PivotGridControl1.Refresh()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Hides the progress bar and re-enables the buttons that Buscar disabled, whether the
        ' search failed or succeeded.
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' Marks the loaded rows as unchanged before binding.
            TB.AcceptChanges()
            PivotGridControl1.DataSource = TB
            PivotGridControl1.BestFit()
        End If
    End Sub

    Sub Cargar_Linea()
        Try
            ' Clears the source and the selection first so a line from the previous category
            ' cannot stay selected.
            cboLinea.Properties.DataSource = Nothing
            cboLinea.EditValue = Nothing
            TB_Linea = FamiliaLinea_BL.Lista_CB2(cboCategoria.EditValue, False, True)
            cboLinea.Properties.DataSource = TB_Linea
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Buscar()
        ' Ignores a second search while one is running, because the worker cannot be started
        ' twice.
        If BackgroundWorker1.IsBusy Then Exit Sub
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        Util.LiberarMemoria()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>Runs on the worker: the filters of the screen as given SQL over the sales lines (a, g, f, h, x, d) and over the row (T1).</summary>
    Sub hilo_inicio()
        Try
            ' The editor values are read on the worker thread each time a search runs.
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            Dim item As String = "", ubigeo As String = ""

            ' Each filter is added only when set and begins with "and", so any subset of filters
            ' joins into one valid condition. Single quotes in text values are doubled, e.g.
            ' O'Neil becomes O''Neil.
            If cboTemporadas.Descripcion <> "" Then item += "  and x.item  = '" & Replace(cboTemporadas.Descripcion, "'", "''") & "' "
            If cboMarca.EditValue <> "" Then item += "  and g.codigo_marca in (" & cboMarca.EditValue & ") "
            ' A category or line of 0 counts as no filter.
            If Not IsNothing(cboCategoria.EditValue) AndAlso cboCategoria.EditValue <> 0 Then item += "  and f.idcategoria = '" & cboCategoria.EditValue & "' "
            If Not IsNothing(cboLinea.EditValue) AndAlso cboLinea.EditValue <> 0 Then item += "  and h.idlinea = '" & cboLinea.EditValue & "' "
            If cboSucursal.EditValue <> "" Then item += "  and a.IDSUCURSAL in (" & cboSucursal.EditValue & ") "
            If cboCanal.EditValue <> "" Then item += " and  d.IDCANAL in (" & cboCanal.EditValue & ") "
            If txtFiltro.EditValue <> "" Then
                Dim texto As String = Replace(CStr(txtFiltro.EditValue), "'", "''")
                ' Index 0 searches the product code, index 1 the product name, and any other index
                ' either one, e.g. "ab" gives (a.codigo_producto like '%ab%' or a.producto like
                ' '%ab%').
                If rgFiltro.SelectedIndex = 0 Then
                    item += " and a.codigo_producto like '%" & texto & "%' "
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    item += " and a.producto like '%" & texto & "%' "
                Else
                    item += " and (a.codigo_producto like '%" & texto & "%' or a.producto like '%" & texto & "%') "
                End If
            End If

            ' The department, province and district conditions go in a separate string from the
            ' product and branch filters.
            If cboDepartamento2.Descripcion <> "" Then ubigeo += "  and departamento = '" & Replace(cboDepartamento2.Descripcion, "'", "''") & "' "
            If cboProvincia2.Descripcion <> "" Then ubigeo += "  and provincia = '" & Replace(cboProvincia2.Descripcion, "'", "''") & "' "
            If cboDistrito2.Descripcion <> "" Then ubigeo += "  and distrito = '" & Replace(cboDistrito2.Descripcion, "'", "''") & "' "

            ' Val turns an empty or non-numeric client code into 0.
            TB = VentasBI_BL.DMVentas(fechaIni, fechaFin, item, CInt(Val(cboCliente.Codigo)), ubigeo)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim frm As New PlantillaXML_Lista
        frm.VerTodos = True
        frm.IDTipo = Definiciones.eTipoConsulta.ANALISIS_VENTAS
        If frm.ShowDialog = DialogResult.OK Then CargaPlantillas()
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        Try
            Dim _plantilla As New PlantillaERP_BE
            ' An ID of 0 marks a new view to be added rather than an existing one.
            _plantilla.IDPlantilla = 0
            _plantilla.IDTipo = Definiciones.eTipoConsulta.ANALISIS_VENTAS
            Dim frm As New PlantillaXML_Edit
            frm.BEPlantillaXML = _plantilla
            If frm.ShowDialog = DialogResult.OK Then
                ' The layout is written only after the edit dialog returns OK, and it is stored as
                ' the XML text read back from a temp file.
                Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & ".xml"
                PivotGridControl1.SaveLayoutToXml(_fileName)
                _plantilla.Archivo = System.IO.File.ReadAllText(_fileName)
                ' The list of views is rebuilt only when the add succeeds.
                If BLPlantillas.Agregar(_plantilla) Then
                    AlertControl1.Show(Me, "Grabado", "Se Grabo la Vista Actual", My.Resources.ok)
                    CargaPlantillas()
                Else
                    AlertControl1.Show(Me, "Error", "No se agrego la Vista, reintente", My.Resources.problema)
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub CargaPlantillas()
        Try
            ' Removes the existing links before rebuilding, so calling this again after a save or
            ' edit does not duplicate entries.
            navLista2.ItemLinks.Clear()
            Dim tb As DataTable = BLPlantillas.Lista(Definiciones.eTipoConsulta.ANALISIS_VENTAS, True)
            ' The loop counter is 1-based for the item names (navVista_1, navVista_2, ...), so
            ' rows are read at x - 1.
            For x = 1 To tb.Rows.Count
                Dim item As New DevExpress.XtraNavBar.NavBarItem
                item.Caption = " - " & tb.Rows(x - 1).Item("plantilla")
                ' The view ID kept in Tag is what Mensajebtn uses to fetch the stored layout.
                item.Tag = tb.Rows(x - 1).Item("idplantilla")
                item.Name = "navVista_" & x
                ' The handler is attached to each new item, and the old items are dropped by the
                ' Clear above.
                AddHandler item.LinkClicked, AddressOf Mensajebtn
                navLista2.ItemLinks.Add(item)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            Dim item = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem)
            ' Replaces the pivot's field layout with the stored XML, then refreshes the data so it
            ' is shown under the new layout.
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(CInt(item.Tag)))
            PivotGridControl1.RefreshData()
            ' The form caption shows the view name, including the " - " prefix from the list.
            Text = item.Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & item.Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
