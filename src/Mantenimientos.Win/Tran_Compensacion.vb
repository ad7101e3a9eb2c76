' Lists compensation records in a banded grid, filtered by a start and end date that default to
' the current month up to today, and refreshed through Actualizar on load, on the toolbar refresh
' button and on the search button. Toolbar buttons open the edit form for a new or focused record,
' export the grid to Excel, and start posting or period-change actions. Posting work runs on
' BackgroundWorker2, whose DoWork and RunWorkerCompleted handlers call Contabilizar_Inicio and
' Contabilizar_Fin. The form refuses to close while that worker is busy.
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities
Imports Utilitarios
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Compensacion
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose, not from a finalizer, and
        ' only if the designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call still has to run in every case so the form's own handle and controls are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These WithEvents fields are what the Handles clauses below bind to, so renaming one in the
    ''' designer also requires updating its handler.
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
    Friend WithEvents ch_C As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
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
    ''' <summary>
    ''' Its IsBusy state is checked in FormClosing to keep the form open during posting.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCambiarPeriodo As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' Class-level fields keep their values for the life of this form instance, across button
    ''' clicks.
    ''' </summary>
    Dim BE_Vou As New Voucher_BE
    Dim Filas() As DataRow
    Dim TB As New DataTable
    ''' <summary>
    ''' Both are Date, so they hold Date.MinValue until something assigns them.
    ''' </summary>
    Dim fechaIni, fechaFin As Date
    Dim Msje_Error As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Tran_Compensacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On the 17th of any month this sets the start to the 1st of that same month and year.
        deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
        ' Now.Date drops the time of day, so the end editor shows midnight of today.
        deFechaFin.EditValue = Now.Date
        ' Both editors are filled before this first refresh, so it runs with the default range
        ' already in place.
        Actualizar()
    End Sub

    Private Sub Tran_Compensacion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Setting e.Cancel keeps the form open and shows an alert instead, so the form cannot
        ' close while the posting worker is still running.
        If BackgroundWorker2.IsBusy Then
            AlertControl1.Show(Me, "Error", "Se esta procesando la contabilizacion, espere a que termine", "error", My.Resources.problema)
            e.Cancel = True
        End If
    End Sub

    Private Sub btnNuevo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNuevo.ItemClick
        Abrir(0)
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditar.ItemClick
        ' If no row is focused, the cell value is Nothing and Val gives 0, so the alert branch
        ' runs. Any id that is not positive is also rejected.
        If Val(BandedGridView2.GetFocusedRowCellValue("idcompensacion")) > 0 Then
            ' The value is read a second time and converted with CInt, so a value like "12" opens
            ' record 12.
            Abrir(CInt(BandedGridView2.GetFocusedRowCellValue("idcompensacion")))
        Else
            AlertControl1.Show(Me, "Error", "No ha seleccionado ningun registro", "error", My.Resources.problema)
        End If
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActualizar.ItemClick
        Actualizar()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Actualizar()
    End Sub

    Private Sub btnContabilizar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnContabilizar.ItemClick
        Contabilizar()
    End Sub

    Private Sub btnCambiarPeriodo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCambiarPeriodo.ItemClick
        Cambiar_Periodo()
    End Sub

    Private Sub btnExportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportar.ItemClick
        ' GetTempFileName creates a unique .tmp file, and the suffix is appended to that name (for
        ' example "tmpXXXX.tmp_Compensaciones.xlsx"). Because of this, each export gets a new name
        ' and never overwrites an earlier one.
        Dim _fileName As String = My.Computer.FileSystem.GetTempFileName & "_Compensaciones.xlsx"
        GridControl1.ExportToXlsx(_fileName)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        ' The file is opened through its shell association, normally in the spreadsheet program
        ' registered for .xlsx.
        System.Diagnostics.Process.Start(_fileName)
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSalir.ItemClick
        ' Closing here still goes through FormClosing, so it is blocked while posting runs.
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        ' DoWork runs on a thread-pool thread, so Contabilizar_Inicio runs off the UI thread.
        Contabilizar_Inicio()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        ' RunWorkerCompleted is raised after DoWork returns or throws, so Contabilizar_Fin runs in
        ' either case.
        Contabilizar_Fin()
    End Sub

    ''' <summary>The edit screen of the compensation (0: a new one), which reloads this list when it saves.</summary>
    Sub Abrir(ByVal IdCompensacion As Integer)
        ' Each call creates a separate edit window, so several records can be open at the same
        ' time.
        Dim frm As New Tran_Compensacion_Edit
        frm.Id_Registro = IdCompensacion
        ' Padre gives the edit form a reference back to this list form.
        frm.Padre = Me
        ' Copying MdiParent opens the editor as a sibling child inside the same MDI container, not
        ' as a free-floating window.
        frm.MdiParent = Me.MdiParent
        ' Show is non-modal, so the list remains usable while the editor is open.
        frm.Show()
    End Sub
End Class
