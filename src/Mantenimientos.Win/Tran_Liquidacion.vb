' Lists settlements between two dates in a banded grid, loading them on a BackgroundWorker so the
' form stays responsive. Actualizar starts the load, disabling the refresh buttons and showing a
' marquee. DoWork fills the shared table TB, or stores the error text in Msje_Error.
' RunWorkerCompleted restores the controls and either shows that error or binds TB to the grid.
' The New and Edit buttons open a separate editor form for one settlement id, with 0 for the New
' button.
Imports TelviZo.BusinessEntities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Liquidacion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run before any control is touched. Assigning each WithEvents field
    ''' there is what hooks its Handles clauses.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, never from the finalizer,
        ' and components stays Nothing when no component needed a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's window handle and child controls are
        ' always freed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents fields are what let the Handles clauses below attach to these controls and
    ''' components.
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
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnAnular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnContabilizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem

#Region "   ENTIDADES   "
    ''' <summary>
    ''' Field initializers run before the constructor body, so BE_Vou and TB exist even before
    ''' InitializeComponent. BE_Vou is one instance shared by every call on this form.
    ''' </summary>
    Dim BE_Vou As Voucher_BE = New Voucher_BE

#End Region
    ''' <summary>
    ''' Filas stays Nothing until assigned, so its Length cannot be read before that.
    ''' </summary>
    Dim Filas() As DataRow
    ''' <summary>
    ''' TB starts as an empty table rather than Nothing, so reading it before any load yields zero
    ''' rows.
    ''' </summary>
    Dim TB As DataTable = New DataTable()

    ''' <summary>
    ''' Msje_Error is Nothing until set.
    ''' </summary>
    Dim Msje_Error As String
    Dim Filtro As String
    ''' <summary>
    ''' Anio and Mes are both Integer and hold 0 until set.
    ''' </summary>
    Dim Anio, Mes As Integer

    Private Sub Tran_Liquidacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The start date is the 1st of the current month and the end date is today, so the first
        ' load covers the month so far, ending on the current day.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        deFechaFin.EditValue = Now.Date
        ' The load starts only after both dates are set, because DoWork reads them.
        Actualizar()
    End Sub

    Private Sub Tran_Liquidacion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt is shown only while a load is running, and an idle form closes without
        ' asking.
        If BackgroundWorker1.IsBusy Then
            ' Of Yes, No and Cancel, only Yes lets the close go ahead.
            If MessageBox.Show("¿Desea Cancelar la Consulta?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                ' Choosing No or Cancel keeps the form open and leaves the load running.
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevo.ItemClick
        ' Passes 0, which is the same id that btnEditar refuses as "no selection".
        Abrir(0)
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditar.ItemClick
        ' Val turns the focused cell's value into a number, so a value that reads as zero or less
        ' shows the alert instead of opening the editor.
        If Val(BandedGridView2.GetFocusedRowCellValue("idliquidacion")) > 0 Then
            Abrir(CInt(BandedGridView2.GetFocusedRowCellValue("idliquidacion")))
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        ' GetTempFileName creates a uniquely named empty file and returns its path. Appending the
        ' suffix gives a new name beside that file, and the .xlsx extension is what the later
        ' Process.Start uses to pick the program.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_Liquidaciones.xlsx"
        GridControl1.ExportToXlsx(_fileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' Starting a document path opens it in the program associated with .xlsx. The grid is
        ' exported before this step, so the file already exists when it opens.
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The exception is caught here and never reaches e.Error. Because of that,
        ' RunWorkerCompleted judges success only by Msje_Error.
        Try
            ' On success TB is replaced by the returned table. If the call throws, TB keeps the
            ' rows of the previous load.
            TB = TelviZo.BusinessLogic.Liquidacion_BL.Listar_Todos(deFechaInicio.EditValue, deFechaFin.EditValue)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The marquee is hidden and both buttons are re-enabled before the branch, so a failed
        ' load and a successful one both leave the form usable.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnActualizar.Enabled = True
        btnBuscar.Enabled = True
        ' In Visual Basic, Nothing compares equal to "", so the initial Nothing counts as "no
        ' error".
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            ' The message is cleared after it is shown, so the next successful load is not
            ' reported as a failure.
            Msje_Error = ""
        ElseIf Not IsDisposed Then
            GridControl1.DataSource = TB
            ' The columns are resized after each bind so that the widths fit the new rows.
            BandedGridView2.BestFitColumns()
        End If
    End Sub

    ''' <summary>Reloads the settlements between the two dates of the screen.</summary>
    Public Sub Actualizar()
        ' RunWorkerAsync throws while the worker is busy, so a second request during a load is
        ' ignored.
        If BackgroundWorker1.IsBusy Then Exit Sub
        ' The marquee bar item stays visible until RunWorkerCompleted hides it again.
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' Both refresh paths are disabled until the completed handler turns them back on.
        btnActualizar.Enabled = False
        btnBuscar.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Sub Abrir(ByVal IdLiquidacion As Integer)
        ' A new editor form is created on each call, so several settlements can be open at once.
        Dim frm As New Tran_Liquidacion_Edit
        frm.Id_Registro = IdLiquidacion
        ' The editor takes this form's MDI parent, so it opens as a sibling window inside the same
        ' container.
        frm.MdiParent = Me.MdiParent
        ' Show returns at once, so this method does not wait for the editor to close.
        frm.Show()
    End Sub
End Class
