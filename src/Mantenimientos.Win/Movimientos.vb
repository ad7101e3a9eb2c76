' Searches warehouse movements over a date range and shows them in three grids: the documents,
' their movement lines, and the lines of one chosen document. Buscar turns the screen's choices
' into a SQL condition and stores it, with the dates, in form fields. It then starts two
' background workers that both query with those same fields. Each worker's completion handler
' calls Mostrar_Error, which brings the search buttons back once both workers are idle and reports
' a shared error message. The movement choices reload whenever the movement type changes.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Movimientos
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BackgroundWorker3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgFiltro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFiltro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents colDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkSumaCostos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colAlmacen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkSeguimiento As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnVerKardex As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn

    Dim TB_UM As New DataTable
    ''' <summary>
    ''' Filled by worker 1 on its own thread and bound to the documents' grid only in its completion
    ''' handler, on the UI thread.
    ''' </summary>
    Dim TB As New DataTable
    ''' <summary>
    ''' Filled by worker 2 and bound to the movements' grid in the same way as TB.
    ''' </summary>
    Dim TBDet As New DataTable
    Dim TBDetParte As DataTable
    ''' <summary>
    ''' SQL condition built by Buscar and read by both workers; it is only reassigned while neither
    ''' worker runs.
    ''' </summary>
    Private filtro As String
    ''' <summary>
    ''' Shared by both workers; a later failure overwrites an earlier one. Nothing compares equal to
    ''' "" in VB, so the initial value counts as no error.
    ''' </summary>
    Dim msg_error As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Copied from the date editors in Buscar, so the workers read fields rather than controls from
    ''' their threads.
    ''' </summary>
    Dim fechaIni, fechaFin As Date

    Private Sub Movimientos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The range starts on the first day of the current month and ends today; run on the 17th,
        ' it covers the 1st to the 17th.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now.Date
        cbAlmacen.Properties.DataSource = Almacen_BL.Lista_CB(False, Nothing, 0)
        cbMoneda.Properties.DataSource = New Moneda_BL().traerMonedas()
        ' Fills the movement choices for the type selected at start.
        Cargar_Movimientos()
    End Sub

    Private Sub rgTipoMovimiento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgTipoMovimiento.SelectedIndexChanged
        Cargar_Movimientos()
    End Sub

    ''' <summary>Another choice of movements makes the lists shown stale: they are cleared until the next search.</summary>
    Private Sub cboMovimiento_EditValueChanged(sender As Object, e As EventArgs) Handles cboMovimiento.EditValueChanged
        gcDocumentos.DataSource = Nothing
        gcMovimientos.DataSource = Nothing
        gcDetalle.DataSource = Nothing
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Buscar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        ' GetTempFileName creates an empty temporary file; adding the suffix gives a new name
        ' beside it, for example tmp1A.tmp_Movimientos.xlsx, which the export writes.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_Movimientos.xlsx"
        gvMovimientos.ExportToXlsx(_fileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Opens the file with whatever program is associated with .xlsx.
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        ' Previews the movements' grid for printing in landscape; the documents' and detail grids
        ' are not printed.
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        link.Component = gcMovimientos
        link.Landscape = True
        link.ShowPreview()
    End Sub

    ''' <summary>Shows the lines of the warehouse document chosen in the documents' list.</summary>
    Private Sub btnVerDocumento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVerDocumento.ItemClick
        ' A focused row whose idkardex is not positive counts as no choice.
        If Val(gvDocumentos.GetFocusedRowCellValue("idkardex")) > 0 Then
            Try
                gcDetalle.DataSource = Kardex_BL.Listar_Todos_Detalles(gvDocumentos.GetFocusedRowCellValue("idkardex"), 0)
                gvDetalle.BestFitColumns()
            Catch ex As Exception
                AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            End Try
        Else
            AlertControl1.Show(Me, "Denegado", "No ha seleccionado ningun registro", "", My.Resources.problema)
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' Errors are kept in msg_error instead of being thrown, so the completion handler can
            ' report them. After a failure, TB keeps its previous table.
            TB = Kardex_BL.Listar_Todos_Cabecera(0, fechaIni, fechaFin, filtro)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' On error the grid keeps what it showed before, because Mostrar_Error returns True and
        ' binding is skipped.
        If Mostrar_Error() Then Exit Sub
        gcDocumentos.DataSource = TB
        gvDocumentos.BestFitColumns()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            TBDet = Kardex_BL.Listar_Movimientos(fechaIni, fechaFin, filtro)
        Catch ex As Exception
            msg_error = ex.Message
        End Try
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        If Mostrar_Error() Then Exit Sub
        gcMovimientos.DataSource = TBDet
        gvMovimientos.BestFitColumns()
    End Sub

    Sub Cargar_Movimientos()
        ' The type value picks which movements are offered. The selection is reset to "", so
        ' Buscar adds no movement condition until one is picked.
        cboMovimiento.Properties.DataSource = Almacen_Movimiento_BL.Lista_CB(rgTipoMovimiento.EditValue)
        cboMovimiento.EditValue = ""
    End Sub

    ''' <summary>The documents' list (worker 1) and their lines (worker 2) load together, with the same filter as given SQL over the document (a).</summary>
    Sub Buscar()
        ' Both workers share filtro and the dates, so a new search waits until both have finished.
        If BackgroundWorker1.IsBusy Or BackgroundWorker2.IsBusy Then Exit Sub
        fechaIni = deFechaInicio.EditValue
        fechaFin = deFechaFin.EditValue
        filtro = ""
        ' Only "E" or "S" restricts the type; any other value searches both.
        If rgTipoMovimiento.EditValue = "E" Or rgTipoMovimiento.EditValue = "S" Then filtro += " and a.tipo_movimiento = '" & rgTipoMovimiento.EditValue & "' "
        ' The editor's value is pasted in as a list of ids.
        If cboMovimiento.EditValue <> "" Then filtro += " and a.idmovimiento in (" & cboMovimiento.EditValue & ") "
        ' A CheckedComboBoxEdit gives its checked values comma-separated, so checking 1 and 3 adds
        ' " and a.idalmacen in (1, 3) ".
        If cbAlmacen.EditValue <> "" Then filtro += " and a.idalmacen in (" & cbAlmacen.EditValue & ") "
        If txtFiltro.EditValue <> "" Then
            ' Quotes are doubled so the text stays inside the SQL literal; d'oro becomes d''oro.
            Dim texto As String = Replace(CStr(txtFiltro.EditValue), "'", "''")
            Dim producto As String
            ' 1 searches the product code, 2 the product name, and any other value either of them.
            If rgFiltro.EditValue = 1 Then
                producto = "x.codigo_producto like '%" & texto & "%'"
            ElseIf rgFiltro.EditValue = 2 Then
                producto = "p.producto like '%" & texto & "%'"
            Else
                producto = "(x.codigo_producto like '%" & texto & "%' or p.producto like '%" & texto & "%')"
            End If
            ' Keeps documents with at least one line whose product matches. The left join keeps
            ' lines with no product row for the code search.
            filtro += " and a.idkardex in (select x.idkardex from detalle_kardex x left join producto p on p.codigo_producto = x.codigo_producto where " & producto & ") "
        End If
        ' Detail lines belong to a document of the previous result, so they are cleared.
        gcDetalle.DataSource = Nothing
        ' Shown while the search runs; Mostrar_Error hides it again.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
        BackgroundWorker2.RunWorkerAsync()
    End Sub

    ''' <summary>When neither worker runs any more: the buttons come back, and an error of either is shown once.</summary>
    Function Mostrar_Error() As Boolean
        ' A worker's IsBusy is already False in its own completion handler. So the first worker to
        ' finish sees the other still busy, and only the second restores the buttons.
        If Not BackgroundWorker1.IsBusy And Not BackgroundWorker2.IsBusy Then
            BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnActualizar.Enabled = True
            btnBuscar.Enabled = True
        End If
        ' The message is cleared once shown, so the other worker's completion does not repeat it.
        ' True tells the caller to skip binding its table.
        If msg_error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", msg_error, My.Resources.problema)
            msg_error = ""
            Return True
        End If
        Return False
    End Function
End Class
