Partial Class AvanceMeta
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AvanceMeta))
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAnio = New DevExpress.XtraEditors.SpinEdit()
        Me.cboMesesCC = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageGlobal = New System.Windows.Forms.TabPage()
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge1 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ImageIndicatorComponent1 = New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent()
        Me.LabelComponent1 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent2 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent4 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent5 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent6 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent7 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.ArcScaleRangeBarComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleRangeBarComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.TabPageMCH = New System.Windows.Forms.TabPage()
        Me.GaugeControl2 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge2 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ImageIndicatorComponent2 = New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent()
        Me.LabelComponent8 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent9 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent10 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent11 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent12 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent13 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.ArcScaleRangeBarComponent3 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent3 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleRangeBarComponent4 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent4 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.TabPageFINA = New System.Windows.Forms.TabPage()
        Me.GaugeControl3 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge3 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ImageIndicatorComponent3 = New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent()
        Me.LabelComponent14 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent15 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent16 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent17 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent18 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent19 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.ArcScaleRangeBarComponent5 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent5 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleRangeBarComponent6 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent6 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.TabPageEXIT = New System.Windows.Forms.TabPage()
        Me.GaugeControl4 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge4 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ImageIndicatorComponent4 = New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent()
        Me.LabelComponent20 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent21 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent22 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent23 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent24 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent25 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.ArcScaleRangeBarComponent7 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent7 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleRangeBarComponent8 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent8 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.TabPageMILK = New System.Windows.Forms.TabPage()
        Me.GaugeControl5 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge5 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ImageIndicatorComponent5 = New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent()
        Me.LabelComponent26 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent27 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent28 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent29 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent30 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent31 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.ArcScaleRangeBarComponent9 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent9 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleRangeBarComponent10 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent10 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.TabPageBLUES = New System.Windows.Forms.TabPage()
        Me.GaugeControl6 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge6 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ImageIndicatorComponent6 = New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent()
        Me.LabelComponent32 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent33 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent34 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent35 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent36 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent37 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.ArcScaleRangeBarComponent11 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent11 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleRangeBarComponent12 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent12 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.TabPageKORDA = New System.Windows.Forms.TabPage()
        Me.GaugeControl7 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge7 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ImageIndicatorComponent7 = New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent()
        Me.LabelComponent38 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent39 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent40 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent41 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent42 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.LabelComponent43 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.ArcScaleRangeBarComponent13 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent13 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleRangeBarComponent14 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.ArcScaleComponent14 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.LabelComponent3 = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtAnio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMesesCC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageGlobal.SuspendLayout()
        CType(Me.CircularGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageIndicatorComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMCH.SuspendLayout()
        CType(Me.CircularGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageIndicatorComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageFINA.SuspendLayout()
        CType(Me.CircularGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageIndicatorComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEXIT.SuspendLayout()
        CType(Me.CircularGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageIndicatorComponent4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMILK.SuspendLayout()
        CType(Me.CircularGauge5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageIndicatorComponent5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBLUES.SuspendLayout()
        CType(Me.CircularGauge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageIndicatorComponent6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageKORDA.SuspendLayout()
        CType(Me.CircularGauge7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageIndicatorComponent7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnEditar, Me.btnAnular, Me.btnEliminar, Me.btnExportar, Me.btnActualizar, Me.btnAuditoria, Me.btnSalir, Me.beProgreso})
        Me.BarManager1.MaxItemId = 9
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.BarAppearance.Normal.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 4
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 5
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgreso.Id = 8
        Me.beProgreso.Name = "beProgreso"
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.beProgreso.Width = 100
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 7
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1375, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 588)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1375, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 588)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1375, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 588)
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevo.Id = 0
        Me.btnNuevo.LargeGlyph = My.Resources.Resources.add3
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditar.Id = 1
        Me.btnEditar.LargeGlyph = My.Resources.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAnular
        '
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAnular.Id = 2
        Me.btnAnular.LargeGlyph = My.Resources.Resources.block2
        Me.btnAnular.Name = "btnAnular"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminar.Id = 3
        Me.btnEliminar.LargeGlyph = My.Resources.Resources.delete1
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = My.Resources.Resources.database_lock
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtAnio)
        Me.GroupControl1.Controls.Add(Me.cboMesesCC)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Location = New System.Drawing.Point(-1, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1479, 38)
        Me.GroupControl1.TabIndex = 8
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(27, 15)
        Me.LabelControl1.TabIndex = 231
        Me.LabelControl1.Text = "Año: "
        '
        'txtAnio
        '
        Me.txtAnio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAnio.Location = New System.Drawing.Point(44, 10)
        Me.txtAnio.MenuManager = Me.BarManager1
        Me.txtAnio.Name = "txtAnio"
        Me.txtAnio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtAnio.Size = New System.Drawing.Size(71, 20)
        Me.txtAnio.TabIndex = 230
        '
        'cboMesesCC
        '
        Me.cboMesesCC.Location = New System.Drawing.Point(158, 9)
        Me.cboMesesCC.MenuManager = Me.BarManager1
        Me.cboMesesCC.Name = "cboMesesCC"
        Me.cboMesesCC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboMesesCC.Properties.Appearance.Options.UseFont = True
        Me.cboMesesCC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMesesCC.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmes", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("mes", "Name2")})
        Me.cboMesesCC.Properties.DisplayMember = "mes"
        Me.cboMesesCC.Properties.NullText = ""
        Me.cboMesesCC.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboMesesCC.Properties.ShowFooter = False
        Me.cboMesesCC.Properties.ShowHeader = False
        Me.cboMesesCC.Properties.ShowLines = False
        Me.cboMesesCC.Properties.ValueMember = "idmes"
        Me.cboMesesCC.Size = New System.Drawing.Size(122, 22)
        Me.cboMesesCC.TabIndex = 229
        Me.cboMesesCC.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(128, 12)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(29, 15)
        Me.LabelControl5.TabIndex = 228
        Me.LabelControl5.Text = "Mes: "
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(286, 5)
        Me.btnBuscar.LookAndFeel.SkinName = "Blue"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 30)
        Me.btnBuscar.TabIndex = 3
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(-1, 37)
        Me.SplitContainerControl1.LookAndFeel.SkinName = "Blue"
        Me.SplitContainerControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gcPrincipal)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1479, 550)
        Me.SplitContainerControl1.SplitterPosition = 370
        Me.SplitContainerControl1.TabIndex = 14
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(370, 550)
        Me.gcPrincipal.TabIndex = 2
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn5, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4})
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowFooter = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Sucursal"
        Me.GridColumn5.FieldName = "sucursal"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Fecha"
        Me.GridColumn1.FieldName = "Fecha"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Importe"
        Me.GridColumn2.DisplayFormat.FormatString = "{0:#,###.00}"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "Importe"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Importe", "{0:#,0.00}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Meta"
        Me.GridColumn4.DisplayFormat.FormatString = "{0:#,###.00}"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "meta"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "meta", "{0:#,0.00}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'chkEstado
        '
        Me.chkEstado.AutoHeight = False
        Me.chkEstado.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.ValueChecked = "01"
        Me.chkEstado.ValueUnchecked = "02"
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageGlobal)
        Me.TabControl1.Controls.Add(Me.TabPageMCH)
        Me.TabControl1.Controls.Add(Me.TabPageFINA)
        Me.TabControl1.Controls.Add(Me.TabPageEXIT)
        Me.TabControl1.Controls.Add(Me.TabPageMILK)
        Me.TabControl1.Controls.Add(Me.TabPageBLUES)
        Me.TabControl1.Controls.Add(Me.TabPageKORDA)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1103, 550)
        Me.TabControl1.TabIndex = 15
        '
        'TabPageGlobal
        '
        Me.TabPageGlobal.Controls.Add(Me.GaugeControl1)
        Me.TabPageGlobal.Location = New System.Drawing.Point(4, 22)
        Me.TabPageGlobal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageGlobal.Name = "TabPageGlobal"
        Me.TabPageGlobal.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageGlobal.Size = New System.Drawing.Size(1095, 524)
        Me.TabPageGlobal.TabIndex = 0
        Me.TabPageGlobal.Text = "Global"
        Me.TabPageGlobal.UseVisualStyleBackColor = True
        '
        'GaugeControl1
        '
        Me.GaugeControl1.AutoLayout = False
        Me.GaugeControl1.ColorScheme.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeControl1.ColorScheme.TargetElements = CType(((DevExpress.XtraGauges.Win.TargetElement.Needle Or DevExpress.XtraGauges.Win.TargetElement.Tick) _
            Or DevExpress.XtraGauges.Win.TargetElement.Text), DevExpress.XtraGauges.Win.TargetElement)
        Me.GaugeControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge1})
        Me.GaugeControl1.Location = New System.Drawing.Point(3, 2)
        Me.GaugeControl1.Name = "GaugeControl1"
        Me.GaugeControl1.Size = New System.Drawing.Size(1089, 520)
        Me.GaugeControl1.TabIndex = 14
        '
        'CircularGauge1
        '
        Me.CircularGauge1.Bounds = New System.Drawing.Rectangle(10, 15, 940, 432)
        Me.CircularGauge1.Images.AddRange(New DevExpress.XtraGauges.Win.Base.ImageIndicatorComponent() {Me.ImageIndicatorComponent1})
        Me.CircularGauge1.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.LabelComponent1, Me.LabelComponent2, Me.LabelComponent4, Me.LabelComponent5, Me.LabelComponent6, Me.LabelComponent7})
        Me.CircularGauge1.Name = "CircularGauge1"
        Me.CircularGauge1.RangeBars.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent() {Me.ArcScaleRangeBarComponent1, Me.ArcScaleRangeBarComponent2})
        Me.CircularGauge1.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent1, Me.ArcScaleComponent2})
        Me.ImageIndicatorComponent1.Name = "circularGauge1_ImageIndicator1"
        Me.ImageIndicatorComponent1.Position = New DevExpress.XtraGauges.Core.Base.PointF2D(123.0!, 125.0!)
        InitializeComponentPart2()
        InitializeComponentPart3()
    End Sub

End Class
