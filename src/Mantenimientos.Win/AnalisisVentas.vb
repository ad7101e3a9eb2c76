' Sales analysis over a date range and a set of filters. Buscar disables the toolbar and starts
' BackgroundWorker1. hilo_inicio turns the filters into an SQL condition fragment and loads TB
' through VentasBI_BL. hilo_fin then re-enables the toolbar, binds TB to the pivot grid and draws
' the monthly chart. msg_error carries a worker failure over to hilo_fin, which shows it and then
' clears it. Exportar writes the pivot grid to a temporary .xlsx file. Imprimir copies TB into a
' report dataset together with company data and a stored layout.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports Utilitarios
Imports System.Transactions
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessLogic.Script
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AnalisisVentas
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarAndDockingController2 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navLista2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents btnGuardaPlantilla As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnVerPlantillas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ccVentasMensuales As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PivotGridField21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField22 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PivotGridField23 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colTM As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField24 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField25 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField26 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField27 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField28 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField29 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField30 As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' In hilo_inicio, index 0 filters on product code, index 1 on product name, and any other
    ''' index on either one.
    ''' </summary>
    Friend WithEvents rgFiltro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCategoria As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTemporada As UC_Buscador_Nuevo
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A checked combo box lets several values be ticked at once, unlike the single-value lookups
    ''' used for category and line.
    ''' </summary>
    Friend WithEvents cboMarca As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFiltro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSucursal1 As UC_Buscador_Nuevo
    ''' <summary>
    ''' Its EditValue goes straight into an IN (...) list, so it must hold comma-separated IDs; the
    ''' branch and channel editors work the same way.
    ''' </summary>
    Friend WithEvents cboSucursal As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboCanal As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PivotGridField31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField32 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField35 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField34 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField38 As DevExpress.XtraPivotGrid.PivotGridField

    ''' <summary>
    ''' Copied from the date editors at the start of hilo_inicio and passed to the query.
    ''' </summary>
    Private fechaIni, fechaFin As Date
    ''' <summary>
    ''' A class-level Dim is Private. These tables are created along with the form, so they are
    ''' never Nothing unless they are reassigned.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    ''' <summary>
    ''' Cargar_Linea replaces this table on each call, and the category change handler clears it
    ''' beforehand.
    ''' </summary>
    Dim TB_Linea As New DataTable
    ''' <summary>
    ''' Starts as Nothing; hilo_fin's test msg_error &lt;&gt; "" is False for Nothing, so an unset
    ''' value means no error.
    ''' </summary>
    Dim msg_error As String
    ''' <summary>
    ''' Each form instance gets its own template business object.
    ''' </summary>
    Dim BLPlantillas As New PlantillaERP_BL
    ''' <summary>
    ''' Stays 0 unless the caller sets it after construction.
    ''' </summary>
    Public Property idmodulo As Integer

#Region "Inicializar"
    ''' <summary>
    ''' InitializeComponent creates every WithEvents control declared above. Any code that reads
    ''' them must come after this call or it will meet Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Eventos"

    Private Sub AnalisisVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    ''' <summary>
    ''' The toolbar button and this button both run the same search.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Exportar()
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    ''' <summary>
    ''' DoWork runs on the worker thread, and RunWorkerCompleted returns to the UI thread, where
    ''' hilo_fin may touch controls.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        hilo_fin()
    End Sub

#End Region

#Region "Metodos"

    Public Sub CargarDatos()
        ' The default range runs from the first of the current month to the present moment; on the
        ' 17th, for example, it covers the 1st up to the current time on the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()

        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CBCorp2
        cboCanal.Properties.DataSource = Canal_BL.traerCanales
        cboMarca.Properties.DataSource = Marca_BL.Lista_CB(False, False)
        cboCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB2(True)

        ' Runs after the lookups are filled so the line list matches the category value the lookup
        ' holds at this point.
        Cargar_Linea()
    End Sub

    Public Sub Buscar()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' All four buttons stay disabled until hilo_fin. RunWorkerAsync throws while the worker is
        ' busy, and keeping the buttons off also stops a print or export running on half-loaded
        ' data.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        btnImprimir.Enabled = False
        btnExportar.Enabled = False

        Util.LiberarMemoria()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Public Sub hilo_inicio()
        Try
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue

            ' Each active filter appends its own " and ..." clause, and no filters leave the
            ' condition empty. For example, brands "1, 3" with category 5 give "and g.codigo_marca
            ' in (1, 3) and f.idcategoria = '5'".
            Dim item As String = ""
            If cboTemporada.Descripcion <> "" Then
                ' Doubling single quotes keeps a quote inside the SQL literal, so O'Neil becomes
                ' O''Neil.
                item += "  and x.item  = '" & Replace(cboTemporada.Descripcion, "'", "''") & "' "
            End If
            If cboMarca.EditValue <> "" Then
                item += "  and g.codigo_marca in (" & cboMarca.EditValue & ") "
            End If
            ' IsNothing is tested first and AndAlso stops there, so the comparison with 0 never
            ' sees an unset value; a value of 0 adds no condition.
            If Not IsNothing(cboCategoria.EditValue) AndAlso cboCategoria.EditValue <> 0 Then
                item += "  and f.idcategoria = '" & cboCategoria.EditValue & "' "
            End If
            If Not IsNothing(cboLinea.EditValue) AndAlso cboLinea.EditValue <> 0 Then
                item += "  and h.idlinea = '" & cboLinea.EditValue & "' "
            End If
            If cboSucursal.EditValue <> "" Then
                item += "  and a.IDSUCURSAL in (" & cboSucursal.EditValue & ") "
            End If
            If cboCanal.EditValue <> "" Then
                item += " and  d.IDCANAL in (" & cboCanal.EditValue & ") "
            End If
            If txtFiltro.EditValue <> "" Then
                Dim texto As String = Replace(CStr(txtFiltro.EditValue), "'", "''")
                ' The same escaped text serves all three branches; the '%' on both sides matches
                ' the text anywhere in the field.
                If rgFiltro.SelectedIndex = 0 Then
                    item += " and a.codigo_producto like '%" & texto & "%' "
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    item += " and a.producto like '%" & texto & "%' "
                Else
                    item += " and (a.codigo_producto like '%" & texto & "%' or a.producto like '%" & texto & "%') "
                End If
            End If

            ' Val returns 0 for a client code with no leading digits. TB is replaced only when the
            ' call returns, so a failure keeps the previous data.
            TB = VentasBI_BL.AnalisisVentas(fechaIni, fechaFin, item, CInt(Val(cboClientes.Codigo)))
        Catch ex As Exception
            ' The worker never fails. The message waits for hilo_fin, which runs on the UI thread.
            msg_error = ex.Message
        End Try
    End Sub

    Public Sub hilo_fin()
        beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        btnImprimir.Enabled = True
        btnExportar.Enabled = True

        ' Clearing after the alert keeps the next successful run from reporting this error again.
        ' The pivot grid keeps its earlier data.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
            Exit Sub
        End If

        TB.AcceptChanges()
        PivotGridControl1.DataSource = TB
        PivotGridControl1.BestFit()
        ' A chart failure gets its own alert, and the pivot grid, already bound above, stays
        ' filled.
        Try
            graficoVentasMensuales()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Exportar()
        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        ' Value mode writes the raw cell values instead of their display text. Turning merging and
        ' grouping off gives one plain cell per value.
        options.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        options.AllowCellMerge = DevExpress.Utils.DefaultBoolean.False
        options.AllowGrouping = DevExpress.Utils.DefaultBoolean.False
        ' The unique temp name keeps repeated exports from overwriting each other, and the suffix
        ' gives the file the .xlsx extension.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_AnalisisVentas.xlsx"
        PivotGridControl1.ExportToXlsx(_fileName, options)

        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program is associated with .xlsx.
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Public Sub Imprimir()
        Try
            Dim report As New Reportes.Win.RPTAnalisisVentas
            Dim dt As New DataTable, ds As New DataSet, row1 As DataRow
            ' LoadLayout reads from a path, so the stored layout text is written to this temporary
            ' file first.
            Dim repx As String = My.Computer.FileSystem.GetTempFileName & "_repx"
            Dim BLComercial As New RPTComercial_BL
            ' CInt fails when the idempresa setting is missing or not numeric; the Catch below
            ' turns that into an alert.
            Dim BEEMpresa As Empresa_BE = Empresa_BL.Obtener(CInt(System.Configuration.ConfigurationManager.AppSettings("idempresa")), True)

            ' The first table of this dataset gives the report its schema. Each TB row becomes one
            ' report row, and the company header fields are repeated on every row.
            ds = BLComercial.analisisVentas()
            For Each row As DataRow In TB.Rows
                row1 = ds.Tables(0).NewRow
                row1.Item("empresa_logo") = BEEMpresa.Logo
                row1.Item("empresa_nombre") = System.Configuration.ConfigurationManager.AppSettings("cabecera_reporte_empresa")
                row1.Item("empresa_ruc") = System.Configuration.ConfigurationManager.AppSettings("ruc_empresa")
                row1.Item("empresa_direccion") = System.Configuration.ConfigurationManager.AppSettings("direccion_empresa")
                row1.Item("documento") = row.Item("documento")
                row1.Item("producto") = row.Item("producto")
                row1.Item("fecha_inicio") = deFechaInicio.EditValue
                row1.Item("fecha_fin") = deFechaFin.EditValue
                row1.Item("fecha_emision") = row.Item("fecha_documento2")
                row1.Item("cliente") = row.Item("persona")
                row1.Item("cantidad") = row.Item("cantidad")
                row1.Item("importe_total") = row.Item("importe_total")
                ds.Tables(0).Rows.Add(row1)
            Next
            ds.Tables(0).AcceptChanges()

            ' Type 5014 selects the report template, and only the first row's archivo is used.
            dt = Plantilla_BL.Lista_CB(5014, "S")
            ' This check runs after the dataset is filled, so a missing template ends the method
            ' without a preview.
            If IsNothing(dt) OrElse dt.Rows.Count = 0 Then
                AlertControl1.Show(Me, "Denegado", "Debe crear un plantilla para este documento antes de la impresión, no puede continuar.", "", My.Resources.problema)
                Exit Sub
            End If

            System.IO.File.WriteAllText(repx, CStr(dt.Rows(0).Item("archivo")))
            report.LoadLayout(repx)
            report.DataSource = ds
            ' The layout may run its own queries, so its connection is pointed at the
            ' application's connection string.
            report.SqlConnection1.ConnectionString = General.Conexion
            report.ShowRibbonPreview()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

#End Region

#Region "Funciones"

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the finalizer calls this, and managed components must not be
        ' touched then. components stays Nothing when no designer component needed a container,
        ' hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's controls and window handle are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' The toolbar exit and this button both close the form.
    ''' </summary>
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub
End Class
