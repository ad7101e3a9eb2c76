Partial Class AnalisisVentas
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnalisisVentas))
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel2 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel2 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim SplineSeriesView2 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel1 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim SplineSeriesView1 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim PointSeriesLabel3 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim SplineSeriesView3 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.btnGuardaPlantilla = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnVerPlantillas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLista2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboCanal = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSucursal = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSucursal1 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cboLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboTemporada = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMarca = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFiltro = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.cboClientes = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colVendedorNuevo = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colTemporada = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField9 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colModelo = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField11 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField14 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField15 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField16 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField17 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCantidad = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField13 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField18 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField19 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField20 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCajas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colBotellas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField8 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField10 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colNumeroDocumento = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.ColNumeroSerie = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCodigoBarras = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colImporteSubtotal = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colImporteImpuesto = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCodigoPadre = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPorcDescuento = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCanal = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colVendedorAntiguo = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField7 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField12 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField22 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField23 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colTM = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField24 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField25 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField26 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField27 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField28 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField29 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField30 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField31 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField32 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField33 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField35 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField36 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField37 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField34 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField38 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.ccVentasMensuales = New DevExpress.XtraCharts.ChartControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboCanal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.ccVentasMensuales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Blue"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnImprimir, Me.btnActualizar, Me.beProgreso})
        Me.BarManager1.MaxItemId = 85
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.BarAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.BarAppearance.Normal.Options.UseFont = True
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 76
        Me.btnExportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnActualizar.Id = 83
        Me.btnActualizar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir [F6]"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnImprimir.Id = 81
        Me.btnImprimir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImprimir.LargeGlyph = CType(resources.GetObject("btnImprimir.LargeGlyph"), System.Drawing.Image)
        Me.btnImprimir.Name = "btnImprimir"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.beProgreso.Caption = "BarEditItem1"
        Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgreso.Id = 84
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
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 74
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Options.UseFont = True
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(1223, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 432)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1223, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 432)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1223, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 432)
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController2
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel2)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(1200, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(23, 432)
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.DockPanel2.ID = New System.Guid("2e62dc3d-24c1-4b06-8505-5baeec4b268f")
        Me.DockPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ShowAutoHideButton = False
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel2.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.SavedIndex = 0
        Me.DockPanel2.Size = New System.Drawing.Size(200, 432)
        Me.DockPanel2.Text = "Plantillas"
        Me.DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(3, 29)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(194, 400)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.navLista2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.btnGuardaPlantilla, Me.btnVerPlantillas})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.LookAndFeel.SkinName = "Blue"
        Me.NavBarControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 194
        Me.NavBarControl1.Size = New System.Drawing.Size(194, 400)
        Me.NavBarControl1.TabIndex = 225
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Operaciones"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.btnGuardaPlantilla), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnVerPlantillas)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'btnGuardaPlantilla
        '
        Me.btnGuardaPlantilla.Caption = "Guadar"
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
        'BarAndDockingController2
        '
        Me.BarAndDockingController2.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController2.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController2.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController2.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Caption = "Analisis de Ventas"
        Me.BarStaticItem1.Glyph = CType(resources.GetObject("BarStaticItem1.Glyph"), System.Drawing.Image)
        Me.BarStaticItem1.Id = 77
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.cboCanal)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.cboSucursal)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.cboSucursal1)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.cboLinea)
        Me.GroupControl1.Controls.Add(Me.rgFiltro)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.cboCategoria)
        Me.GroupControl1.Controls.Add(Me.cboTemporada)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.cboMarca)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.txtFiltro)
        Me.GroupControl1.Controls.Add(Me.CheckEdit1)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.cboClientes)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1202, 125)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "GroupControl1"
        '
        'cboCanal
        '
        Me.cboCanal.EditValue = ""
        Me.cboCanal.EnterMoveNextControl = True
        Me.cboCanal.Location = New System.Drawing.Point(339, 35)
        Me.cboCanal.Margin = New System.Windows.Forms.Padding(2)
        Me.cboCanal.MenuManager = Me.BarManager1
        Me.cboCanal.Name = "cboCanal"
        Me.cboCanal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboCanal.Properties.Appearance.Options.UseFont = True
        Me.cboCanal.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboCanal.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboCanal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCanal.Properties.DisplayMember = "canal"
        Me.cboCanal.Properties.LookAndFeel.SkinName = "Blue"
        Me.cboCanal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCanal.Properties.NullText = " [ Todos los Canales ]"
        Me.cboCanal.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
        Me.cboCanal.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
        Me.cboCanal.Properties.SelectAllItemCaption = " [ Todos los Canales ]"
        Me.cboCanal.Properties.ShowButtons = False
        Me.cboCanal.Properties.ShowPopupCloseButton = False
        Me.cboCanal.Properties.ValueMember = "idcanal"
        Me.cboCanal.Size = New System.Drawing.Size(186, 22)
        Me.cboCanal.TabIndex = 329
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl10.Location = New System.Drawing.Point(282, 40)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl10.TabIndex = 328
        Me.LabelControl10.Text = "Canal :"
        '
        'cboSucursal
        '
        Me.cboSucursal.EditValue = ""
        Me.cboSucursal.EnterMoveNextControl = True
        Me.cboSucursal.Location = New System.Drawing.Point(85, 35)
        Me.cboSucursal.Margin = New System.Windows.Forms.Padding(2)
        Me.cboSucursal.MenuManager = Me.BarManager1
        Me.cboSucursal.Name = "cboSucursal"
        Me.cboSucursal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboSucursal.Properties.Appearance.Options.UseFont = True
        Me.cboSucursal.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboSucursal.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSucursal.Properties.DisplayMember = "sucursal"
        Me.cboSucursal.Properties.LookAndFeel.SkinName = "Blue"
        Me.cboSucursal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboSucursal.Properties.NullText = " [ Todas las Sucursales ]"
        Me.cboSucursal.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
        Me.cboSucursal.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
        Me.cboSucursal.Properties.SelectAllItemCaption = " [ Todas las Sucursales ]"
        Me.cboSucursal.Properties.ShowButtons = False
        Me.cboSucursal.Properties.ShowPopupCloseButton = False
        Me.cboSucursal.Properties.ValueMember = "idsucursal"
        Me.cboSucursal.Size = New System.Drawing.Size(186, 22)
        Me.cboSucursal.TabIndex = 327
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl9.Location = New System.Drawing.Point(23, 40)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl9.TabIndex = 326
        Me.LabelControl9.Text = "Sucursal :"
        '
        'cboSucursal1
        '
        Me.cboSucursal1.ActivaLimpiarSinBusqueda = False
        Me.cboSucursal1.Agregar = False
        Me.cboSucursal1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboSucursal1.Appearance.Options.UseFont = True
        Me.cboSucursal1.CargarTodo = True
        Me.cboSucursal1.Codigo = Nothing
        Me.cboSucursal1.Descripcion = Nothing
        Me.cboSucursal1.Editar = False
        Me.cboSucursal1.Filtro = Nothing
        Me.cboSucursal1.Flag_Masivo = False
        Me.cboSucursal1.Flag_Sede_Central = False
        Me.cboSucursal1.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboSucursal1.Location = New System.Drawing.Point(823, 91)
        Me.cboSucursal1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboSucursal1.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboSucursal1.Mostrar_Codigo = False
        Me.cboSucursal1.Name = "cboSucursal1"
        Me.cboSucursal1.Siguiente_Control = True
        Me.cboSucursal1.Size = New System.Drawing.Size(186, 22)
        Me.cboSucursal1.TabIndex = 325
        Me.cboSucursal1.Tabla = Nothing
        Me.cboSucursal1.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Sucursal
        Me.cboSucursal1.VerRegistro = False
        Me.cboSucursal1.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(867, 9)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl8.TabIndex = 286
        Me.LabelControl8.Text = "Linea :"
        '
        'cboLinea
        '
        Me.cboLinea.EnterMoveNextControl = True
        Me.cboLinea.Location = New System.Drawing.Point(913, 7)
        Me.cboLinea.Name = "cboLinea"
        Me.cboLinea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLinea.Properties.Appearance.Options.UseFont = True
        Me.cboLinea.Properties.Appearance.Options.UseTextOptions = True
        Me.cboLinea.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboLinea.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLinea.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboLinea.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboLinea.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboLinea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_linea", "codigo_linea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("linea", "linea")})
        Me.cboLinea.Properties.DisplayMember = "linea"
        Me.cboLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cboLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboLinea.Properties.NullText = " [ Todas las Lineas ]"
        Me.cboLinea.Properties.ShowFooter = False
        Me.cboLinea.Properties.ShowHeader = False
        Me.cboLinea.Properties.ValueMember = "idlinea"
        Me.cboLinea.Size = New System.Drawing.Size(186, 22)
        Me.cboLinea.TabIndex = 285
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(85, 91)
        Me.rgFiltro.MenuManager = Me.BarManager1
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ambos")})
        Me.rgFiltro.Size = New System.Drawing.Size(286, 22)
        Me.rgFiltro.TabIndex = 242
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl2.Location = New System.Drawing.Point(559, 9)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl2.TabIndex = 245
        Me.LabelControl2.Text = "Categorías :"
        '
        'cboCategoria
        '
        Me.cboCategoria.EnterMoveNextControl = True
        Me.cboCategoria.Location = New System.Drawing.Point(632, 7)
        Me.cboCategoria.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboCategoria.Name = "cboCategoria"
        Me.cboCategoria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboCategoria.Properties.Appearance.Options.UseFont = True
        Me.cboCategoria.Properties.Appearance.Options.UseTextOptions = True
        Me.cboCategoria.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboCategoria.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCategoria.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboCategoria.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboCategoria.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idcategoria", "idcategoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
        Me.cboCategoria.Properties.DisplayMember = "categoria"
        Me.cboCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cboCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCategoria.Properties.NullText = " [ Todas las Categorias ]"
        Me.cboCategoria.Properties.ShowFooter = False
        Me.cboCategoria.Properties.ShowHeader = False
        Me.cboCategoria.Properties.ValueMember = "idcategoria"
        Me.cboCategoria.Size = New System.Drawing.Size(186, 22)
        Me.cboCategoria.TabIndex = 237
        '
        'cboTemporada
        '
        Me.cboTemporada.ActivaLimpiarSinBusqueda = False
        Me.cboTemporada.Agregar = False
        Me.cboTemporada.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboTemporada.Appearance.Options.UseFont = True
        Me.cboTemporada.CargarTodo = True
        Me.cboTemporada.Codigo = Nothing
        Me.cboTemporada.Descripcion = Nothing
        Me.cboTemporada.Editar = False
        Me.cboTemporada.Filtro = "identificador='TEMPORADAS'"
        Me.cboTemporada.Flag_Masivo = False
        Me.cboTemporada.Flag_Sede_Central = False
        Me.cboTemporada.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTemporada.Location = New System.Drawing.Point(85, 7)
        Me.cboTemporada.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTemporada.Modulo = TelviZo.BusinessEntities.General.eModulo.Facturacion
        Me.cboTemporada.Mostrar_Codigo = False
        Me.cboTemporada.Name = "cboTemporada"
        Me.cboTemporada.Siguiente_Control = True
        Me.cboTemporada.Size = New System.Drawing.Size(186, 22)
        Me.cboTemporada.TabIndex = 239
        Me.cboTemporada.Tabla = Nothing
        Me.cboTemporada.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Temporadas
        Me.cboTemporada.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Location = New System.Drawing.Point(11, 9)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl4.TabIndex = 243
        Me.LabelControl4.Text = "Temporada :"
        '
        'cboMarca
        '
        Me.cboMarca.EditValue = ""
        Me.cboMarca.EnterMoveNextControl = True
        Me.cboMarca.Location = New System.Drawing.Point(357, 7)
        Me.cboMarca.Margin = New System.Windows.Forms.Padding(2)
        Me.cboMarca.MenuManager = Me.BarManager1
        Me.cboMarca.Name = "cboMarca"
        Me.cboMarca.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboMarca.Properties.Appearance.Options.UseFont = True
        Me.cboMarca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboMarca.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMarca.Properties.DisplayMember = "marca"
        Me.cboMarca.Properties.LookAndFeel.SkinName = "Blue"
        Me.cboMarca.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboMarca.Properties.NullText = " [ Todas las Marcas ]"
        Me.cboMarca.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
        Me.cboMarca.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
        Me.cboMarca.Properties.SelectAllItemCaption = " [ Todas las Marcas ]"
        Me.cboMarca.Properties.ShowButtons = False
        Me.cboMarca.Properties.ShowPopupCloseButton = False
        Me.cboMarca.Properties.ValueMember = "codigo_marca"
        Me.cboMarca.Size = New System.Drawing.Size(186, 22)
        Me.cboMarca.TabIndex = 240
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl3.Location = New System.Drawing.Point(300, 9)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl3.TabIndex = 244
        Me.LabelControl3.Text = "Marca :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl7.Location = New System.Drawing.Point(19, 66)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl7.TabIndex = 238
        Me.LabelControl7.Text = "Filtrar por :"
        '
        'txtFiltro
        '
        Me.txtFiltro.Location = New System.Drawing.Point(85, 63)
        Me.txtFiltro.MenuManager = Me.BarManager1
        Me.txtFiltro.Name = "txtFiltro"
        Me.txtFiltro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtFiltro.Properties.Appearance.Options.UseFont = True
        Me.txtFiltro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFiltro.Size = New System.Drawing.Size(280, 22)
        Me.txtFiltro.TabIndex = 241
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(421, 67)
        Me.CheckEdit1.MenuManager = Me.BarManager1
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Mostrar Totales por Fila"
        Me.CheckEdit1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.CheckEdit1.Size = New System.Drawing.Size(163, 22)
        Me.CheckEdit1.TabIndex = 228
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(385, 60)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(30, 29)
        Me.btnBuscar.TabIndex = 224
        '
        'cboClientes
        '
        Me.cboClientes.ActivaLimpiarSinBusqueda = False
        Me.cboClientes.Agregar = False
        Me.cboClientes.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboClientes.Appearance.Options.UseFont = True
        Me.cboClientes.CargarTodo = False
        Me.cboClientes.Codigo = Nothing
        Me.cboClientes.Descripcion = Nothing
        Me.cboClientes.Editar = False
        Me.cboClientes.Filtro = "a.tipo_persona=1"
        Me.cboClientes.Flag_Masivo = False
        Me.cboClientes.Flag_Sede_Central = False
        Me.cboClientes.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboClientes.Location = New System.Drawing.Point(594, 35)
        Me.cboClientes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboClientes.Modulo = TelviZo.BusinessEntities.General.eModulo.Facturacion
        Me.cboClientes.Mostrar_Codigo = False
        Me.cboClientes.Name = "cboClientes"
        Me.cboClientes.Siguiente_Control = True
        Me.cboClientes.Size = New System.Drawing.Size(287, 22)
        Me.cboClientes.TabIndex = 223
        Me.cboClientes.Tabla = Nothing
        Me.cboClientes.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Clientes__HDR
        Me.cboClientes.VerRegistro = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Location = New System.Drawing.Point(540, 40)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl1.TabIndex = 222
        Me.LabelControl1.Text = "Cliente :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl6.Location = New System.Drawing.Point(1060, 42)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl6.TabIndex = 221
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl5.Location = New System.Drawing.Point(904, 42)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(27, 16)
        Me.LabelControl5.TabIndex = 220
        Me.LabelControl5.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(1082, 35)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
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
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Size = New System.Drawing.Size(113, 22)
        Me.deFechaFin.TabIndex = 219
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(939, 35)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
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
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Size = New System.Drawing.Size(113, 22)
        Me.deFechaInicio.TabIndex = 218
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-159, 267)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(50, 16)
        Me.cmdSalir.TabIndex = 8
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 125)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1202, 312)
        Me.XtraTabControl1.TabIndex = 13
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PivotGridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1197, 286)
        Me.XtraTabPage1.Text = "ANÁLISIS"
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Appearance.Cell.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.Cell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.CustomTotalCell.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.CustomTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.DataHeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.DataHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.Empty.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.Empty.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ExpandButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.ExpandButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValue.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.FieldValue.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FilterSeparator.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.FilterSeparator.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FocusedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Options.UseFont = True
        Me.PivotGridControl1.Appearance.Lines.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.Lines.Options.UseFont = True
        Me.PivotGridControl1.Appearance.RowHeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.RowHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.SelectedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.SelectedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.TotalCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseFont = True
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField2, Me.PivotGridField3, Me.colVendedorNuevo, Me.colTemporada, Me.PivotGridField9, Me.colModelo, Me.PivotGridField11, Me.PivotGridField1, Me.PivotGridField14, Me.PivotGridField15, Me.PivotGridField5, Me.PivotGridField6, Me.PivotGridField16, Me.PivotGridField17, Me.colCantidad, Me.PivotGridField13, Me.PivotGridField18, Me.PivotGridField19, Me.PivotGridField20, Me.colCajas, Me.colBotellas, Me.PivotGridField4, Me.PivotGridField8, Me.PivotGridField10, Me.colNumeroDocumento, Me.ColNumeroSerie, Me.colCodigoBarras, Me.colImporteSubtotal, Me.colImporteImpuesto, Me.colCodigoPadre, Me.colPorcDescuento, Me.colCanal, Me.colVendedorAntiguo, Me.PivotGridField7, Me.PivotGridField12, Me.PivotGridField21, Me.PivotGridField22, Me.PivotGridField23, Me.colTM, Me.PivotGridField24, Me.PivotGridField25, Me.PivotGridField26, Me.PivotGridField27, Me.PivotGridField28, Me.PivotGridField29, Me.PivotGridField30, Me.PivotGridField31, Me.PivotGridField32, Me.PivotGridField33, Me.PivotGridField35, Me.PivotGridField36, Me.PivotGridField37, Me.PivotGridField34, Me.PivotGridField38})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.LookAndFeel.SkinName = "Blue"
        Me.PivotGridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PivotGridControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsChartDataSource.FieldValuesProvideMode = DevExpress.XtraPivotGrid.PivotChartFieldValuesProvideMode.DisplayText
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
        Me.PivotGridControl1.OptionsPrint.PrintHorzLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintRowHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintVertLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsView.ShowButtonMode = DevExpress.XtraPivotGrid.PivotShowButtonModeEnum.ShowAlways
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotalHeader = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(1197, 286)
        Me.PivotGridControl1.TabIndex = 7
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField2.AreaIndex = 0
        Me.PivotGridField2.Caption = "Código"
        Me.PivotGridField2.FieldName = "codigo_producto"
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.Width = 111
        '
        'PivotGridField3
        '
        Me.PivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField3.AreaIndex = 1
        Me.PivotGridField3.Caption = "Descripción"
        Me.PivotGridField3.FieldName = "producto"
        Me.PivotGridField3.Name = "PivotGridField3"
        '
        'colVendedorNuevo
        '
        Me.colVendedorNuevo.AreaIndex = 0
        Me.colVendedorNuevo.Caption = "Vendedor"
        Me.colVendedorNuevo.FieldName = "vendedor"
        Me.colVendedorNuevo.Name = "colVendedorNuevo"
        '
        'colTemporada
        '
        Me.colTemporada.AreaIndex = 3
        Me.colTemporada.Caption = "Temporada"
        Me.colTemporada.FieldName = "temporada"
        Me.colTemporada.Name = "colTemporada"
        '
        'PivotGridField9
        '
        Me.PivotGridField9.AreaIndex = 2
        Me.PivotGridField9.Caption = "Marca"
        Me.PivotGridField9.FieldName = "marca"
        Me.PivotGridField9.Name = "PivotGridField9"
        '
        'colModelo
        '
        Me.colModelo.AreaIndex = 1
        Me.colModelo.Caption = "Modelo"
        Me.colModelo.FieldName = "modelo"
        Me.colModelo.Name = "colModelo"
        '
        'PivotGridField11
        '
        Me.PivotGridField11.AreaIndex = 4
        Me.PivotGridField11.Caption = "Sub Linea"
        Me.PivotGridField11.FieldName = "sublinea"
        Me.PivotGridField11.Name = "PivotGridField11"
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AreaIndex = 5
        Me.PivotGridField1.Caption = "Fecha"
        Me.PivotGridField1.CellFormat.FormatString = "d"
        Me.PivotGridField1.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.PivotGridField1.FieldName = "fecha_documento2"
        Me.PivotGridField1.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.[Date]
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.UnboundFieldName = "PivotGridField1"
        '
        'PivotGridField14
        '
        Me.PivotGridField14.AreaIndex = 6
        Me.PivotGridField14.Caption = "Día Semana"
        Me.PivotGridField14.FieldName = "fecha_documento2"
        Me.PivotGridField14.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateDayOfWeek
        Me.PivotGridField14.Name = "PivotGridField14"
        Me.PivotGridField14.UnboundFieldName = "PivotGridField14"
        '
        'PivotGridField15
        '
        Me.PivotGridField15.AreaIndex = 8
        Me.PivotGridField15.Caption = "Trimestre"
        Me.PivotGridField15.FieldName = "fecha_documento"
        Me.PivotGridField15.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateQuarter
        Me.PivotGridField15.Name = "PivotGridField15"
        Me.PivotGridField15.UnboundFieldName = "PivotGridField15"
        '
        'PivotGridField5
        '
        Me.PivotGridField5.AreaIndex = 11
        Me.PivotGridField5.Caption = "Categorias"
        Me.PivotGridField5.FieldName = "categoria"
        Me.PivotGridField5.Name = "PivotGridField5"
        '
        'PivotGridField6
        '
        Me.PivotGridField6.AreaIndex = 10
        Me.PivotGridField6.Caption = "Lineas"
        Me.PivotGridField6.FieldName = "linea"
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'PivotGridField16
        '
        Me.PivotGridField16.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField16.AreaIndex = 0
        Me.PivotGridField16.Caption = "Año"
        Me.PivotGridField16.FieldName = "fecha_documento2"
        Me.PivotGridField16.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.PivotGridField16.Name = "PivotGridField16"
        Me.PivotGridField16.UnboundFieldName = "PivotGridField16"
        '
        'PivotGridField17
        '
        Me.PivotGridField17.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField17.AreaIndex = 1
        Me.PivotGridField17.Caption = "Mes"
        Me.PivotGridField17.FieldName = "fecha_documento2"
        Me.PivotGridField17.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.PivotGridField17.Name = "PivotGridField17"
        Me.PivotGridField17.UnboundFieldName = "PivotGridField17"
        '
        'colCantidad
        '
        Me.colCantidad.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colCantidad.AreaIndex = 0
        Me.colCantidad.Caption = "Unidades"
        Me.colCantidad.CellFormat.FormatString = "n0"
        Me.colCantidad.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.GrandTotalCellFormat.FormatString = "n0"
        Me.colCantidad.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.TotalCellFormat.FormatString = "n0"
        Me.colCantidad.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.TotalValueFormat.FormatString = "n0"
        Me.colCantidad.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.ValueFormat.FormatString = "n0"
        Me.colCantidad.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField13
        '
        Me.PivotGridField13.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField13.AreaIndex = 1
        Me.PivotGridField13.Caption = "Importe Total"
        Me.PivotGridField13.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField13.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField13.FieldName = "importe_total"
        Me.PivotGridField13.GrandTotalCellFormat.FormatString = "n"
        Me.PivotGridField13.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField13.Name = "PivotGridField13"
        Me.PivotGridField13.TotalCellFormat.FormatString = "n"
        Me.PivotGridField13.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField13.TotalValueFormat.FormatString = "n"
        Me.PivotGridField13.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField13.ValueFormat.FormatString = "n"
        Me.PivotGridField13.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField18
        '
        Me.PivotGridField18.AreaIndex = 13
        Me.PivotGridField18.Caption = "Cliente"
        Me.PivotGridField18.FieldName = "persona"
        Me.PivotGridField18.Name = "PivotGridField18"
        Me.PivotGridField18.Visible = False
        '
        'PivotGridField19
        '
        Me.PivotGridField19.AreaIndex = 9
        Me.PivotGridField19.Caption = "Documento"
        Me.PivotGridField19.EmptyValueText = "documento"
        Me.PivotGridField19.FieldName = "documento"
        Me.PivotGridField19.Name = "PivotGridField19"
        '
        'PivotGridField20
        '
        Me.PivotGridField20.AreaIndex = 7
        Me.PivotGridField20.Caption = "U.M."
        Me.PivotGridField20.FieldName = "unidad_medida"
        Me.PivotGridField20.Name = "PivotGridField20"
        '
        'colCajas
        '
        Me.colCajas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colCajas.AreaIndex = 1
        Me.colCajas.Caption = "Cajas"
        Me.colCajas.FieldName = "cajas"
        Me.colCajas.Name = "colCajas"
        Me.colCajas.Visible = False
        '
        'colBotellas
        '
        Me.colBotellas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colBotellas.AreaIndex = 1
        Me.colBotellas.Caption = "Botellas"
        Me.colBotellas.FieldName = "botellas"
        Me.colBotellas.Name = "colBotellas"
        Me.colBotellas.Visible = False
        '
        'PivotGridField4
        '
        Me.PivotGridField4.AreaIndex = 12
        Me.PivotGridField4.Caption = "Cliente"
        Me.PivotGridField4.FieldName = "persona"
        Me.PivotGridField4.Name = "PivotGridField4"
        '
        'PivotGridField8
        '
        Me.PivotGridField8.AreaIndex = 13
        Me.PivotGridField8.Caption = "Sucursal"
        Me.PivotGridField8.FieldName = "punto_emision"
        Me.PivotGridField8.Name = "PivotGridField8"
        '
        'PivotGridField10
        '
        Me.PivotGridField10.AreaIndex = 14
        Me.PivotGridField10.Caption = "Tipo Doc."
        Me.PivotGridField10.FieldName = "tipo_documento"
        Me.PivotGridField10.Name = "PivotGridField10"
        '
        'colNumeroDocumento
        '
        Me.colNumeroDocumento.AreaIndex = 15
        Me.colNumeroDocumento.Caption = "Nro Documento"
        Me.colNumeroDocumento.FieldName = "numero_documento"
        Me.colNumeroDocumento.Name = "colNumeroDocumento"
        '
        'ColNumeroSerie
        '
        Me.ColNumeroSerie.AreaIndex = 16
        Me.ColNumeroSerie.Caption = "Nro Serie"
        Me.ColNumeroSerie.FieldName = "numero_serie"
        Me.ColNumeroSerie.Name = "ColNumeroSerie"
        '
        'colCodigoBarras
        '
        Me.colCodigoBarras.AreaIndex = 17
        Me.colCodigoBarras.Caption = "Código Barras"
        Me.colCodigoBarras.Name = "colCodigoBarras"
        '
        'colImporteSubtotal
        '
        Me.colImporteSubtotal.AreaIndex = 18
        Me.colImporteSubtotal.Caption = "Importe Subtotal"
        Me.colImporteSubtotal.CellFormat.FormatString = "#,0.00"
        Me.colImporteSubtotal.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteSubtotal.FieldName = "importe_subtotal"
        Me.colImporteSubtotal.Name = "colImporteSubtotal"
        '
        'colImporteImpuesto
        '
        Me.colImporteImpuesto.AreaIndex = 19
        Me.colImporteImpuesto.Caption = "Importe Impuesto"
        Me.colImporteImpuesto.CellFormat.FormatString = "#,0.00"
        Me.colImporteImpuesto.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteImpuesto.FieldName = "importe_impuesto"
        Me.colImporteImpuesto.Name = "colImporteImpuesto"
        '
        'colCodigoPadre
        '
        Me.colCodigoPadre.AreaIndex = 20
        Me.colCodigoPadre.Caption = "Código Padre"
        Me.colCodigoPadre.FieldName = "codigo_padre"
        Me.colCodigoPadre.Name = "colCodigoPadre"
        '
        'colPorcDescuento
        '
        Me.colPorcDescuento.AreaIndex = 21
        Me.colPorcDescuento.Caption = "% Dscto"
        Me.colPorcDescuento.CellFormat.FormatString = "n"
        Me.colPorcDescuento.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcDescuento.FieldName = "porc_descuento"
        Me.colPorcDescuento.Name = "colPorcDescuento"
        '
        'colCanal
        '
        Me.colCanal.AreaIndex = 22
        Me.colCanal.Caption = "Canal"
        Me.colCanal.FieldName = "canal"
        Me.colCanal.Name = "colCanal"
        '
        'colVendedorAntiguo
        '
        Me.colVendedorAntiguo.AreaIndex = 23
        Me.colVendedorAntiguo.Caption = "Vendedor"
        Me.colVendedorAntiguo.FieldName = "vendedor_antiguo"
        Me.colVendedorAntiguo.Name = "colVendedorAntiguo"
        Me.colVendedorAntiguo.Visible = False
        '
        'PivotGridField7
        '
        Me.PivotGridField7.AreaIndex = 23
        Me.PivotGridField7.Caption = "Redondeo"
        Me.PivotGridField7.CellFormat.FormatString = "n"
        Me.PivotGridField7.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField7.FieldName = "redondeo"
        Me.PivotGridField7.Name = "PivotGridField7"
        '
        'PivotGridField12
        '
        Me.PivotGridField12.AreaIndex = 24
        Me.PivotGridField12.Caption = "Importe Inafecto"
        Me.PivotGridField12.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField12.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField12.FieldName = "importe_inafecto"
        Me.PivotGridField12.Name = "PivotGridField12"
        '
        'PivotGridField21
        '
        Me.PivotGridField21.AreaIndex = 25
        Me.PivotGridField21.Caption = "Costo Venta Unit"
        Me.PivotGridField21.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField21.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField21.FieldName = "costo_venta_unit"
        Me.PivotGridField21.Name = "PivotGridField21"
        '
        'PivotGridField22
        '
        Me.PivotGridField22.AreaIndex = 26
        Me.PivotGridField22.Caption = "P.U."
        Me.PivotGridField22.FieldName = "precio_unitario"
        Me.PivotGridField22.Name = "PivotGridField22"
        '
        'PivotGridField23
        '
        Me.PivotGridField23.AreaIndex = 27
        Me.PivotGridField23.Caption = "Descrip. Padre"
        Me.PivotGridField23.FieldName = "descripcion_padre"
        Me.PivotGridField23.Name = "PivotGridField23"
        '
        'colTM
        '
        Me.colTM.AreaIndex = 27
        Me.colTM.Caption = "TM"
        Me.colTM.CellFormat.FormatString = "#,0.00####"
        Me.colTM.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTM.FieldName = "tm"
        Me.colTM.Name = "colTM"
        Me.colTM.Visible = False
        '
        'PivotGridField24
        '
        Me.PivotGridField24.AreaIndex = 28
        Me.PivotGridField24.Caption = "Costo Venta"
        Me.PivotGridField24.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField24.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField24.FieldName = "costo_venta"
        Me.PivotGridField24.Name = "PivotGridField24"
        '
        'PivotGridField25
        '
        Me.PivotGridField25.AreaIndex = 29
        Me.PivotGridField25.Caption = "Forma Pago"
        Me.PivotGridField25.FieldName = "forma_pago"
        Me.PivotGridField25.Name = "PivotGridField25"
        Me.PivotGridField25.Visible = False
        '
        'PivotGridField26
        '
        Me.PivotGridField26.AreaIndex = 29
        Me.PivotGridField26.Caption = "Colección"
        Me.PivotGridField26.FieldName = "coleccion"
        Me.PivotGridField26.Name = "PivotGridField26"
        '
        'PivotGridField27
        '
        Me.PivotGridField27.AreaIndex = 30
        Me.PivotGridField27.Caption = "Tipo Prod."
        Me.PivotGridField27.FieldName = "tipo_producto"
        Me.PivotGridField27.Name = "PivotGridField27"
        '
        'PivotGridField28
        '
        Me.PivotGridField28.AreaIndex = 31
        Me.PivotGridField28.Caption = "Origen"
        Me.PivotGridField28.FieldName = "origen"
        Me.PivotGridField28.Name = "PivotGridField28"
        '
        'PivotGridField29
        '
        Me.PivotGridField29.AreaIndex = 33
        Me.PivotGridField29.Caption = "Días en TDA"
        Me.PivotGridField29.CellFormat.FormatString = "n0"
        Me.PivotGridField29.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField29.FieldName = "dias_antiguedad_tienda"
        Me.PivotGridField29.Name = "PivotGridField29"
        Me.PivotGridField29.SortBySummaryInfo.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Average
        Me.PivotGridField29.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.PivotGridField29.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Average
        Me.PivotGridField29.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField29.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField30
        '
        Me.PivotGridField30.AreaIndex = 34
        Me.PivotGridField30.Caption = "Tipo Compra"
        Me.PivotGridField30.FieldName = "tipo_compra"
        Me.PivotGridField30.Name = "PivotGridField30"
        '
        'PivotGridField31
        '
        Me.PivotGridField31.AreaIndex = 35
        Me.PivotGridField31.Caption = "Departamento"
        Me.PivotGridField31.FieldName = "departamento"
        Me.PivotGridField31.Name = "PivotGridField31"
        '
        'PivotGridField32
        '
        Me.PivotGridField32.AreaIndex = 36
        Me.PivotGridField32.Caption = "Provincia"
        Me.PivotGridField32.FieldName = "provincia"
        Me.PivotGridField32.Name = "PivotGridField32"
        '
        'PivotGridField33
        '
        Me.PivotGridField33.AreaIndex = 37
        Me.PivotGridField33.Caption = "Distrito"
        Me.PivotGridField33.FieldName = "distrito"
        Me.PivotGridField33.Name = "PivotGridField33"
        Me.PivotGridField33.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'PivotGridField35
        '
        Me.PivotGridField35.AreaIndex = 38
        Me.PivotGridField35.Caption = "Zona"
        Me.PivotGridField35.FieldName = "zona"
        Me.PivotGridField35.Name = "PivotGridField35"
        '
        'PivotGridField36
        '
        Me.PivotGridField36.AreaIndex = 39
        Me.PivotGridField36.Caption = "Area"
        Me.PivotGridField36.FieldName = "area"
        Me.PivotGridField36.Name = "PivotGridField36"
        '
        'PivotGridField37
        '
        Me.PivotGridField37.AreaIndex = 40
        Me.PivotGridField37.Caption = "Modulo"
        Me.PivotGridField37.FieldName = "modulo"
        Me.PivotGridField37.Name = "PivotGridField37"
        '
        'PivotGridField34
        '
        Me.PivotGridField34.AreaIndex = 41
        Me.PivotGridField34.Caption = "Código Compra"
        Me.PivotGridField34.FieldName = "codigo_compra"
        Me.PivotGridField34.Name = "PivotGridField34"
        '
        'PivotGridField38
        '
        Me.PivotGridField38.AreaIndex = 32
        Me.PivotGridField38.Caption = "Proveedor"
        Me.PivotGridField38.FieldName = "proveedor"
        Me.PivotGridField38.Name = "PivotGridField38"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ChartControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(1197, 286)
        Me.XtraTabPage2.Text = "GRÁFICO"
        '
        'ChartControl1
        '
        Me.ChartControl1.AppearanceNameSerializable = "Pastel Kit"
        Me.ChartControl1.DataSource = Me.PivotGridControl1
        XyDiagram2.AxisX.Label.Angle = 30
        XyDiagram2.AxisX.Title.Text = "Código Descripción"
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.Title.Text = "Unidades Importe Total"
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram2.EnableAxisXScrolling = True
        XyDiagram2.EnableAxisXZooming = True
        XyDiagram2.EnableAxisYScrolling = True
        XyDiagram2.EnableAxisYZooming = True
        Me.ChartControl1.Diagram = XyDiagram2
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.MaxHorizontalPercentage = 30.0R
        Me.ChartControl1.Location = New System.Drawing.Point(0, 0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesDataMember = "Series"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        SideBySideBarSeriesLabel2.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel2.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.[Default]
        Me.ChartControl1.SeriesTemplate.Label = SideBySideBarSeriesLabel2
        Me.ChartControl1.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.ChartControl1.Size = New System.Drawing.Size(1197, 286)
        Me.ChartControl1.TabIndex = 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.ccVentasMensuales)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.PageVisible = False
        Me.XtraTabPage3.Size = New System.Drawing.Size(1197, 286)
        Me.XtraTabPage3.Text = "VENTAS VS COMPRAS"
        '
        'ccVentasMensuales
        '
        Me.ccVentasMensuales.AppearanceNameSerializable = "Pastel Kit"
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ccVentasMensuales.Diagram = XyDiagram1
        Me.ccVentasMensuales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccVentasMensuales.Location = New System.Drawing.Point(0, 0)
        Me.ccVentasMensuales.Name = "ccVentasMensuales"
        PointSeriesLabel2.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series2.Label = PointSeriesLabel2
        Series2.Name = "Series 1"
        Series2.View = SplineSeriesView2
        PointSeriesLabel1.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series4.Label = PointSeriesLabel1
        Series4.Name = "Series 2"
        Series4.View = SplineSeriesView1
        Me.ccVentasMensuales.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2, Series4}
        PointSeriesLabel3.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ccVentasMensuales.SeriesTemplate.Label = PointSeriesLabel3
        Me.ccVentasMensuales.SeriesTemplate.View = SplineSeriesView3
        Me.ccVentasMensuales.Size = New System.Drawing.Size(1197, 286)
        Me.ccVentasMensuales.TabIndex = 0
        '
        'AnalisisVentas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1223, 466)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "AnalisisVentas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Análisis de Ventas"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboCanal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccVentasMensuales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
