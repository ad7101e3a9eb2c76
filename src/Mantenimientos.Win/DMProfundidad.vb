' Lets the user filter sales by date range, branch, brand, category, season, month, week and
' product code, and shows the result in a pivot grid that can be exported to Excel. Both search
' buttons go through Buscar, which copies the dates and builds the filter text into form fields
' and then starts the background worker. DoWork passes those fields to VentasBI_BL.DMProfundidad
' and leaves either a table in TB or a message in msg_error. RunWorkerCompleted then binds TB to
' the grid or shows the error. Pivot layouts are saved as XML text through PlantillaERP_BL, listed
' as navigation items that carry the template id in Tag, and restored when one is clicked.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DMProfundidad
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so managed components must
        ' not be touched. components is Nothing when the designer created nothing that needs the
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base form still releases its own resources when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses bind to them. Assigning a new
    ''' instance to a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBuscar As DevExpress.XtraBars.BarLargeButtonItem
    ''' <summary>
    ''' DoWork runs off the UI thread, so it must not touch the controls. ProgressChanged and
    ''' RunWorkerCompleted return to the UI thread only when the worker is started from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    ''' <summary>
    ''' Holds the progress bar for a running query. Buscar shows it just before starting the worker,
    ''' and RunWorkerCompleted hides it again.
    ''' </summary>
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnBuscarDatos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents btnGuardaPlantilla As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnVerPlantillas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavLista2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The pivot grid gets its rows from TB. It is also the source for the Excel export and for the
    ''' XML layouts that are saved and restored as templates.
    ''' </summary>
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PivotGridField40 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colSalidas As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField45 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField50 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField61 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField5 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField35 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PivotGridField38 As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' Buscar reads only its Descripcion text and adds it to the filter as an exact match on the
    ''' season.
    ''' </summary>
    Friend WithEvents cboTemporada As UC_Buscador_Nuevo
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFiltro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField7 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField8 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField9 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField10 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField13 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField14 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField15 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField16 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField17 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField18 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField19 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField20 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField22 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField23 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField24 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField25 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField26 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField27 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField28 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField29 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField30 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField32 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField34 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' A CheckedComboBoxEdit allows several checked items. Its EditValue joins the checked values
    ''' with the separator character.
    ''' </summary>
    Friend WithEvents cboSucursal As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboMarcas As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboCategoria As DevExpress.XtraEditors.CheckedComboBoxEdit
    ''' <summary>
    ''' Week and month are free-text editors, so their values arrive as text and need parsing before
    ''' numeric use.
    ''' </summary>
    Friend WithEvents txtSemana As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField39 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A cleared DateEdit gives Nothing as its EditValue, so read this with a Nothing check.
    ''' </summary>
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' Buscar copies this value and deFechaFin into fechaIni and fechaFin, so the worker never
    ''' reads the editors from its own thread.
    ''' </summary>
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit

    ''' <summary>
    ''' Field initialisers with New run before the constructor body. These objects therefore exist
    ''' for each form instance before any control is created.
    ''' </summary>
    Private BE_PtoVta As New Parametro_Punto_Venta_BE
    Private BEAlm As New Almacen_POS_BE
    ''' <summary>
    ''' Until assigned, both dates hold DateTime.MinValue, not a missing value.
    ''' </summary>
    Private fechaIni As DateTime
    Private fechaFin As DateTime
    ''' <summary>
    ''' TB and TBMarcas are never Nothing, but they start with no columns and no rows.
    ''' </summary>
    Private TB As New DataTable
    Private TBMarcas As New DataTable
    ''' <summary>
    ''' These strings stay Nothing until assigned, so string operations on them need a Nothing check
    ''' first.
    ''' </summary>
    Private Filtro As String
    Private Almacen As String
    ''' <summary>
    ''' Passes errors from the worker thread to RunWorkerCompleted. DoWork sets it when the query
    ''' throws, and RunWorkerCompleted shows it and then resets it to an empty string.
    ''' </summary>
    Private msg_error As String
    Private almacenes As String
    Private empresas As String
    ''' <summary>
    ''' This defaults to False until set.
    ''' </summary>
    Private Flag_Logistica As Boolean
    ''' <summary>
    ''' CargaPlantillas, btnGuardaPlantilla_LinkClicked and Mensajebtn all use this one instance, so
    ''' the list, the save and the restore go through the same object.
    ''' </summary>
    Private BLPlantillas As New PlantillaERP_BL

    ''' <summary>
    ''' This stays Nothing unless the caller sets it before use.
    ''' </summary>
    Public Property flag_interfaz As String

    ''' <summary>
    ''' This defaults to 0 when the caller does not set it.
    ''' </summary>
    Public Property idmodulo As Integer

    ''' <summary>
    ''' Every WithEvents control above stays Nothing until InitializeComponent runs. Code that reads
    ''' a control must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub DMProfundidad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of the current month to today. On day 17 of a
        ' month, for example, it covers days 1 to 17 of that month.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now.Date
        ' Each checked combo is bound to its list before the user picks anything. Its joined
        ' EditValue is later placed straight into an SQL in (...) list.
        cboSucursal.Properties.DataSource = Sucursal_BL.Lista_CBCorp2
        cboMarcas.Properties.DataSource = Marca_BL.Lista_CB(False, False)
        cboCategoria.Properties.DataSource = FamiliaCategoria_BL.Lista_CB2(False)
        ' Fills the template navigation group once at load. The template handlers call it again
        ' after a save or after the list dialog returns OK.
        CargaPlantillas()
    End Sub

    Private Sub DMProfundidad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing only asks for confirmation while a query is running. If no query is running, the
        ' form closes without a prompt.
        If BackgroundWorker1.IsBusy Then
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                ' Yes asks the worker to cancel and lets the form close. RunWorkerCompleted can
                ' still fire afterwards, which is why its grid branch checks IsDisposed.
                BackgroundWorker1.CancelAsync()
            Else
                ' No and Cancel both keep the form open, and the query goes on running.
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub btnBuscar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBuscar.ItemClick
        Buscar()
    End Sub

    Private Sub btnBuscarDatos_Click(sender As Object, e As EventArgs) Handles btnBuscarDatos.Click
        Buscar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        ' WYSIWYG export writes the grid as it appears on screen. TextExportMode.Value writes the
        ' raw cell values instead of their display text.
        Dim options As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        options.ExportType = DevExpress.Export.ExportType.WYSIWYG
        options.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        ' GetTempFileName creates an empty temp file and returns its path. Adding the suffix gives
        ' a second, new path, so the .xlsx is written next to that empty file.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_DMProfundidad.xlsx"
        PivotGridControl1.ExportToXlsx(_fileName, options)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Process.Start on a file path opens it with the application registered for .xlsx.
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' Runs on the worker thread and uses only fechaIni, fechaFin and Filtro, which Buscar
            ' fills before it starts the worker. TB is replaced only when the call succeeds, so
            ' after a failure it still holds the previous result.
            TB = VentasBI_BL.DMProfundidad(fechaIni, fechaFin, Filtro)
        Catch ex As Exception
            ' The exception is caught and stored rather than left to RunWorkerCompleted's e.Error.
            ' The result is reported through msg_error alone.
            msg_error = ex.Message
        End Try
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Puts the UI back to its idle state first, on both the success and error paths, so a new
        ' search is possible again.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnBuscar.Enabled = True
        btnBuscarDatos.Enabled = True
        ' msg_error starts as Nothing. VB's string comparison treats Nothing as equal to "", so
        ' before the first error this branch is skipped.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            ' Cleared after it is shown, so the next search does not report an old error again.
            msg_error = ""
        ElseIf Not IsDisposed Then
            PivotGridControl1.DataSource = TB
            PivotGridControl1.BestFit()
        End If
    End Sub

    ''' <summary>The filters as given SQL over the row of sales (v): branches, brands, categories, season, month, week, product code.</summary>
    Sub Buscar()
        ' RunWorkerAsync throws InvalidOperationException while the worker is busy, so a second
        ' click during a search just does nothing.
        If BackgroundWorker1.IsBusy Then Exit Sub
        ' With late binding, a cleared editor's Nothing converts to DateTime.MinValue rather than
        ' raising an error.
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        ' Every clause below begins with " and ", so Filtro is either empty or a chain of
        ' conditions meant to follow another condition.
        Filtro = ""
        ' The checked values are joined into the in list as they are. With items 3 and 7 checked,
        ' the clause becomes " and v.idsucursal in (3, 7) ", assuming the default separator.
        If cboSucursal.EditValue <> "" Then Filtro += " and v.idsucursal in (" & cboSucursal.EditValue & ") "
        If cboMarcas.EditValue <> "" Then Filtro += " and v.codigo_marca in (" & cboMarcas.EditValue & ") "
        If cboCategoria.EditValue <> "" Then Filtro += " and v.idcategoria in (" & cboCategoria.EditValue & ") "
        ' Single quotes are doubled so the text stays inside the SQL string literal. For example,
        ' a'b becomes 'a''b'.
        If cboTemporada.Descripcion <> "" Then Filtro += " and v.temporada = '" & Replace(cboTemporada.Descripcion, "'", "''") & "' "
        ' Val reads the leading number and ignores what follows, so "3x" gives 3 and blank text
        ' gives 0, which adds no clause. CInt rounds fractions, so 2.7 becomes 3.
        If Val(txtMes.EditValue) > 0 Then Filtro += " and v.mes = " & CInt(Val(txtMes.EditValue)) & " "
        ' The week number is compared with the week extracted from the document date, not with a
        ' stored week column.
        If Val(txtSemana.EditValue) > 0 Then Filtro += " and EXTRACT(WEEK FROM v.fecha_documento) = " & CInt(Val(txtSemana.EditValue)) & " "
        ' The code is matched as a substring: abc becomes like '%abc%', with quotes doubled as in
        ' the season clause.
        If txtFiltro.EditValue <> "" Then Filtro += " and v.codigo_producto like '%" & Replace(CStr(txtFiltro.EditValue), "'", "''") & "%' "
        ' The indicator is shown and both search buttons are disabled before the worker starts.
        ' RunWorkerCompleted undoes these three steps.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnBuscar.Enabled = False
        btnBuscarDatos.Enabled = False
        ' The filter fields must all be set before this call, because DoWork reads them from the
        ' other thread.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub btnVerPlantillas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnVerPlantillas.LinkClicked
        Dim frm As New PlantillaXML_Lista
        frm.VerTodos = True
        frm.IDTipo = Definiciones.eTipoConsulta.ANALISIS_VENTAS
        ' The list is rebuilt only when the dialog returns OK.
        If frm.ShowDialog = DialogResult.OK Then CargaPlantillas()
    End Sub

    Private Sub btnGuardaPlantilla_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnGuardaPlantilla.LinkClicked
        Try
            Dim _plantilla As New PlantillaERP_BE
            ' An id of 0 marks a new template. This handler always adds a template and never
            ' updates an existing one.
            _plantilla.IDPlantilla = 0
            _plantilla.IDTipo = Definiciones.eTipoConsulta.ANALISIS_VENTAS
            Dim frm As New PlantillaXML_Edit
            frm.BEPlantillaXML = _plantilla
            If frm.ShowDialog = DialogResult.OK Then
                ' The layout is saved to a temp file only so it can be read back as text, and the
                ' template stores that text, not the file path.
                Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & ".xml"
                PivotGridControl1.SaveLayoutToXml(_fileName)
                _plantilla.Archivo = System.IO.File.ReadAllText(_fileName)
                ' Agregar reports failure by returning False, which gives a retry message.
                ' Exceptions from the dialog, the file steps or the save are caught below.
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
            ' Existing links are cleared first, so a reload replaces the list rather than adding
            ' to it.
            NavLista2.ItemLinks.Clear()
            Dim tb As DataTable = BLPlantillas.Lista(Definiciones.eTipoConsulta.ANALISIS_VENTAS, True)
            ' The loop counts from 1 for the item names and reads row x - 1. With three rows it
            ' creates navVista_1 to navVista_3 from rows 0 to 2.
            For x = 1 To tb.Rows.Count
                Dim item As New DevExpress.XtraNavBar.NavBarItem
                item.Caption = " - " & tb.Rows(x - 1).Item("plantilla")
                ' Tag holds the template id that Mensajebtn converts back with CInt to fetch the
                ' layout.
                item.Tag = tb.Rows(x - 1).Item("idplantilla")
                item.Name = "navVista_" & x
                ' All generated items share Mensajebtn, which tells them apart by the item that
                ' raised the event.
                AddHandler item.LinkClicked, AddressOf Mensajebtn
                NavLista2.ItemLinks.Add(item)
            Next
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Sub Mensajebtn(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Try
            Dim item = DirectCast(sender, DevExpress.XtraNavBar.NavBarItem)
            ' The stored layout text for the clicked item's id is applied to the grid, and the
            ' grid is then refreshed against the current data.
            PivotGridControl1.RestoreLayoutFromXml(BLPlantillas.ObtenerArchivo(CInt(item.Tag)))
            PivotGridControl1.RefreshData()
            ' The window title takes the item caption, including its leading " - ".
            Text = item.Caption
            AlertControl1.Show(Me, "Vista Cambiada", "Se cargo la Vista: " & item.Caption, My.Resources.ok)
        Catch ex As Exception
            AlertControl1.Show(Me, "Consulte a Sistemas", ex.Message, My.Resources.problema)
        End Try
    End Sub
End Class
