' Loads sales rows for a date range into a pivot grid, narrowed by values checked in combo boxes
' and by a text filter, and saves or restores pivot layouts as named views. The Load handler sets
' the dates, fills each combo from a lookup through Valores, and lists the saved views. Buscar
' locks the search buttons and starts BackgroundWorker1. On the worker, hilo_inicio turns the
' filters into condition text and replaces TB. The completed handler then either reports msg_error
' or binds TB to the grid. Saved views hold pivot layout XML through BLPlantillas, and each
' navigation link carries its view id in Tag.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.XtraPrinting
Imports Newtonsoft
Imports Newtonsoft.Json

Imports Utilitarios
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors

Imports System.Speech.Synthesis
Imports Google.Apis.Drive.v3.Data
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DMTXD_B2B
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents field below stays Nothing until
    ''' it is assigned there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips disposal when the call comes from the finalizer (disposing False), where
        ' managed objects may already be finalized, and it also covers a container that was never
        ' assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths so the form's window handle and child controls are
        ' released even without a container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PivotGridField25 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField30 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField35 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField39 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField40 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField41 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField43 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField44 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField47 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField48 As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' Each CheckedComboBoxEdit allows several checked items, so filters read from these editors
    ''' can carry more than one value or none.
    ''' </summary>
    Friend WithEvents cbTXD As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PivotGridField7 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField8 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField19 As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' The values checked here become the T1.sublinea condition that hilo_inicio builds, placed
    ''' last after TXD, marca, categoria and linea.
    ''' </summary>
    Friend WithEvents cboSublinea As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboLinea As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSubCategoria As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMarca As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl

#Region "Declaración de Variables"

    ''' <summary>
    ''' Written by hilo_inicio from the date editors at search time and passed to DMVentasTXD as the
    ''' range.
    ''' </summary>
    Dim fechaIni As Date
    Dim fechaFin As Date

    ''' <summary>
    ''' The table is created with the form, so it is never Nothing, but it starts with no columns
    ''' and no rows until it is filled.
    ''' </summary>
    Dim TB As New DataTable
    Dim TBPresentaciones As New DataTable
    Dim TB_Linea As New DataTable
    ''' <summary>
    ''' This starts as Nothing rather than an empty string, so callers that compare it should allow
    ''' for both.
    ''' </summary>
    Dim msg_error As String

    ''' <summary>
    ''' One instance is shared by all template operations for the lifetime of this form.
    ''' </summary>
    Dim BLPlantillas As New PlantillaERP_BL
    ''' <summary>
    ''' This defaults to 0 until the caller sets it, so it must be assigned before any code relies
    ''' on it.
    ''' </summary>
    Public Property idmodulo As Integer


#End Region

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The start date is midnight on the first of the current month, and the end date is Now with
    ''' its time part. For example, at 15:30 on the 20th the range runs from the 1st 00:00 to the
    ''' 20th 15:30.
    ''' </summary>
    Private Sub DMTXD_B2B_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now()

        ' The second argument picks the source column and the third renames it. For example, the
        ' "marca" column of the brand list becomes a one-column table headed "MARCA".
        cbTXD.Properties.DataSource = Valores(VentasBI_BL.DMVentas_TXDCliente, "TXD", "TXD")
        cboMarca.Properties.DataSource = Valores(Marca_BL.Lista_CB(False, False), "marca", "MARCA")
        cboSubCategoria.Properties.DataSource = Valores(FamiliaCategoria_BL.Lista_CB2(False), "categoria", "SUBCATEGORIA")
        cboLinea.Properties.DataSource = Valores(FamiliaLinea_BL.Lista_CB2(0, False, False), "linea", "LINEA")

        ' Runs after the combos are filled, so the view list is built last during load.
        CargaPlantillas()
    End Sub

    ''' <summary>The distinct values of a column of Tabla, as a one-column table named as the checked combo shows it.</summary>
    Private Function Valores(ByVal Tabla As DataTable, ByVal Columna As String, ByVal Nombre As String) As DataTable
        ' With True, ToTable keeps only distinct values of that one column as the view filters it.
        ' Rows with marca A, B, A give two rows, A and B. A column name missing from Tabla throws.
        Dim t As DataTable = Tabla.DefaultView.ToTable(True, Columna)
        ' The distinct table has exactly one column, so index 0 is always the renamed column.
        t.Columns(0).ColumnName = Nombre
        Return t
    End Function

    ''' <summary>" and T1.Columna in ('A','B')" for the values checked in the combo (its EditValue joins them with commas).</summary>
    Private Function Condicion(ByVal Combo As DevExpress.XtraEditors.CheckedComboBoxEdit, ByVal Columna As String) As String
        ' Nothing or an empty EditValue yields no condition, so that column does not narrow the
        ' query at all.
        If IsNothing(Combo.EditValue) OrElse CStr(Combo.EditValue) = "" Then Return ""
        Dim valores As New List(Of String)
        ' For EditValue "A, B'C" the parts become 'A' and 'B''C'. Trim drops the space after each
        ' comma, and single quotes are doubled.
        For Each v As String In CStr(Combo.EditValue).Split(","c)
            valores.Add("'" & v.Trim.Replace("'", "''") & "'")
        Next
        ' Each condition starts with " and ", so the pieces can be joined in any order and
        ' appended after a base condition. Here the result is " and T1.marca in ('A','B''C') ".
        Return " and T1." & Columna & " in (" & String.Join(",", valores) & ") "
    End Function

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        ' WYSIWYG writes the pivot as laid out on screen, and TextExportMode.Value writes cell
        ' values rather than their display text.
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        options.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        ' Every export goes to a new path in the temp directory, so earlier exports are never
        ' overwritten.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_DMTXD_B2B.xlsx"
        PivotGridControl1.ExportToXlsx(_fileName, options)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' A new PrintingSystem is created for each print, and the preview shows the pivot in
        ' landscape.
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        link.Component = PivotGridControl1
        link.Landscape = True
        link.ShowPreview()
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' One checkbox controls both the row totals and the row grand totals. Totals for single
        ' values are turned off every time it changes.
        PivotGridControl1.OptionsView.ShowRowTotals = CheckEdit1.Checked
        PivotGridControl1.OptionsView.ShowRowGrandTotals = CheckEdit1.Checked
        PivotGridControl1.OptionsView.ShowTotalsForSingleValues = False
        PivotGridControl1.Refresh()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        hilo_inicio()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' RunWorkerCompleted runs on the thread that started the worker, so the controls can be
        ' touched here. The progress bar and buttons are restored before the result is checked.
        beProgreso.Visibility = BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        ' When an error occurs, the grid keeps its previous data source. msg_error is then cleared
        ' so that the next successful search binds.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
        Else
            ' All rows are marked unchanged before binding, so the grid receives the table in an
            ' unmodified state.
            TB.AcceptChanges()
            PivotGridControl1.DataSource = TB
            PivotGridControl1.BestFit()
        End If
    End Sub

    Sub Buscar()
        ' A click while a load is running is ignored, and the buttons stay disabled until that
        ' load completes.
        If BackgroundWorker1.IsBusy Then Exit Sub
        beProgreso.Visibility = BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        Util.LiberarMemoria()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>Runs on the worker: the checked values as given SQL over the row T1, the text filter over the product.</summary>
    Sub hilo_inicio()
        Try
            fechaIni = deFechaInicio.EditValue
            fechaFin = deFechaFin.EditValue
            ' Every combo with nothing checked adds an empty string, so only the checked columns
            ' narrow the query.
            Dim condiciones As String = Condicion(cbTXD, "TXD") & Condicion(cboMarca, "marca") & Condicion(cboSubCategoria, "categoria") &
                Condicion(cboLinea, "linea") & Condicion(cboSublinea, "sublinea")
            ' A Nothing EditValue compares equal to "" here, so an empty filter box adds no text
            ' condition.
            If txtFiltro.EditValue <> "" Then
                Dim texto As String = Replace(CStr(txtFiltro.EditValue), "'", "''")
                ' Index 0 searches the code, index 1 searches the name, and any other index
                ' searches both. The pair sits in parentheses so the OR does not escape the ANDs.
                ' For example, "ab" gives " and (T1.codigo_producto like '%ab%' or T1.producto
                ' like '%ab%') ".
                If rgFiltro.SelectedIndex = 0 Then
                    condiciones += " and T1.codigo_producto like '%" & texto & "%' "
                ElseIf rgFiltro.SelectedIndex = 1 Then
                    condiciones += " and T1.producto like '%" & texto & "%' "
                Else
                    condiciones += " and (T1.codigo_producto like '%" & texto & "%' or T1.producto like '%" & texto & "%') "
                End If
            End If
            ' TB is replaced only when the query returns. After an exception it keeps the previous
            ' table.
            TB = VentasBI_BL.DMVentasTXD(fechaIni, fechaFin, condiciones)
        Catch ex As Exception
            ' Stored for the completed handler, which shows the message on the UI thread.
            msg_error = ex.Message
        End Try
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim frm As New PlantillaXML_Lista
        frm.VerTodos = True
        frm.IDTipo = Definiciones.eTipoConsulta.ANALISIS_VENTAS
        ' The view list is rebuilt only when the dialog returns OK.
        If frm.ShowDialog = DialogResult.OK Then CargaPlantillas()
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        Try
            Dim _plantilla As New PlantillaERP_BE
            ' Id 0 together with the ANALISIS_VENTAS type is what Agregar receives.
            ' CargaPlantillas lists the same type, so a saved view appears in this form's list.
            _plantilla.IDPlantilla = 0
            _plantilla.IDTipo = Definiciones.eTipoConsulta.ANALISIS_VENTAS
            Dim frm As New PlantillaXML_Edit
            frm.BEPlantillaXML = _plantilla
            If frm.ShowDialog = DialogResult.OK Then
                Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & ".xml"
                ' The layout goes to a temp file first and is then read back as text into Archivo.
                ' That file is left in the temp directory.
                PivotGridControl1.SaveLayoutToXml(_fileName)
                _plantilla.Archivo = System.IO.File.ReadAllText(_fileName)
                ' The navigation list is rebuilt only when Agregar reports success. Otherwise the
                ' user is asked to retry.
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
            ' Clearing first means each rebuild replaces the links instead of adding duplicates.
            navLista2.ItemLinks.Clear()
            Dim tb As DataTable = BLPlantillas.Lista(Definiciones.eTipoConsulta.ANALISIS_VENTAS, True)
            ' The loop counts from 1 and indexes rows with x - 1, so links are named navVista_1,
            ' navVista_2 and so on. A list with no rows leaves the group empty.
            For x = 1 To tb.Rows.Count
                Dim item As New NavBarItem
                item.Caption = " - " & tb.Rows(x - 1).Item("plantilla")
                ' The view id is kept in Tag, and Mensajebtn converts it back with CInt to fetch
                ' the layout.
                item.Tag = tb.Rows(x - 1).Item("idplantilla")
                item.Name = "navVista_" & x
                AddHandler item.LinkClicked, AddressOf Mensajebtn
                navLista2.ItemLinks.Add(item)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Mensajebtn(ByVal sender As Object, ByVal e As NavBarLinkEventArgs)
        Try
            Dim item = DirectCast(sender, NavBarItem)
            ' The layout is looked up by the id in Tag. RefreshData then applies it to the rows
            ' already bound.
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(CInt(item.Tag)))
            PivotGridControl1.RefreshData()
            ' The form caption takes the item caption, including its " - " prefix.
            Text = item.Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & item.Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
