Partial Class AnalisisCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnalisisCompra))
        Dim XYDiagram As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl3 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.btnGuardaPlantilla = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnVerPlantillas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLista2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navLista = New DevExpress.XtraNavBar.NavBarGroup()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.cboProveedores = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField7 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField8 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField9 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField10 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField11 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField12 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField13 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField14 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField15 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField16 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField18 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField19 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField20 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField17 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField22 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField23 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField24 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colProyecto = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField26 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField25 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField27 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField28 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField29 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField30 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField31 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField32 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField33 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField34 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField35 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField36 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField37 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField38 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField40 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField42 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField41 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField43 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField44 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField39 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField45 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField46 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField47 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField48 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField49 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField50 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField51 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField52 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField53 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField54 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField55 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField56 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField57 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField58 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField59 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GaugeControl2 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.CircularGauge2 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ArcScaleBackgroundLayerComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent()
        Me.ArcScaleComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleEffectLayerComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleEffectLayerComponent()
        Me.ArcScaleNeedleComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.ArcScaleSpindleCapComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.PivotGridField60 = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.CircularGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleBackgroundLayerComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleEffectLayerComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleSpindleCapComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XYDiagram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnActualizar, Me.BarLargeButtonItem2, Me.btnExportar, Me.beProgreso})
        Me.BarManager1.MaxItemId = 4
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem2)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 0
        Me.btnActualizar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 2
        Me.btnExportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.beProgreso.Caption = "BarEditItem1"
        Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgreso.Id = 3
        Me.beProgreso.Name = "beProgreso"
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.beProgreso.Width = 150
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarLargeButtonItem2.Caption = "Salir"
        Me.BarLargeButtonItem2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.BarLargeButtonItem2.Id = 1
        Me.BarLargeButtonItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarLargeButtonItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarLargeButtonItem2.LargeGlyph = My.Resources.Resources._next
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(925, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 357)
        Me.barDockControlBottom.Size = New System.Drawing.Size(925, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 357)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(925, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 357)
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel2)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(902, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(23, 357)
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.ID = New System.Guid("51feb7c0-a36b-4b76-ab93-4182108c5645")
        Me.DockPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ShowAutoHideButton = False
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(197, 200)
        Me.DockPanel2.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.SavedIndex = 0
        Me.DockPanel2.Size = New System.Drawing.Size(197, 358)
        Me.DockPanel2.Text = "Plantillas"
        Me.DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.NavBarControl3)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(189, 329)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'NavBarControl3
        '
        Me.NavBarControl3.ActiveGroup = Me.NavBarGroup4
        Me.NavBarControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl3.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup4, Me.navLista2})
        Me.NavBarControl3.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.btnGuardaPlantilla, Me.NavBarItem3, Me.btnVerPlantillas})
        Me.NavBarControl3.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl3.Name = "NavBarControl3"
        Me.NavBarControl3.OptionsNavPane.ExpandedWidth = 189
        Me.NavBarControl3.Size = New System.Drawing.Size(189, 329)
        Me.NavBarControl3.TabIndex = 17
        Me.NavBarControl3.Text = "NavBarControl3"
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Caption = "Operaciones"
        Me.NavBarGroup4.Expanded = True
        Me.NavBarGroup4.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.SmallIconsText
        Me.NavBarGroup4.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.btnGuardaPlantilla), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnVerPlantillas)})
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'btnGuardaPlantilla
        '
        Me.btnGuardaPlantilla.Caption = "Guardar"
        Me.btnGuardaPlantilla.Name = "btnGuardaPlantilla"
        Me.btnGuardaPlantilla.SmallImage = My.Resources.Resources.accept1
        '
        'btnVerPlantillas
        '
        Me.btnVerPlantillas.Caption = "Listar Plantillas"
        Me.btnVerPlantillas.Name = "btnVerPlantillas"
        Me.btnVerPlantillas.SmallImage = My.Resources.Resources.page_accept
        '
        'navLista2
        '
        Me.navLista2.Caption = "Lista"
        Me.navLista2.Expanded = True
        Me.navLista2.Name = "navLista2"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Caption = "NavBarItem3"
        Me.NavBarItem3.Name = "NavBarItem3"
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2})
        Me.NavBarControl2.Location = New System.Drawing.Point(701, 35)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 138
        Me.NavBarControl2.Size = New System.Drawing.Size(197, 208)
        Me.NavBarControl2.TabIndex = 1
        Me.NavBarControl2.Text = "NavBarControl2"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "NavBarGroup1"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "NavBarGroup2"
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 29)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(194, 241)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("f580b301-c3b8-4d0d-b1d5-03f903c3283a")
        Me.DockPanel1.Location = New System.Drawing.Point(698, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.Size = New System.Drawing.Size(200, 273)
        Me.DockPanel1.Text = "Plantillas"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup3
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup3, Me.navLista})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 194
        Me.NavBarControl1.Size = New System.Drawing.Size(194, 241)
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Caption = "Operaciones"
        Me.NavBarGroup3.Expanded = True
        Me.NavBarGroup3.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.SmallIconsText
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'navLista
        '
        Me.navLista.Caption = "Lista"
        Me.navLista.Expanded = True
        Me.navLista.Name = "navLista"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 1)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Blue"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(906, 357)
        Me.XtraTabControl1.TabIndex = 15
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.PivotGridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(901, 329)
        Me.XtraTabPage1.Text = "ANÁLISIS"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl1.Controls.Add(Me.CheckEdit1)
        Me.GroupControl1.Controls.Add(Me.cboProveedores)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Location = New System.Drawing.Point(1, 1)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(898, 33)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "GroupControl1"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(685, 7)
        Me.CheckEdit1.MenuManager = Me.BarManager1
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Mostrar Totales por Fila"
        Me.CheckEdit1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.CheckEdit1.Size = New System.Drawing.Size(163, 22)
        Me.CheckEdit1.TabIndex = 232
        '
        'cboProveedores
        '
        Me.cboProveedores.ActivaLimpiarSinBusqueda = False
        Me.cboProveedores.Agregar = False
        Me.cboProveedores.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboProveedores.Appearance.Options.UseFont = True
        Me.cboProveedores.CargarTodo = True
        Me.cboProveedores.Codigo = Nothing
        Me.cboProveedores.Descripcion = Nothing
        Me.cboProveedores.Editar = False
        Me.cboProveedores.Filtro = "a.tipo_persona=2"
        Me.cboProveedores.Flag_Masivo = False
        Me.cboProveedores.Flag_Sede_Central = False
        Me.cboProveedores.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedores.Location = New System.Drawing.Point(353, 5)
        Me.cboProveedores.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProveedores.Modulo = TelviZo.BusinessEntities.General.eModulo.None
        Me.cboProveedores.Mostrar_Codigo = False
        Me.cboProveedores.Name = "cboProveedores"
        Me.cboProveedores.Siguiente_Control = True
        Me.cboProveedores.Size = New System.Drawing.Size(287, 22)
        Me.cboProveedores.TabIndex = 231
        Me.cboProveedores.Tabla = Nothing
        Me.cboProveedores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacen_x_Sede
        Me.cboProveedores.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Location = New System.Drawing.Point(282, 7)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl4.TabIndex = 230
        Me.LabelControl4.Text = "Proveedor :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(156, 9)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(16, 15)
        Me.LabelControl6.TabIndex = 229
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(7, 9)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 15)
        Me.LabelControl5.TabIndex = 228
        Me.LabelControl5.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(176, 6)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFin.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Size = New System.Drawing.Size(90, 22)
        Me.deFechaFin.TabIndex = 2
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(36, 6)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 22)
        Me.deFechaInicio.TabIndex = 1
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(646, 2)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 29)
        Me.btnBuscar.TabIndex = 3
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.FilterHeaderArea.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.PivotGridControl1.Appearance.FilterHeaderArea.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField2, Me.PivotGridField3, Me.PivotGridField4, Me.PivotGridField5, Me.PivotGridField6, Me.PivotGridField7, Me.PivotGridField8, Me.PivotGridField9, Me.PivotGridField10, Me.PivotGridField11, Me.PivotGridField12, Me.PivotGridField13, Me.PivotGridField14, Me.PivotGridField15, Me.PivotGridField16, Me.PivotGridField18, Me.PivotGridField19, Me.PivotGridField20, Me.PivotGridField17, Me.PivotGridField21, Me.PivotGridField22, Me.PivotGridField23, Me.PivotGridField24, Me.colProyecto, Me.PivotGridField26, Me.PivotGridField25, Me.PivotGridField27, Me.PivotGridField28, Me.PivotGridField29, Me.PivotGridField30, Me.PivotGridField31, Me.PivotGridField32, Me.PivotGridField33, Me.PivotGridField34, Me.PivotGridField35, Me.PivotGridField36, Me.PivotGridField37, Me.PivotGridField38, Me.PivotGridField40, Me.PivotGridField42, Me.PivotGridField41, Me.PivotGridField43, Me.PivotGridField44, Me.PivotGridField39, Me.PivotGridField45, Me.PivotGridField46, Me.PivotGridField47, Me.PivotGridField48, Me.PivotGridField49, Me.PivotGridField50, Me.PivotGridField51, Me.PivotGridField52, Me.PivotGridField53, Me.PivotGridField54, Me.PivotGridField55, Me.PivotGridField56, Me.PivotGridField57, Me.PivotGridField58, Me.PivotGridField59, Me.PivotGridField60})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 35)
        Me.PivotGridControl1.LookAndFeel.SkinName = "Blue"
        Me.PivotGridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.HorizontalScrolling = DevExpress.XtraPivotGrid.PivotGridScrolling.Control
        Me.PivotGridControl1.OptionsChartDataSource.FieldValuesProvideMode = DevExpress.XtraPivotGrid.PivotChartFieldValuesProvideMode.Value
        Me.PivotGridControl1.OptionsChartDataSource.SelectionOnly = False
        Me.PivotGridControl1.OptionsMenu.EnableFieldValueMenu = False
        Me.PivotGridControl1.OptionsMenu.EnableHeaderAreaMenu = False
        Me.PivotGridControl1.OptionsMenu.EnableHeaderMenu = False
        Me.PivotGridControl1.OptionsPrint.MergeColumnFieldValues = False
        Me.PivotGridControl1.OptionsPrint.MergeRowFieldValues = False
        Me.PivotGridControl1.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintHeadersOnEveryPage = True
        Me.PivotGridControl1.OptionsView.ShowColumnGrandTotalHeader = False
        Me.PivotGridControl1.OptionsView.ShowColumnGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowColumnTotals = False
        Me.PivotGridControl1.OptionsView.ShowFilterSeparatorBar = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(899, 293)
        Me.PivotGridControl1.TabIndex = 9
        '
        'PivotGridField1
        '
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Caption = "N° OC"
        Me.PivotGridField1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField1.FieldName = "numero_orden"
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField2
        '
        Me.PivotGridField2.AreaIndex = 0
        Me.PivotGridField2.Caption = "N° SC"
        Me.PivotGridField2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField2.FieldName = "numero_solicitud"
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField3
        '
        Me.PivotGridField3.AreaIndex = 1
        Me.PivotGridField3.Caption = "N° PF"
        Me.PivotGridField3.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField3.FieldName = "numero_proforma"
        Me.PivotGridField3.Name = "PivotGridField3"
        Me.PivotGridField3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField4
        '
        Me.PivotGridField4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField4.AreaIndex = 1
        Me.PivotGridField4.Caption = "Cod. Producto"
        Me.PivotGridField4.FieldName = "codigo_producto"
        Me.PivotGridField4.Name = "PivotGridField4"
        Me.PivotGridField4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField5
        '
        Me.PivotGridField5.AreaIndex = 2
        Me.PivotGridField5.Caption = "Descripción"
        Me.PivotGridField5.FieldName = "descripcion_articulo"
        Me.PivotGridField5.Name = "PivotGridField5"
        Me.PivotGridField5.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField6
        '
        Me.PivotGridField6.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField6.AreaIndex = 1
        Me.PivotGridField6.Caption = "P.U."
        Me.PivotGridField6.CellFormat.FormatString = "n4"
        Me.PivotGridField6.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField6.FieldName = "precio_unitario"
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'PivotGridField7
        '
        Me.PivotGridField7.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField7.AreaIndex = 0
        Me.PivotGridField7.Caption = "Cantidad OC"
        Me.PivotGridField7.CellFormat.FormatString = "n4"
        Me.PivotGridField7.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField7.FieldName = "cantidad"
        Me.PivotGridField7.Name = "PivotGridField7"
        '
        'PivotGridField8
        '
        Me.PivotGridField8.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField8.AreaIndex = 3
        Me.PivotGridField8.Caption = "Precio Total"
        Me.PivotGridField8.CellFormat.FormatString = "n2"
        Me.PivotGridField8.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField8.FieldName = "precio_total"
        Me.PivotGridField8.Name = "PivotGridField8"
        Me.PivotGridField8.Width = 101
        '
        'PivotGridField9
        '
        Me.PivotGridField9.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField9.AreaIndex = 2
        Me.PivotGridField9.Caption = "% Dscto"
        Me.PivotGridField9.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField9.FieldName = "porc_descuento"
        Me.PivotGridField9.Name = "PivotGridField9"
        '
        'PivotGridField10
        '
        Me.PivotGridField10.AreaIndex = 13
        Me.PivotGridField10.Caption = "Forma Pago"
        Me.PivotGridField10.FieldName = "forma_pago"
        Me.PivotGridField10.Name = "PivotGridField10"
        Me.PivotGridField10.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField11
        '
        Me.PivotGridField11.AreaIndex = 4
        Me.PivotGridField11.Caption = "Cond. Pago"
        Me.PivotGridField11.FieldName = "condicion_pago"
        Me.PivotGridField11.Name = "PivotGridField11"
        Me.PivotGridField11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField12
        '
        Me.PivotGridField12.AreaIndex = 3
        Me.PivotGridField12.Caption = "Observación OC"
        Me.PivotGridField12.FieldName = "observacion"
        Me.PivotGridField12.Name = "PivotGridField12"
        Me.PivotGridField12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField13
        '
        Me.PivotGridField13.AreaIndex = 27
        Me.PivotGridField13.Caption = "Estado OC"
        Me.PivotGridField13.FieldName = "estado"
        Me.PivotGridField13.Name = "PivotGridField13"
        Me.PivotGridField13.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField14
        '
        Me.PivotGridField14.AreaIndex = 5
        Me.PivotGridField14.Caption = "Fecha Emi. OC"
        Me.PivotGridField14.CellFormat.FormatString = "d"
        Me.PivotGridField14.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.PivotGridField14.FieldName = "fecha_emision"
        Me.PivotGridField14.Name = "PivotGridField14"
        Me.PivotGridField14.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField15
        '
        Me.PivotGridField15.AreaIndex = 17
        Me.PivotGridField15.Caption = "Fecha Entrega OC"
        Me.PivotGridField15.CellFormat.FormatString = "d"
        Me.PivotGridField15.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.PivotGridField15.FieldName = "fecha_entrega"
        Me.PivotGridField15.Name = "PivotGridField15"
        '
        'PivotGridField16
        '
        Me.PivotGridField16.AreaIndex = 7
        Me.PivotGridField16.Caption = "Centro de Costo"
        Me.PivotGridField16.FieldName = "centro_costo"
        Me.PivotGridField16.Name = "PivotGridField16"
        Me.PivotGridField16.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField18
        '
        Me.PivotGridField18.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField18.AreaIndex = 0
        Me.PivotGridField18.Caption = "Almacén"
        Me.PivotGridField18.FieldName = "almacen"
        Me.PivotGridField18.Name = "PivotGridField18"
        Me.PivotGridField18.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField19
        '
        Me.PivotGridField19.AreaIndex = 16
        Me.PivotGridField19.Caption = "Alm. Abreviado"
        Me.PivotGridField19.FieldName = "almacen_abreviado"
        Me.PivotGridField19.Name = "PivotGridField19"
        Me.PivotGridField19.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField20
        '
        Me.PivotGridField20.AreaIndex = 8
        Me.PivotGridField20.Caption = "Proveedor"
        Me.PivotGridField20.FieldName = "persona"
        Me.PivotGridField20.Name = "PivotGridField20"
        Me.PivotGridField20.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField17
        '
        Me.PivotGridField17.AreaIndex = 12
        Me.PivotGridField17.Caption = "T.C."
        Me.PivotGridField17.FieldName = "tipo_cambio"
        Me.PivotGridField17.Name = "PivotGridField17"
        Me.PivotGridField17.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField21
        '
        Me.PivotGridField21.AreaIndex = 28
        Me.PivotGridField21.Caption = "Título"
        Me.PivotGridField21.FieldName = "titulo_uso"
        Me.PivotGridField21.Name = "PivotGridField21"
        Me.PivotGridField21.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField22
        '
        Me.PivotGridField22.AreaIndex = 11
        Me.PivotGridField22.Caption = "Area de Trabajo"
        Me.PivotGridField22.FieldName = "area_trabajo"
        Me.PivotGridField22.Name = "PivotGridField22"
        Me.PivotGridField22.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField23
        '
        Me.PivotGridField23.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField23.AreaIndex = 1
        Me.PivotGridField23.Caption = "Moneda"
        Me.PivotGridField23.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.PivotGridField23.FieldName = "moneda"
        Me.PivotGridField23.Name = "PivotGridField23"
        Me.PivotGridField23.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField24
        '
        Me.PivotGridField24.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField24.AreaIndex = 2
        Me.PivotGridField24.Caption = "U.M."
        Me.PivotGridField24.FieldName = "unidad_medida"
        Me.PivotGridField24.Name = "PivotGridField24"
        Me.PivotGridField24.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.PivotGridField24.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'colProyecto
        '
        Me.colProyecto.AreaIndex = 15
        Me.colProyecto.Caption = "Proyecto"
        Me.colProyecto.FieldName = "proyecto"
        Me.colProyecto.Name = "colProyecto"
        '
        'PivotGridField26
        '
        Me.PivotGridField26.AreaIndex = 14
        Me.PivotGridField26.Caption = "Aprobado Por"
        Me.PivotGridField26.FieldName = "aprobado_por"
        Me.PivotGridField26.Name = "PivotGridField26"
        '
        'PivotGridField25
        '
        Me.PivotGridField25.AreaIndex = 18
        Me.PivotGridField25.Caption = "Cantidad Atendida"
        Me.PivotGridField25.CellFormat.FormatString = "n4"
        Me.PivotGridField25.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField25.FieldName = "cantidad_atendida"
        Me.PivotGridField25.Name = "PivotGridField25"
        '
        'PivotGridField27
        '
        Me.PivotGridField27.AreaIndex = 38
        Me.PivotGridField27.Caption = "Usuario Creación"
        Me.PivotGridField27.FieldName = "usuario_creacion"
        Me.PivotGridField27.Name = "PivotGridField27"
        '
        'PivotGridField28
        '
        Me.PivotGridField28.AreaIndex = 20
        Me.PivotGridField28.Caption = "Maquinaria"
        Me.PivotGridField28.FieldName = "maquinaria"
        Me.PivotGridField28.Name = "PivotGridField28"
        '
        'PivotGridField29
        '
        Me.PivotGridField29.AreaIndex = 9
        Me.PivotGridField29.Caption = "Partida"
        Me.PivotGridField29.FieldName = "partida"
        Me.PivotGridField29.Name = "PivotGridField29"
        '
        'PivotGridField30
        '
        Me.PivotGridField30.AreaIndex = 21
        Me.PivotGridField30.Caption = "Categoria"
        Me.PivotGridField30.FieldName = "categoria"
        Me.PivotGridField30.Name = "PivotGridField30"
        '
        'PivotGridField31
        '
        Me.PivotGridField31.AreaIndex = 24
        Me.PivotGridField31.Caption = "Linea"
        Me.PivotGridField31.FieldName = "linea"
        Me.PivotGridField31.Name = "PivotGridField31"
        '
        'PivotGridField32
        '
        Me.PivotGridField32.AreaIndex = 10
        Me.PivotGridField32.Caption = "Partida Nombre"
        Me.PivotGridField32.FieldName = "partida_nombre"
        Me.PivotGridField32.Name = "PivotGridField32"
        '
        'PivotGridField33
        '
        Me.PivotGridField33.AreaIndex = 26
        Me.PivotGridField33.Caption = "Cant. por Atender "
        Me.PivotGridField33.CellFormat.FormatString = "n4"
        Me.PivotGridField33.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField33.FieldName = "cantidad_por_atender"
        Me.PivotGridField33.Name = "PivotGridField33"
        '
        'PivotGridField34
        '
        Me.PivotGridField34.AreaIndex = 29
        Me.PivotGridField34.Caption = "Parte Almacén"
        Me.PivotGridField34.FieldName = "parte_almacen"
        Me.PivotGridField34.Name = "PivotGridField34"
        Me.PivotGridField34.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        '
        'PivotGridField35
        '
        Me.PivotGridField35.AreaIndex = 30
        Me.PivotGridField35.Caption = "Descuento Global"
        Me.PivotGridField35.CellFormat.FormatString = "n2"
        Me.PivotGridField35.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField35.FieldName = "importe_descuento_global"
        Me.PivotGridField35.Name = "PivotGridField35"
        '
        'PivotGridField36
        '
        Me.PivotGridField36.AreaIndex = 32
        Me.PivotGridField36.Caption = "Marca"
        Me.PivotGridField36.FieldName = "marca"
        Me.PivotGridField36.Name = "PivotGridField36"
        '
        'PivotGridField37
        '
        Me.PivotGridField37.AreaIndex = 19
        Me.PivotGridField37.Caption = "Modelo"
        Me.PivotGridField37.FieldName = "modelo"
        Me.PivotGridField37.Name = "PivotGridField37"
        '
        'PivotGridField38
        '
        Me.PivotGridField38.AreaIndex = 31
        Me.PivotGridField38.Caption = "Generico"
        Me.PivotGridField38.FieldName = "generico"
        Me.PivotGridField38.Name = "PivotGridField38"
        '
        'PivotGridField40
        '
        Me.PivotGridField40.AreaIndex = 33
        Me.PivotGridField40.Caption = "Tipo Orden"
        Me.PivotGridField40.FieldName = "tipo_documento"
        Me.PivotGridField40.Name = "PivotGridField40"
        '
        'PivotGridField42
        '
        Me.PivotGridField42.AreaIndex = 34
        Me.PivotGridField42.Caption = "Fecha Aprob. OC"
        Me.PivotGridField42.FieldName = "fecha_aprobacion"
        Me.PivotGridField42.Name = "PivotGridField42"
        '
        'PivotGridField41
        '
        Me.PivotGridField41.AreaIndex = 36
        Me.PivotGridField41.Caption = "Nro Identidad"
        Me.PivotGridField41.FieldName = "numero_identidad"
        Me.PivotGridField41.Name = "PivotGridField41"
        '
        'PivotGridField43
        '
        Me.PivotGridField43.AreaIndex = 37
        Me.PivotGridField43.Caption = "Mes"
        Me.PivotGridField43.FieldName = "fecha_emision2"
        Me.PivotGridField43.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.PivotGridField43.Name = "PivotGridField43"
        Me.PivotGridField43.UnboundFieldName = "PivotGridField43"
        '
        'PivotGridField44
        '
        Me.PivotGridField44.AreaIndex = 25
        Me.PivotGridField44.Caption = "Sub Linea"
        Me.PivotGridField44.FieldName = "sublinea"
        Me.PivotGridField44.Name = "PivotGridField44"
        '
        'PivotGridField39
        '
        Me.PivotGridField39.AreaIndex = 6
        Me.PivotGridField39.Caption = "Fecha Emi. SC"
        Me.PivotGridField39.CellFormat.FormatString = "d"
        Me.PivotGridField39.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.PivotGridField39.FieldName = "fecha_emision_solicitud"
        Me.PivotGridField39.Name = "PivotGridField39"
        '
        'PivotGridField45
        '
        Me.PivotGridField45.AreaIndex = 35
        Me.PivotGridField45.Caption = "Fecha Aprob. SC"
        Me.PivotGridField45.FieldName = "fecha_aprobacion_solicitud"
        Me.PivotGridField45.Name = "PivotGridField45"
        '
        'PivotGridField46
        '
        Me.PivotGridField46.AreaIndex = 39
        Me.PivotGridField46.Caption = "Colección"
        Me.PivotGridField46.FieldName = "coleccion"
        Me.PivotGridField46.Name = "PivotGridField46"
        '
        'PivotGridField47
        '
        Me.PivotGridField47.AreaIndex = 40
        Me.PivotGridField47.Caption = "Origen"
        Me.PivotGridField47.FieldName = "origen"
        Me.PivotGridField47.Name = "PivotGridField47"
        '
        'PivotGridField48
        '
        Me.PivotGridField48.AreaIndex = 41
        Me.PivotGridField48.Caption = "Tipo Prod."
        Me.PivotGridField48.FieldName = "tipo_producto"
        Me.PivotGridField48.Name = "PivotGridField48"
        '
        'PivotGridField49
        '
        Me.PivotGridField49.AreaIndex = 42
        Me.PivotGridField49.Caption = "Procedencia"
        Me.PivotGridField49.FieldName = "local_exterior"
        Me.PivotGridField49.Name = "PivotGridField49"
        '
        'PivotGridField50
        '
        Me.PivotGridField50.AreaIndex = 43
        Me.PivotGridField50.Caption = "Tipo Distrib."
        Me.PivotGridField50.FieldName = "tipo_distribucion"
        Me.PivotGridField50.Name = "PivotGridField50"
        '
        'PivotGridField51
        '
        Me.PivotGridField51.AreaIndex = 44
        Me.PivotGridField51.Caption = "Temporada"
        Me.PivotGridField51.FieldName = "temporada"
        Me.PivotGridField51.Name = "PivotGridField51"
        '
        'PivotGridField52
        '
        Me.PivotGridField52.AreaIndex = 46
        Me.PivotGridField52.Caption = "Color"
        Me.PivotGridField52.FieldName = "color"
        Me.PivotGridField52.Name = "PivotGridField52"
        '
        'PivotGridField53
        '
        Me.PivotGridField53.AreaIndex = 47
        Me.PivotGridField53.Caption = "Padre"
        Me.PivotGridField53.FieldName = "codigo_padre"
        Me.PivotGridField53.Name = "PivotGridField53"
        '
        'PivotGridField54
        '
        Me.PivotGridField54.AreaIndex = 48
        Me.PivotGridField54.Caption = "Fecha Vencimiento"
        Me.PivotGridField54.FieldName = "fecha_vencimiento"
        Me.PivotGridField54.Name = "PivotGridField54"
        '
        'PivotGridField55
        '
        Me.PivotGridField55.AreaIndex = 49
        Me.PivotGridField55.Caption = "Enviado TORBETOR"
        Me.PivotGridField55.FieldName = "FLAG_ENVIADO_TORBETOR"
        Me.PivotGridField55.Name = "PivotGridField55"
        '
        'PivotGridField56
        '
        Me.PivotGridField56.AreaIndex = 50
        Me.PivotGridField56.Caption = "P.V.P."
        Me.PivotGridField56.FieldName = "pvp"
        Me.PivotGridField56.Name = "PivotGridField56"
        '
        'PivotGridField57
        '
        Me.PivotGridField57.AreaIndex = 51
        Me.PivotGridField57.Caption = "Descripción Padre"
        Me.PivotGridField57.FieldName = "desc_padre"
        Me.PivotGridField57.Name = "PivotGridField57"
        '
        'PivotGridField58
        '
        Me.PivotGridField58.AreaIndex = 22
        Me.PivotGridField58.Caption = "Subcategoria"
        Me.PivotGridField58.FieldName = "subcategoria"
        Me.PivotGridField58.Name = "PivotGridField58"
        '
        'PivotGridField59
        '
        Me.PivotGridField59.AreaIndex = 23
        Me.PivotGridField59.Caption = "Material"
        Me.PivotGridField59.FieldName = "material"
        Me.PivotGridField59.Name = "PivotGridField59"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GaugeControl2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage2.Controls.Add(Me.TextEdit3)
        Me.XtraTabPage2.Controls.Add(Me.TextEdit2)
        Me.XtraTabPage2.Controls.Add(Me.TextEdit1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(901, 329)
        Me.XtraTabPage2.Text = "INDICADORES"
        '
        'GaugeControl2
        '
        Me.GaugeControl2.AutoLayout = False
        Me.GaugeControl2.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.CircularGauge2})
        Me.GaugeControl2.Location = New System.Drawing.Point(415, 17)
        Me.GaugeControl2.Name = "GaugeControl2"
        Me.GaugeControl2.Size = New System.Drawing.Size(260, 256)
        Me.GaugeControl2.TabIndex = 7
        '
        'CircularGauge2
        '
        Me.CircularGauge2.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent() {Me.ArcScaleBackgroundLayerComponent2})
        Me.CircularGauge2.Bounds = New System.Drawing.Rectangle(6, 6, 248, 245)
        Me.CircularGauge2.EffectLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleEffectLayerComponent() {Me.ArcScaleEffectLayerComponent2})
        Me.CircularGauge2.Name = "CircularGauge2"
        Me.CircularGauge2.Needles.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent() {Me.ArcScaleNeedleComponent2})
        Me.CircularGauge2.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.ArcScaleComponent2})
        Me.CircularGauge2.SpindleCaps.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent() {Me.ArcScaleSpindleCapComponent2})
        '
        'ArcScaleBackgroundLayerComponent2
        '
        Me.ArcScaleBackgroundLayerComponent2.ArcScale = Me.ArcScaleComponent2
        Me.ArcScaleBackgroundLayerComponent2.Name = "bg1"
        Me.ArcScaleBackgroundLayerComponent2.ScaleCenterPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5!, 0.723!)
        Me.ArcScaleBackgroundLayerComponent2.ShapeType = DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType.CircularQuarter_BottomRight
        Me.ArcScaleBackgroundLayerComponent2.Size = New System.Drawing.SizeF(250.0!, 170.0!)
        Me.ArcScaleBackgroundLayerComponent2.ZOrder = 1000
        '
        'ArcScaleComponent2
        '
        Me.ArcScaleComponent2.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceTickmarkText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ArcScaleComponent2.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Black")
        Me.ArcScaleComponent2.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 165.0!)
        Me.ArcScaleComponent2.EndAngle = -1.0!
        Me.ArcScaleComponent2.MajorTickCount = 7
        Me.ArcScaleComponent2.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent2.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarSeventeen
        Me.ArcScaleComponent2.MajorTickmark.TextOffset = 20.0!
        Me.ArcScaleComponent2.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.TopDown
        Me.ArcScaleComponent2.MaxValue = 80.0!
        Me.ArcScaleComponent2.MinorTickCount = 4
        Me.ArcScaleComponent2.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.BarSixteen
        Me.ArcScaleComponent2.MinValue = 20.0!
        Me.ArcScaleComponent2.Name = "scale1"
        Me.ArcScaleComponent2.RadiusX = 78.0!
        Me.ArcScaleComponent2.RadiusY = 78.0!
        Me.ArcScaleComponent2.StartAngle = -179.0!
        Me.ArcScaleComponent2.Value = 20.0!
        '
        'ArcScaleEffectLayerComponent2
        '
        Me.ArcScaleEffectLayerComponent2.ArcScale = Me.ArcScaleComponent2
        Me.ArcScaleEffectLayerComponent2.Name = "effect1"
        Me.ArcScaleEffectLayerComponent2.Shader = New DevExpress.XtraGauges.Core.Drawing.OpacityShader("Opacity[0.5]")
        Me.ArcScaleEffectLayerComponent2.ShapeType = DevExpress.XtraGauges.Core.Model.EffectLayerShapeType.RoundWithOffsetQuarter_BottomRight
        Me.ArcScaleEffectLayerComponent2.Size = New System.Drawing.SizeF(222.0!, 100.0!)
        Me.ArcScaleEffectLayerComponent2.ZOrder = -1000
        '
        'ArcScaleNeedleComponent2
        '
        Me.ArcScaleNeedleComponent2.ArcScale = Me.ArcScaleComponent2
        Me.ArcScaleNeedleComponent2.Name = "needle1"
        Me.ArcScaleNeedleComponent2.ShapeType = DevExpress.XtraGauges.Core.Model.NeedleShapeType.CircularOneSide_1
        Me.ArcScaleNeedleComponent2.ZOrder = -50
        '
        'ArcScaleSpindleCapComponent2
        '
        Me.ArcScaleSpindleCapComponent2.ArcScale = Me.ArcScaleComponent2
        Me.ArcScaleSpindleCapComponent2.Name = "cap1"
        Me.ArcScaleSpindleCapComponent2.ShapeType = DevExpress.XtraGauges.Core.Model.SpindleCapShapeType.CircularFull
        Me.ArcScaleSpindleCapComponent2.Size = New System.Drawing.SizeF(35.0!, 35.0!)
        Me.ArcScaleSpindleCapComponent2.ZOrder = -100
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(75, 104)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(105, 17)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Total Compras :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(11, 73)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(169, 17)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Presupuesto Proyectado :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(25, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Presupuesto Asignado :"
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(186, 101)
        Me.TextEdit3.MenuManager = Me.BarManager1
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Size = New System.Drawing.Size(197, 24)
        Me.TextEdit3.TabIndex = 3
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(186, 70)
        Me.TextEdit2.MenuManager = Me.BarManager1
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Size = New System.Drawing.Size(197, 24)
        Me.TextEdit2.TabIndex = 2
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(186, 38)
        Me.TextEdit1.MenuManager = Me.BarManager1
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(197, 24)
        Me.TextEdit1.TabIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.ChartControl1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.PageVisible = False
        Me.XtraTabPage3.Size = New System.Drawing.Size(901, 329)
        Me.XtraTabPage3.Text = "GRÁFICO"
        '
        'ChartControl1
        '
        Me.ChartControl1.AppearanceNameSerializable = "Pastel Kit"
        Me.ChartControl1.DataSource = Me.PivotGridControl1
        XYDiagram.AxisX.Label.Angle = 45
        XYDiagram.AxisX.Reverse = True
        XYDiagram.AxisX.Title.Text = "N° OC Cod. Producto U.M."
        XYDiagram.AxisX.VisibleInPanesSerializable = "-1"
        XYDiagram.AxisY.Label.Angle = -45
        XYDiagram.AxisY.Label.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        XYDiagram.AxisY.Label.TextPattern = "{V:N2}"
        XYDiagram.AxisY.Title.Text = "Cantidad OC P.U. % Dscto Precio Total"
        XYDiagram.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XYDiagram
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.Direction = DevExpress.XtraCharts.LegendDirection.LeftToRight
        Me.ChartControl1.Legend.MaxHorizontalPercentage = 30.0R
        Me.ChartControl1.Location = New System.Drawing.Point(0, 0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesDataMember = "Series"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        SideBySideBarSeriesLabel.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.[Default]
        SideBySideBarSeriesLabel.TextPattern = "{V:N0}"
        Me.ChartControl1.SeriesTemplate.Label = SideBySideBarSeriesLabel
        Me.ChartControl1.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.ChartControl1.Size = New System.Drawing.Size(901, 329)
        Me.ChartControl1.TabIndex = 1
        '
        'PivotGridField60
        '
        Me.PivotGridField60.AreaIndex = 45
        Me.PivotGridField60.Caption = "Talla"
        Me.PivotGridField60.FieldName = "talla"
        Me.PivotGridField60.Name = "PivotGridField60"
        '
        'AnalisisCompra
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 391)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "AnalisisCompra"
        Me.Text = "Analisis de Compra"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.CircularGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleBackgroundLayerComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleEffectLayerComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleSpindleCapComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(XYDiagram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
