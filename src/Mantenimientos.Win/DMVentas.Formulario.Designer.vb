Partial Class DMVentas
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DMVentas))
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
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField66 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField48 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField9 = New DevExpress.XtraPivotGrid.PivotGridField()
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
        Me.colTemporada = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField8 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField10 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colNumeroDocumento = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.ColNumeroSerie = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colImporteSubtotal = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colImporteImpuesto = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCodigoPadre = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCanal = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField12 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField22 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMotivo = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField28 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField29 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField30 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField31 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField32 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField33 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField36 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField37 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField7 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField20 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField23 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField24 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField25 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField26 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField27 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField35 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField38 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField39 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField40 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField41 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField42 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField43 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField44 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField45 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField46 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField47 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField49 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField52 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField53 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField54 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField55 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField56 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField57 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField59 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField60 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField61 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField58 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField62 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField63 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField64 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField34 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField65 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.pvHora = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField67 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField69 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField50 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField51 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.txtFiltro = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDistrito2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProvincia2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDepartamento2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboCanal = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSucursal = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTemporadas = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboMarca = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PivotGridField68 = New DevExpress.XtraPivotGrid.PivotGridField()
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
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboCanal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1002, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 432)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1002, 34)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(1002, 0)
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
        Me.hideContainerRight.Location = New System.Drawing.Point(979, 0)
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
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel2.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.SavedIndex = 0
        Me.DockPanel2.Size = New System.Drawing.Size(200, 432)
        Me.DockPanel2.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Right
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
        Me.btnGuardaPlantilla.SmallImage = CType(resources.GetObject("btnGuardaPlantilla.SmallImage"), System.Drawing.Image)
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
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 189)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(973, 248)
        Me.XtraTabControl1.TabIndex = 13
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PivotGridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(968, 222)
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
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField66, Me.PivotGridField48, Me.PivotGridField2, Me.PivotGridField3, Me.PivotGridField9, Me.PivotGridField11, Me.PivotGridField1, Me.PivotGridField14, Me.PivotGridField15, Me.PivotGridField5, Me.PivotGridField6, Me.PivotGridField16, Me.PivotGridField17, Me.colCantidad, Me.PivotGridField13, Me.PivotGridField18, Me.PivotGridField19, Me.colTemporada, Me.PivotGridField8, Me.PivotGridField10, Me.colNumeroDocumento, Me.ColNumeroSerie, Me.colImporteSubtotal, Me.colImporteImpuesto, Me.colCodigoPadre, Me.colCanal, Me.PivotGridField12, Me.PivotGridField21, Me.PivotGridField22, Me.colMotivo, Me.PivotGridField28, Me.PivotGridField29, Me.PivotGridField30, Me.PivotGridField31, Me.PivotGridField32, Me.PivotGridField33, Me.PivotGridField36, Me.PivotGridField37, Me.PivotGridField4, Me.PivotGridField7, Me.PivotGridField20, Me.PivotGridField23, Me.PivotGridField24, Me.PivotGridField25, Me.PivotGridField26, Me.PivotGridField27, Me.PivotGridField35, Me.PivotGridField38, Me.PivotGridField39, Me.PivotGridField40, Me.PivotGridField41, Me.PivotGridField42, Me.PivotGridField43, Me.PivotGridField44, Me.PivotGridField45, Me.PivotGridField46, Me.PivotGridField47, Me.PivotGridField49, Me.PivotGridField52, Me.PivotGridField53, Me.PivotGridField54, Me.PivotGridField55, Me.PivotGridField56, Me.PivotGridField57, Me.PivotGridField59, Me.PivotGridField60, Me.PivotGridField61, Me.PivotGridField58, Me.PivotGridField62, Me.PivotGridField63, Me.PivotGridField64, Me.PivotGridField34, Me.PivotGridField65, Me.pvHora, Me.PivotGridField67, Me.PivotGridField69})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.LookAndFeel.SkinName = "Blue"
        Me.PivotGridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PivotGridControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.HorizontalScrolling = DevExpress.XtraPivotGrid.PivotGridScrolling.Control
        Me.PivotGridControl1.OptionsChartDataSource.FieldValuesProvideMode = DevExpress.XtraPivotGrid.PivotChartFieldValuesProvideMode.DisplayText
        Me.PivotGridControl1.OptionsChartDataSource.SelectionOnly = False
        Me.PivotGridControl1.OptionsPrint.MergeColumnFieldValues = False
        Me.PivotGridControl1.OptionsPrint.MergeRowFieldValues = False
        Me.PivotGridControl1.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintHeadersOnEveryPage = True
        Me.PivotGridControl1.OptionsPrint.PrintHorzLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintRowHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintUnusedFilterFields = False
        Me.PivotGridControl1.OptionsPrint.PrintVertLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsView.ShowButtonMode = DevExpress.XtraPivotGrid.PivotShowButtonModeEnum.ShowAlways
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotalHeader = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(968, 222)
        Me.PivotGridControl1.TabIndex = 7
        '
        'PivotGridField66
        '
        Me.PivotGridField66.AreaIndex = 5
        Me.PivotGridField66.Caption = "DNI"
        Me.PivotGridField66.FieldName = "DNI"
        Me.PivotGridField66.Name = "PivotGridField66"
        '
        'PivotGridField48
        '
        Me.PivotGridField48.AreaIndex = 37
        Me.PivotGridField48.Caption = "Vendedor"
        Me.PivotGridField48.FieldName = "vendedor"
        Me.PivotGridField48.Name = "PivotGridField48"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.AreaIndex = 26
        Me.PivotGridField2.Caption = "Código"
        Me.PivotGridField2.FieldName = "codigo_producto"
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.Width = 111
        '
        'PivotGridField3
        '
        Me.PivotGridField3.AreaIndex = 23
        Me.PivotGridField3.Caption = "Descripción"
        Me.PivotGridField3.FieldName = "producto"
        Me.PivotGridField3.Name = "PivotGridField3"
        '
        'PivotGridField9
        '
        Me.PivotGridField9.AreaIndex = 4
        Me.PivotGridField9.Caption = "Marca"
        Me.PivotGridField9.FieldName = "marca"
        Me.PivotGridField9.Name = "PivotGridField9"
        '
        'PivotGridField11
        '
        Me.PivotGridField11.AreaIndex = 11
        Me.PivotGridField11.Caption = "Sub Linea"
        Me.PivotGridField11.FieldName = "sublinea"
        Me.PivotGridField11.Name = "PivotGridField11"
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Caption = "Fecha"
        Me.PivotGridField1.CellFormat.FormatString = "d"
        Me.PivotGridField1.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.PivotGridField1.FieldName = "fecha_documento"
        Me.PivotGridField1.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.Date
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.UnboundFieldName = "PivotGridField1"
        '
        'PivotGridField14
        '
        Me.PivotGridField14.AreaIndex = 3
        Me.PivotGridField14.Caption = "Día Semana"
        Me.PivotGridField14.FieldName = "fecha_documento2"
        Me.PivotGridField14.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateDayOfWeek
        Me.PivotGridField14.Name = "PivotGridField14"
        Me.PivotGridField14.UnboundFieldName = "PivotGridField14"
        '
        'PivotGridField15
        '
        Me.PivotGridField15.AreaIndex = 6
        Me.PivotGridField15.Caption = "Trimestre"
        Me.PivotGridField15.FieldName = "fecha_documento"
        Me.PivotGridField15.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateQuarter
        Me.PivotGridField15.Name = "PivotGridField15"
        Me.PivotGridField15.UnboundFieldName = "PivotGridField15"
        '
        'PivotGridField5
        '
        Me.PivotGridField5.AreaIndex = 8
        Me.PivotGridField5.Caption = "Categorias"
        Me.PivotGridField5.FieldName = "categoria"
        Me.PivotGridField5.Name = "PivotGridField5"
        '
        'PivotGridField6
        '
        Me.PivotGridField6.AreaIndex = 12
        Me.PivotGridField6.Caption = "Lineas"
        Me.PivotGridField6.FieldName = "linea"
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'PivotGridField16
        '
        Me.PivotGridField16.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField16.AreaIndex = 0
        Me.PivotGridField16.Caption = "Año"
        Me.PivotGridField16.FieldName = "fecha_documento"
        Me.PivotGridField16.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.PivotGridField16.Name = "PivotGridField16"
        Me.PivotGridField16.UnboundFieldName = "PivotGridField16"
        '
        'PivotGridField17
        '
        Me.PivotGridField17.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField17.AreaIndex = 1
        Me.PivotGridField17.Caption = "Mes"
        Me.PivotGridField17.FieldName = "fecha_documento"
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
        Me.PivotGridField13.AreaIndex = 24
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
        Me.PivotGridField18.AreaIndex = 17
        Me.PivotGridField18.Caption = "Cliente"
        Me.PivotGridField18.FieldName = "persona"
        Me.PivotGridField18.Name = "PivotGridField18"
        '
        'PivotGridField19
        '
        Me.PivotGridField19.AreaIndex = 7
        Me.PivotGridField19.Caption = "Código Documento"
        Me.PivotGridField19.FieldName = "codigo_documento"
        Me.PivotGridField19.Name = "PivotGridField19"
        '
        'colTemporada
        '
        Me.colTemporada.AreaIndex = 27
        Me.colTemporada.Caption = "Temporada"
        Me.colTemporada.FieldName = "temporada"
        Me.colTemporada.Name = "colTemporada"
        '
        'PivotGridField8
        '
        Me.PivotGridField8.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField8.AreaIndex = 1
        Me.PivotGridField8.Caption = "Sucursal"
        Me.PivotGridField8.FieldName = "sucursal"
        Me.PivotGridField8.Name = "PivotGridField8"
        '
        'PivotGridField10
        '
        Me.PivotGridField10.AreaIndex = 13
        Me.PivotGridField10.Caption = "Tipo Doc."
        Me.PivotGridField10.FieldName = "tipo_doc"
        Me.PivotGridField10.Name = "PivotGridField10"
        '
        'colNumeroDocumento
        '
        Me.colNumeroDocumento.AreaIndex = 14
        Me.colNumeroDocumento.Caption = "Nro Documento"
        Me.colNumeroDocumento.FieldName = "numero_documento"
        Me.colNumeroDocumento.Name = "colNumeroDocumento"
        '
        'ColNumeroSerie
        '
        Me.ColNumeroSerie.AreaIndex = 15
        Me.ColNumeroSerie.Caption = "Nro Serie"
        Me.ColNumeroSerie.FieldName = "numero_serie"
        Me.ColNumeroSerie.Name = "ColNumeroSerie"
        '
        'colImporteSubtotal
        '
        Me.colImporteSubtotal.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colImporteSubtotal.AreaIndex = 1
        Me.colImporteSubtotal.Caption = "Importe Subtotal"
        Me.colImporteSubtotal.CellFormat.FormatString = "#,0.00"
        Me.colImporteSubtotal.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteSubtotal.FieldName = "importe_subtotal"
        Me.colImporteSubtotal.Name = "colImporteSubtotal"
        '
        'colImporteImpuesto
        '
        Me.colImporteImpuesto.AreaIndex = 16
        Me.colImporteImpuesto.Caption = "Importe Impuesto"
        Me.colImporteImpuesto.CellFormat.FormatString = "#,0.00"
        Me.colImporteImpuesto.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteImpuesto.FieldName = "importe_impuesto"
        Me.colImporteImpuesto.Name = "colImporteImpuesto"
        '
        'colCodigoPadre
        '
        Me.colCodigoPadre.AreaIndex = 18
        Me.colCodigoPadre.Caption = "Código Padre"
        Me.colCodigoPadre.FieldName = "codigo_padre"
        Me.colCodigoPadre.Name = "colCodigoPadre"
        '
        'colCanal
        '
        Me.colCanal.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.colCanal.AreaIndex = 0
        Me.colCanal.Caption = "Canal"
        Me.colCanal.FieldName = "canal"
        Me.colCanal.Name = "colCanal"
        '
        'PivotGridField12
        '
        Me.PivotGridField12.AreaIndex = 21
        Me.PivotGridField12.Caption = "Importe Descuento"
        Me.PivotGridField12.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField12.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField12.FieldName = "importe_descuento"
        Me.PivotGridField12.Name = "PivotGridField12"
        '
        'PivotGridField21
        '
        Me.PivotGridField21.AreaIndex = 16
        Me.PivotGridField21.Caption = "Costo Venta Unit"
        Me.PivotGridField21.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField21.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField21.FieldName = "costo_unitario_cocinado"
        Me.PivotGridField21.Name = "PivotGridField21"
        Me.PivotGridField21.Visible = False
        '
        'PivotGridField22
        '
        Me.PivotGridField22.AreaIndex = 19
        Me.PivotGridField22.Caption = "Costo Unitario"
        Me.PivotGridField22.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField22.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField22.FieldName = "costo_unitario"
        Me.PivotGridField22.Name = "PivotGridField22"
        '
        'colMotivo
        '
        Me.colMotivo.AreaIndex = 25
        Me.colMotivo.Caption = "Motivo"
        Me.colMotivo.FieldName = "motivo"
        Me.colMotivo.Name = "colMotivo"
        '
        'PivotGridField28
        '
        Me.PivotGridField28.AreaIndex = 28
        Me.PivotGridField28.Caption = "Origen"
        Me.PivotGridField28.FieldName = "origen"
        Me.PivotGridField28.Name = "PivotGridField28"
        '
        'PivotGridField29
        '
        Me.PivotGridField29.AreaIndex = 22
        Me.PivotGridField29.Caption = "Sucursal Marca"
        Me.PivotGridField29.FieldName = "sucursal_marca"
        Me.PivotGridField29.Name = "PivotGridField29"
        '
        'PivotGridField30
        '
        Me.PivotGridField30.AreaIndex = 21
        Me.PivotGridField30.Caption = "Flag Precio Imponible"
        Me.PivotGridField30.FieldName = "flag_precio_imponible"
        Me.PivotGridField30.Name = "PivotGridField30"
        Me.PivotGridField30.Visible = False
        '
        'PivotGridField31
        '
        Me.PivotGridField31.AreaIndex = 23
        Me.PivotGridField31.Caption = "Flag Nota Crédito"
        Me.PivotGridField31.FieldName = "flag_notacredito"
        Me.PivotGridField31.Name = "PivotGridField31"
        Me.PivotGridField31.Visible = False
        '
        'PivotGridField32
        '
        Me.PivotGridField32.AreaIndex = 19
        Me.PivotGridField32.Caption = "Factor"
        Me.PivotGridField32.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField32.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField32.FieldName = "factor"
        Me.PivotGridField32.Name = "PivotGridField32"
        Me.PivotGridField32.Visible = False
        '
        'PivotGridField33
        '
        Me.PivotGridField33.AreaIndex = 20
        Me.PivotGridField33.Caption = "% Dscto Cabecera"
        Me.PivotGridField33.CellFormat.FormatString = "0.0%"
        Me.PivotGridField33.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField33.FieldName = "porc_dscto_cabecera"
        Me.PivotGridField33.Name = "PivotGridField33"
        '
        'PivotGridField36
        '
        Me.PivotGridField36.AreaIndex = 20
        Me.PivotGridField36.Caption = "MIN SOLES"
        Me.PivotGridField36.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField36.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField36.FieldName = "MIN_SOLES"
        Me.PivotGridField36.Name = "PivotGridField36"
        Me.PivotGridField36.Visible = False
        '
        'PivotGridField37
        '
        Me.PivotGridField37.AreaIndex = 19
        Me.PivotGridField37.Caption = "MAX SOLES"
        Me.PivotGridField37.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField37.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField37.FieldName = "MAX_SOLES"
        Me.PivotGridField37.Name = "PivotGridField37"
        Me.PivotGridField37.Visible = False
        '
        'PivotGridField4
        '
        Me.PivotGridField4.AreaIndex = 29
        Me.PivotGridField4.Caption = "Colección"
        Me.PivotGridField4.FieldName = "coleccion"
        Me.PivotGridField4.Name = "PivotGridField4"
        '
        'PivotGridField7
        '
        Me.PivotGridField7.AreaIndex = 30
        Me.PivotGridField7.Caption = "Tipo Compra"
        Me.PivotGridField7.FieldName = "tipo_compra"
        Me.PivotGridField7.Name = "PivotGridField7"
        '
        'PivotGridField20
        '
        Me.PivotGridField20.AreaIndex = 31
        Me.PivotGridField20.Caption = "Tipo Producto"
        Me.PivotGridField20.FieldName = "tipo_producto"
        Me.PivotGridField20.Name = "PivotGridField20"
        '
        'PivotGridField23
        '
        Me.PivotGridField23.AreaIndex = 32
        Me.PivotGridField23.Caption = "Días en TDA"
        Me.PivotGridField23.CellFormat.FormatString = "n0"
        Me.PivotGridField23.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField23.FieldName = "dias_antiguedad_tienda"
        Me.PivotGridField23.KPIGraphic = DevExpress.XtraPivotGrid.PivotKPIGraphic.None
        Me.PivotGridField23.Name = "PivotGridField23"
        Me.PivotGridField23.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.PivotGridField23.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Average
        '
        'PivotGridField24
        '
        Me.PivotGridField24.AreaIndex = 33
        Me.PivotGridField24.Caption = "Primer Ingreso TDA"
        Me.PivotGridField24.CellFormat.FormatString = "n0"
        Me.PivotGridField24.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField24.FieldName = "primer_ingreso_unid"
        Me.PivotGridField24.Name = "PivotGridField24"
        '
        'PivotGridField25
        '
        Me.PivotGridField25.AreaIndex = 30
        Me.PivotGridField25.Caption = "Costo Venta 2"
        Me.PivotGridField25.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField25.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField25.FieldName = "costo_venta2"
        Me.PivotGridField25.Name = "PivotGridField25"
        Me.PivotGridField25.Visible = False
        '
        'PivotGridField26
        '
        Me.PivotGridField26.AreaIndex = 30
        Me.PivotGridField26.Caption = "Costo Venta 3"
        Me.PivotGridField26.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField26.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField26.FieldName = "costo_venta3"
        Me.PivotGridField26.Name = "PivotGridField26"
        Me.PivotGridField26.Visible = False
        '
        'PivotGridField27
        '
        Me.PivotGridField27.AreaIndex = 38
        Me.PivotGridField27.Caption = "Empresa"
        Me.PivotGridField27.FieldName = "empresa"
        Me.PivotGridField27.Name = "PivotGridField27"
        '
        'PivotGridField35
        '
        Me.PivotGridField35.AreaIndex = 39
        Me.PivotGridField35.Caption = "Descripción Padre"
        Me.PivotGridField35.FieldName = "descripcion_padre"
        Me.PivotGridField35.Name = "PivotGridField35"
        '
        'PivotGridField38
        '
        Me.PivotGridField38.AreaIndex = 40
        Me.PivotGridField38.Caption = "Semana Año"
        Me.PivotGridField38.FieldName = "semana_anio"
        Me.PivotGridField38.Name = "PivotGridField38"
        Me.PivotGridField38.UnboundFieldName = "PivotGridField38"
        '
        'PivotGridField39
        '
        Me.PivotGridField39.AreaIndex = 41
        Me.PivotGridField39.Caption = "Departamento"
        Me.PivotGridField39.FieldName = "departamento"
        Me.PivotGridField39.Name = "PivotGridField39"
        '
        'PivotGridField40
        '
        Me.PivotGridField40.AreaIndex = 42
        Me.PivotGridField40.Caption = "Provincia"
        Me.PivotGridField40.FieldName = "provincia"
        Me.PivotGridField40.Name = "PivotGridField40"
        '
        'PivotGridField41
        '
        Me.PivotGridField41.AreaIndex = 43
        Me.PivotGridField41.Caption = "Distrito"
        Me.PivotGridField41.FieldName = "distrito"
        Me.PivotGridField41.Name = "PivotGridField41"
        '
        'PivotGridField42
        '
        Me.PivotGridField42.AreaIndex = 44
        Me.PivotGridField42.Caption = "Zona"
        Me.PivotGridField42.FieldName = "zona"
        Me.PivotGridField42.Name = "PivotGridField42"
        '
        'PivotGridField43
        '
        Me.PivotGridField43.AreaIndex = 46
        Me.PivotGridField43.Caption = "Area"
        Me.PivotGridField43.FieldName = "area"
        Me.PivotGridField43.Name = "PivotGridField43"
        '
        'PivotGridField44
        '
        Me.PivotGridField44.AreaIndex = 47
        Me.PivotGridField44.Caption = "Modulo"
        Me.PivotGridField44.FieldName = "modulo"
        Me.PivotGridField44.Name = "PivotGridField44"
        '
        'PivotGridField45
        '
        Me.PivotGridField45.AreaIndex = 34
        Me.PivotGridField45.Caption = "Talla"
        Me.PivotGridField45.FieldName = "talla"
        Me.PivotGridField45.Name = "PivotGridField45"
        '
        'PivotGridField46
        '
        Me.PivotGridField46.AreaIndex = 35
        Me.PivotGridField46.Caption = "Color"
        Me.PivotGridField46.FieldName = "color"
        Me.PivotGridField46.Name = "PivotGridField46"
        '
        'PivotGridField47
        '
        Me.PivotGridField47.AreaIndex = 36
        Me.PivotGridField47.Caption = "Cantidad Tickets"
        Me.PivotGridField47.FieldName = "tickets"
        Me.PivotGridField47.Name = "PivotGridField47"
        '
        'PivotGridField49
        '
        Me.PivotGridField49.AreaIndex = 45
        Me.PivotGridField49.Caption = "Cód Tienda"
        Me.PivotGridField49.FieldName = "IDSUCURSAL"
        Me.PivotGridField49.Name = "PivotGridField49"
        '
        'PivotGridField52
        '
        Me.PivotGridField52.AreaIndex = 9
        Me.PivotGridField52.Caption = "Subcategoria"
        Me.PivotGridField52.FieldName = "subcategoria"
        Me.PivotGridField52.Name = "PivotGridField52"
        '
        'PivotGridField53
        '
        Me.PivotGridField53.AreaIndex = 10
        Me.PivotGridField53.Caption = "Material"
        Me.PivotGridField53.FieldName = "material"
        Me.PivotGridField53.Name = "PivotGridField53"
        '
        'PivotGridField54
        '
        Me.PivotGridField54.AreaIndex = 48
        Me.PivotGridField54.Caption = "Proveedor"
        Me.PivotGridField54.FieldName = "proveedor"
        Me.PivotGridField54.Name = "PivotGridField54"
        '
        'PivotGridField55
        '
        Me.PivotGridField55.AreaIndex = 49
        Me.PivotGridField55.Caption = "Código Compra"
        Me.PivotGridField55.FieldName = "codigo_compra"
        Me.PivotGridField55.Name = "PivotGridField55"
        '
        'PivotGridField56
        '
        Me.PivotGridField56.AreaIndex = 50
        Me.PivotGridField56.Caption = "Operador"
        Me.PivotGridField56.FieldName = "operador"
        Me.PivotGridField56.Name = "PivotGridField56"
        '
        'PivotGridField57
        '
        Me.PivotGridField57.AreaIndex = 51
        Me.PivotGridField57.Caption = "Mall"
        Me.PivotGridField57.FieldName = "mall"
        Me.PivotGridField57.Name = "PivotGridField57"
        '
        'PivotGridField59
        '
        Me.PivotGridField59.AreaIndex = 52
        Me.PivotGridField59.Caption = "Cód. Marca"
        Me.PivotGridField59.FieldName = "codigo_marca"
        Me.PivotGridField59.Name = "PivotGridField59"
        '
        'PivotGridField60
        '
        Me.PivotGridField60.AreaIndex = 53
        Me.PivotGridField60.Caption = "Cód. Operador"
        Me.PivotGridField60.FieldName = "idoperador"
        Me.PivotGridField60.Name = "PivotGridField60"
        '
        'PivotGridField61
        '
        Me.PivotGridField61.AreaIndex = 54
        Me.PivotGridField61.Caption = "Cód. Mall"
        Me.PivotGridField61.FieldName = "idmall"
        Me.PivotGridField61.Name = "PivotGridField61"
        '
        'PivotGridField58
        '
        Me.PivotGridField58.AreaIndex = 55
        Me.PivotGridField58.Caption = "ID"
        Me.PivotGridField58.FieldName = "Id"
        Me.PivotGridField58.Name = "PivotGridField58"
        '
        'PivotGridField62
        '
        Me.PivotGridField62.AreaIndex = 56
        Me.PivotGridField62.Caption = "Tipo Tda"
        Me.PivotGridField62.FieldName = "tipo_tda"
        Me.PivotGridField62.Name = "PivotGridField62"
        '
        'PivotGridField63
        '
        Me.PivotGridField63.AreaIndex = 57
        Me.PivotGridField63.Caption = "Cod. Ubicación"
        Me.PivotGridField63.FieldName = "codigo"
        Me.PivotGridField63.Name = "PivotGridField63"
        '
        'PivotGridField64
        '
        Me.PivotGridField64.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField64.AreaIndex = 2
        Me.PivotGridField64.Caption = "Costo Venta Neta"
        Me.PivotGridField64.FieldName = "costo_venta2_q"
        Me.PivotGridField64.Name = "PivotGridField64"
        '
        'PivotGridField34
        '
        Me.PivotGridField34.AreaIndex = 58
        Me.PivotGridField34.Caption = "Costo Venta"
        Me.PivotGridField34.FieldName = "costo_venta"
        Me.PivotGridField34.Name = "PivotGridField34"
        '
        'PivotGridField65
        '
        Me.PivotGridField65.AreaIndex = 59
        Me.PivotGridField65.Caption = "Obsolescencia"
        Me.PivotGridField65.FieldName = "obsolescencia"
        Me.PivotGridField65.Name = "PivotGridField65"
        '
        'pvHora
        '
        Me.pvHora.AreaIndex = 1
        Me.pvHora.Caption = "Hora"
        Me.pvHora.FieldName = "hora"
        Me.pvHora.Name = "pvHora"
        '
        'PivotGridField67
        '
        Me.PivotGridField67.AreaIndex = 2
        Me.PivotGridField67.Caption = "P.U."
        Me.PivotGridField67.FieldName = "precio_unitario"
        Me.PivotGridField67.Name = "PivotGridField67"
        '
        'PivotGridField69
        '
        Me.PivotGridField69.AreaIndex = 60
        Me.PivotGridField69.Caption = "Hora (Filtro)"
        Me.PivotGridField69.FieldName = "hora2"
        Me.PivotGridField69.Name = "PivotGridField69"
        '
        'PivotGridField50
        '
        Me.PivotGridField50.AreaIndex = 6
        Me.PivotGridField50.Caption = "Subcategoria"
        Me.PivotGridField50.FieldName = "subcategoria"
        Me.PivotGridField50.Name = "PivotGridField50"
        '
        'PivotGridField51
        '
        Me.PivotGridField51.AreaIndex = 7
        Me.PivotGridField51.Caption = "Material"
        Me.PivotGridField51.FieldName = "material"
        Me.PivotGridField51.Name = "PivotGridField51"
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(98, 87)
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
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(241, 87)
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
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl5.Location = New System.Drawing.Point(63, 94)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(27, 16)
        Me.LabelControl5.TabIndex = 220
        Me.LabelControl5.Text = "Del :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl6.Location = New System.Drawing.Point(219, 94)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl6.TabIndex = 221
        Me.LabelControl6.Text = "Al :"
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(399, 121)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(30, 29)
        Me.btnBuscar.TabIndex = 224
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(435, 128)
        Me.CheckEdit1.MenuManager = Me.BarManager1
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Mostrar Totales por Fila"
        Me.CheckEdit1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.CheckEdit1.Size = New System.Drawing.Size(163, 22)
        Me.CheckEdit1.TabIndex = 228
        '
        'txtFiltro
        '
        Me.txtFiltro.Location = New System.Drawing.Point(99, 124)
        Me.txtFiltro.MenuManager = Me.BarManager1
        Me.txtFiltro.Name = "txtFiltro"
        Me.txtFiltro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtFiltro.Properties.Appearance.Options.UseFont = True
        Me.txtFiltro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFiltro.Size = New System.Drawing.Size(280, 22)
        Me.txtFiltro.TabIndex = 241
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl7.Location = New System.Drawing.Point(33, 127)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl7.TabIndex = 238
        Me.LabelControl7.Text = "Filtrar por :"
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(99, 152)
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
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.cboDistrito2)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.cboProvincia2)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.cboDepartamento2)
        Me.GroupControl1.Controls.Add(Me.cboCliente)
        Me.GroupControl1.Controls.Add(Me.cboCanal)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.cboSucursal)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cboLinea)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.cboCategoria)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.cboTemporadas)
        Me.GroupControl1.Controls.Add(Me.cboMarca)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.rgFiltro)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.txtFiltro)
        Me.GroupControl1.Controls.Add(Me.CheckEdit1)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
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
        Me.GroupControl1.Size = New System.Drawing.Size(969, 184)
        Me.GroupControl1.TabIndex = 19
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl13.Location = New System.Drawing.Point(775, 90)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl13.TabIndex = 341
        Me.LabelControl13.Text = "Distrito:"
        '
        'cboDistrito2
        '
        Me.cboDistrito2.ActivaLimpiarSinBusqueda = False
        Me.cboDistrito2.Agregar = False
        Me.cboDistrito2.CargarTodo = True
        Me.cboDistrito2.Codigo = Nothing
        Me.cboDistrito2.Descripcion = Nothing
        Me.cboDistrito2.Editar = False
        Me.cboDistrito2.Filtro = "tipo_ubigeo=3"
        Me.cboDistrito2.Flag_Masivo = False
        Me.cboDistrito2.Flag_Sede_Central = False
        Me.cboDistrito2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDistrito2.Location = New System.Drawing.Point(825, 88)
        Me.cboDistrito2.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboDistrito2.Mostrar_Codigo = False
        Me.cboDistrito2.Name = "cboDistrito2"
        Me.cboDistrito2.Siguiente_Control = True
        Me.cboDistrito2.Size = New System.Drawing.Size(129, 22)
        Me.cboDistrito2.TabIndex = 340
        Me.cboDistrito2.Tabla = Nothing
        Me.cboDistrito2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Ubigeo
        Me.cboDistrito2.VerRegistro = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl12.Location = New System.Drawing.Point(590, 90)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl12.TabIndex = 339
        Me.LabelControl12.Text = "Provincia:"
        '
        'cboProvincia2
        '
        Me.cboProvincia2.ActivaLimpiarSinBusqueda = False
        Me.cboProvincia2.Agregar = False
        Me.cboProvincia2.CargarTodo = True
        Me.cboProvincia2.Codigo = Nothing
        Me.cboProvincia2.Descripcion = Nothing
        Me.cboProvincia2.Editar = False
        Me.cboProvincia2.Filtro = "tipo_ubigeo=2"
        Me.cboProvincia2.Flag_Masivo = False
        Me.cboProvincia2.Flag_Sede_Central = False
        Me.cboProvincia2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProvincia2.Location = New System.Drawing.Point(651, 88)
        Me.cboProvincia2.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboProvincia2.Mostrar_Codigo = False
        Me.cboProvincia2.Name = "cboProvincia2"
        Me.cboProvincia2.Siguiente_Control = True
        Me.cboProvincia2.Size = New System.Drawing.Size(118, 22)
        Me.cboProvincia2.TabIndex = 338
        Me.cboProvincia2.Tabla = Nothing
        Me.cboProvincia2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Ubigeo
        Me.cboProvincia2.VerRegistro = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl11.Location = New System.Drawing.Point(364, 90)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl11.TabIndex = 337
        Me.LabelControl11.Text = "Departamento:"
        '
        'cboDepartamento2
        '
        Me.cboDepartamento2.ActivaLimpiarSinBusqueda = False
        Me.cboDepartamento2.Agregar = False
        Me.cboDepartamento2.CargarTodo = True
        Me.cboDepartamento2.Codigo = Nothing
        Me.cboDepartamento2.Descripcion = Nothing
        Me.cboDepartamento2.Editar = False
        Me.cboDepartamento2.Filtro = "tipo_ubigeo=1"
        Me.cboDepartamento2.Flag_Masivo = False
        Me.cboDepartamento2.Flag_Sede_Central = False
        Me.cboDepartamento2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDepartamento2.Location = New System.Drawing.Point(454, 88)
        Me.cboDepartamento2.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboDepartamento2.Mostrar_Codigo = False
        Me.cboDepartamento2.Name = "cboDepartamento2"
        Me.cboDepartamento2.Siguiente_Control = True
        Me.cboDepartamento2.Size = New System.Drawing.Size(131, 22)
        Me.cboDepartamento2.TabIndex = 336
        Me.cboDepartamento2.Tabla = Nothing
        Me.cboDepartamento2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Ubigeo
        Me.cboDepartamento2.VerRegistro = False
        '
        'cboCliente
        '
        Me.cboCliente.ActivaLimpiarSinBusqueda = False
        Me.cboCliente.Agregar = False
        Me.cboCliente.CargarTodo = False
        Me.cboCliente.Codigo = Nothing
        Me.cboCliente.Descripcion = Nothing
        Me.cboCliente.Editar = False
        Me.cboCliente.Filtro = "a.tipo_persona=1"
        Me.cboCliente.Flag_Masivo = False
        Me.cboCliente.Flag_Sede_Central = False
        Me.cboCliente.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCliente.Location = New System.Drawing.Point(608, 54)
        Me.cboCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboCliente.Mostrar_Codigo = False
        Me.cboCliente.Name = "cboCliente"
        Me.cboCliente.Siguiente_Control = True
        Me.cboCliente.Size = New System.Drawing.Size(300, 23)
        Me.cboCliente.TabIndex = 335
        Me.cboCliente.Tabla = Nothing
        Me.cboCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Clientes
        Me.cboCliente.VerRegistro = False
        '
        'cboCanal
        '
        Me.cboCanal.EditValue = ""
        Me.cboCanal.EnterMoveNextControl = True
        Me.cboCanal.Location = New System.Drawing.Point(353, 54)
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
        Me.cboCanal.TabIndex = 334
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl10.Location = New System.Drawing.Point(296, 59)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl10.TabIndex = 333
        Me.LabelControl10.Text = "Canal :"
        '
        'cboSucursal
        '
        Me.cboSucursal.EditValue = ""
        Me.cboSucursal.EnterMoveNextControl = True
        Me.cboSucursal.Location = New System.Drawing.Point(99, 54)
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
        Me.cboSucursal.TabIndex = 332
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl9.Location = New System.Drawing.Point(37, 59)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl9.TabIndex = 331
        Me.LabelControl9.Text = "Sucursal :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl3.Location = New System.Drawing.Point(554, 59)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl3.TabIndex = 330
        Me.LabelControl3.Text = "Cliente :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(900, 24)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl1.TabIndex = 290
        Me.LabelControl1.Text = "Linea :"
        '
        'cboLinea
        '
        Me.cboLinea.EnterMoveNextControl = True
        Me.cboLinea.Location = New System.Drawing.Point(946, 22)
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
        Me.cboLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_linea", "codigo_linea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("linea", "linea")})
        Me.cboLinea.Properties.DisplayMember = "linea"
        Me.cboLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cboLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboLinea.Properties.NullText = " [ Todas las Lineas ]"
        Me.cboLinea.Properties.ShowFooter = False
        Me.cboLinea.Properties.ShowHeader = False
        Me.cboLinea.Properties.ValueMember = "idlinea"
        Me.cboLinea.Size = New System.Drawing.Size(186, 22)
        Me.cboLinea.TabIndex = 289
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl2.Location = New System.Drawing.Point(592, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl2.TabIndex = 288
        Me.LabelControl2.Text = "Categorías :"
        '
        'cboCategoria
        '
        Me.cboCategoria.EnterMoveNextControl = True
        Me.cboCategoria.Location = New System.Drawing.Point(665, 22)
        Me.cboCategoria.Margin = New System.Windows.Forms.Padding(4)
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
        Me.cboCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idcategoria", "idcategoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
        Me.cboCategoria.Properties.DisplayMember = "categoria"
        Me.cboCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cboCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCategoria.Properties.NullText = " [ Todas las Categorias ]"
        Me.cboCategoria.Properties.ShowFooter = False
        Me.cboCategoria.Properties.ShowHeader = False
        Me.cboCategoria.Properties.ValueMember = "idcategoria"
        Me.cboCategoria.Size = New System.Drawing.Size(186, 22)
        Me.cboCategoria.TabIndex = 287
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Location = New System.Drawing.Point(24, 21)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl4.TabIndex = 253
        Me.LabelControl4.Text = "Temporada :"
        '
        'cboTemporadas
        '
        Me.cboTemporadas.ActivaLimpiarSinBusqueda = False
        Me.cboTemporadas.Agregar = False
        Me.cboTemporadas.CargarTodo = True
        Me.cboTemporadas.Codigo = Nothing
        Me.cboTemporadas.Descripcion = Nothing
        Me.cboTemporadas.Editar = False
        Me.cboTemporadas.Filtro = "identificador='TEMPORADAS'"
        Me.cboTemporadas.Flag_Masivo = False
        Me.cboTemporadas.Flag_Sede_Central = False
        Me.cboTemporadas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTemporadas.Location = New System.Drawing.Point(101, 21)
        Me.cboTemporadas.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboTemporadas.Mostrar_Codigo = False
        Me.cboTemporadas.Name = "cboTemporadas"
        Me.cboTemporadas.Siguiente_Control = True
        Me.cboTemporadas.Size = New System.Drawing.Size(157, 22)
        Me.cboTemporadas.TabIndex = 252
        Me.cboTemporadas.Tabla = Nothing
        Me.cboTemporadas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Temporadas
        Me.cboTemporadas.VerRegistro = False
        '
        'cboMarca
        '
        Me.cboMarca.EditValue = ""
        Me.cboMarca.EnterMoveNextControl = True
        Me.cboMarca.Location = New System.Drawing.Point(338, 21)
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
        Me.cboMarca.Size = New System.Drawing.Size(232, 22)
        Me.cboMarca.TabIndex = 251
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(278, 24)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl8.TabIndex = 250
        Me.LabelControl8.Text = "Marca :"
        '
        'PivotGridField68
        '
        Me.PivotGridField68.AreaIndex = 1
        Me.PivotGridField68.Caption = "Hora"
        Me.PivotGridField68.FieldName = "hora"
        Me.PivotGridField68.Name = "PivotGridField68"
        '
        'DMVentas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1002, 466)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "DMVentas"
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
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboCanal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
