' Partial declaration of a DevExpress XtraForm. It holds WithEvents fields for a bar toolbar of
' large buttons, a grid and its columns, lookup and spin editors, a marquee progress bar and two
' background workers. It also keeps per-instance working state: data tables, a row array, a code
' and account pair, a year, a month and a movement type. The constructor builds the controls
' through InitializeComponent, so every control field is Nothing until that call returns. Dispose
' releases the components container before handing off to the base form.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports TelviZo
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tran_Movimiento_Cuenta_Banco_Ingreso
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets methods attach to their events with Handles clauses;
    ''' assigning a new object to a field moves those handlers to it.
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
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    ''' <summary>
    ''' BackgroundWorker raises DoWork on a thread-pool thread, so DoWork handlers must not touch
    ''' the form's controls directly; results should go back through RunWorkerCompleted or
    ''' ProgressChanged.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents cbBancoCuenta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbMes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents spAnio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCambiarPeriodo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnContabilizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Created together with the form, so it is not Nothing on a new instance.
    ''' </summary>
    Dim BE_Vou As New Voucher_BE

    Dim Tbcajas As New DataTable
    ''' <summary>
    ''' Unlike the tables around it, which start as empty DataTable objects, this array stays
    ''' Nothing until code assigns it.
    ''' </summary>
    Dim Filas() As DataRow
    Dim TB As New DataTable
    Dim TB_Banco_Cuenta As New DataTable
    ''' <summary>
    ''' This string and the two below start as Nothing, not as an empty string, until code assigns
    ''' them.
    ''' </summary>
    Dim Msje_Error As String
    Dim Codigo_Banco, Cuenta_Banco As String
    ''' <summary>
    ''' Both integers default to 0 until code sets them.
    ''' </summary>
    Dim Anio, Mes As Integer

    ''' <summary>
    ''' Defaults to 0 until assigned.
    ''' </summary>
    Dim _tipo_movimiento As Integer

    ''' <summary>
    ''' InitializeComponent must run before anything reads the control fields; code placed after
    ''' this call can rely on the controls existing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the form owns no container-held components, and disposing is
        ' False on the finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form can release its handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
