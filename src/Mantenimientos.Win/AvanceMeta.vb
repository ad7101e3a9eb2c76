' Declares the designer half of a DevExpress form: a toolbar of large buttons, a year spinner and
' month lookup with a search button, a results grid, and a tab control whose pages each hold a
' circular gauge control. It also declares a background worker and three working fields: a
' DataTable, an error-message string and a Venta_BL instance. The constructor calls
' InitializeComponent before anything else. Every WithEvents control field stays Nothing until
' that call, so any code that reads controls, fills the grid or sets gauge values must run after
' construction.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Windows
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports System.Resources
Imports Utilitarios
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AvanceMeta
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on the explicit Dispose path, not from a finalizer. The
        ' Nothing check matters because the container is only created when the designer adds a
        ' component that needs it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form still frees its handle and child controls even when
        ' there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because it is declared WithEvents, handlers can attach with Handles clauses. Its DoWork
    ''' handler runs off the UI thread, so any work there must not touch controls directly; results
    ''' belong in RunWorkerCompleted or ProgressChanged.
    ''' </summary>
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' The bar manager owns Bar3 and the large button items declared below. The four dock controls
    ''' that follow are the edges of the form where its bars can dock.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAnular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A marquee progress bar animates without a position value, so it fits work whose length is
    ''' unknown, such as a background load.
    ''' </summary>
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A LookUpEdit shows display text while EditValue holds the key column value. Code reading the
    ''' selected month must use EditValue, not Text.
    ''' </summary>
    Friend WithEvents cboMesesCC As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' SpinEdit exposes its number as a Decimal through Value and EditValue, so using it as a year
    ''' needs an explicit conversion.
    ''' </summary>
    Friend WithEvents txtAnio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' The grid control only hosts gvPrincipal. Row and cell data is read through the view, and the
    ''' GridColumn fields below belong to that view.
    ''' </summary>
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository check edits are shared editor settings that grid columns can use for in-cell
    ''' editing. They are not standalone controls placed on the form.
    ''' </summary>
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' Arc scales, range bars, image indicators and label components are elements inside a gauge
    ''' rather than separate controls. Only the first two gauges have these elements declared as
    ''' fields.
    ''' </summary>
    Friend WithEvents GaugeControl1 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge1 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Friend WithEvents ImageIndicatorComponent1 As DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent
    Friend WithEvents LabelComponent1 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent2 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents ArcScaleRangeBarComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Friend WithEvents ArcScaleComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Friend WithEvents ArcScaleRangeBarComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Friend WithEvents ArcScaleComponent2 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Friend WithEvents LabelComponent4 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent3 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent5 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent6 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent7 As DevExpress.XtraGauges.Win.Base.LabelComponent
    ''' <summary>
    ''' Each tab page declared after this one is paired, in declaration order, with its own gauge
    ''' control and circular gauge.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageGlobal As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMCH As System.Windows.Forms.TabPage
    Friend WithEvents GaugeControl2 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge2 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Friend WithEvents ImageIndicatorComponent2 As DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent
    Friend WithEvents LabelComponent8 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent9 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent10 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent11 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent12 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents LabelComponent13 As DevExpress.XtraGauges.Win.Base.LabelComponent
    Friend WithEvents ArcScaleRangeBarComponent3 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Friend WithEvents ArcScaleComponent3 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Friend WithEvents ArcScaleRangeBarComponent4 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent
    Friend WithEvents ArcScaleComponent4 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Friend WithEvents TabPageFINA As System.Windows.Forms.TabPage
    Friend WithEvents GaugeControl3 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge3 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Friend WithEvents TabPageEXIT As System.Windows.Forms.TabPage
    Friend WithEvents GaugeControl4 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge4 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Friend WithEvents TabPageMILK As System.Windows.Forms.TabPage
    Friend WithEvents GaugeControl5 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge5 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Friend WithEvents TabPageBLUES As System.Windows.Forms.TabPage
    Friend WithEvents GaugeControl6 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge6 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Friend WithEvents TabPageGALVINOR As System.Windows.Forms.TabPage
    Friend WithEvents GaugeControl7 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents CircularGauge7 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge

#Region "Inicializar Formulario"

    ''' <summary>
    ''' The table is created together with the form, so it is never Nothing. It can serve as shared
    ''' state between the background worker and the UI, which means it should only be read after the
    ''' worker finishes.
    ''' </summary>
    Private TB As New DataTable
    ''' <summary>
    ''' Starts as Nothing until some code assigns a message.
    ''' </summary>
    Private msg_error As String
    ''' <summary>
    ''' A single business-logic instance is created with the form and lives as long as the form
    ''' does.
    ''' </summary>
    Private BL As New TelviZo.BusinessLogic.Venta_BL

    ''' <summary>
    ''' InitializeComponent must come first. Before it runs, every control field is Nothing, and any
    ''' added initialisation placed ahead of it would fail when it touched a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region
End Class
