Partial Class DMMovimientos
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DMMovimientos))
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnBuscar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.btnGuardaPlantilla = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnVerPlantillas = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavLista2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboEmpresas = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboAlmacenes = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscarDatos = New DevExpress.XtraEditors.SimpleButton()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField38 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField39 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField40 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.ColSalidas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField42 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField43 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField44 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField45 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField46 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField47 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField48 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField49 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField50 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField51 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colTemporada = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField53 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField56 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField58 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField61 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField62 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField67 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField69 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField70 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField71 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField72 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField73 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField74 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField75 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField76 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField77 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField78 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField79 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField80 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField81 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField82 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField83 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField7 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.cboCategoria = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMovimiento = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboEmpresas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAlmacenes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMovimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnBuscar, Me.BarEditItem1})
        Me.BarManager1.MaxItemId = 88
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemProgressBar1, Me.RepositoryItemMarqueeProgressBar1})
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnBuscar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 249), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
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
        'btnBuscar
        '
        Me.btnBuscar.Caption = "Actualizar [F5]"
        Me.btnBuscar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnBuscar.Id = 83
        Me.btnBuscar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnBuscar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnBuscar.LargeGlyph = CType(resources.GetObject("btnBuscar.LargeGlyph"), System.Drawing.Image)
        Me.btnBuscar.Name = "btnBuscar"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.BarEditItem1.Id = 85
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.BarEditItem1.Width = 100
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.UseDefaultLookAndFeel = False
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1236, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 488)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1236, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 488)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1236, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 488)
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
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(1208, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(28, 488)
        Me.hideContainerRight.Text = "Plantillas"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("c1d852db-3a59-4837-aa7f-e94291639391")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 449)
        Me.DockPanel1.Text = "Plantillas"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 33)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(194, 413)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavLista2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.btnGuardaPlantilla, Me.btnVerPlantillas})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 194
        Me.NavBarControl1.Size = New System.Drawing.Size(194, 413)
        Me.NavBarControl1.TabIndex = 0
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
        'NavLista2
        '
        Me.NavLista2.Caption = "Lista"
        Me.NavLista2.Expanded = True
        Me.NavLista2.Name = "NavLista2"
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
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.cboMovimiento)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.cboCategoria)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cboEmpresas)
        Me.GroupControl1.Controls.Add(Me.cboAlmacenes)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.btnBuscarDatos)
        Me.GroupControl1.Controls.Add(Me.rgFiltro)
        Me.GroupControl1.Controls.Add(Me.txtFlitro)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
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
        Me.GroupControl1.Size = New System.Drawing.Size(1212, 87)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "GroupControl1"
        '
        'cboEmpresas
        '
        Me.cboEmpresas.EditValue = ""
        Me.cboEmpresas.Location = New System.Drawing.Point(75, 6)
        Me.cboEmpresas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboEmpresas.Name = "cboEmpresas"
        Me.cboEmpresas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboEmpresas.Properties.Appearance.Options.UseFont = True
        Me.cboEmpresas.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboEmpresas.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboEmpresas.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboEmpresas.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboEmpresas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEmpresas.Properties.DisplayMember = "empresa"
        Me.cboEmpresas.Properties.ForceUpdateEditValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEmpresas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "empresa"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "idempresa")})
        Me.cboEmpresas.Properties.LookAndFeel.SkinName = "Black"
        Me.cboEmpresas.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.FrameResize
        Me.cboEmpresas.Properties.SelectAllItemCaption = "[Todos los Almacénes]"
        Me.cboEmpresas.Properties.ValueMember = "idempresa"
        Me.cboEmpresas.Size = New System.Drawing.Size(220, 24)
        Me.cboEmpresas.TabIndex = 2398
        '
        'cboAlmacenes
        '
        Me.cboAlmacenes.EditValue = ""
        Me.cboAlmacenes.Location = New System.Drawing.Point(375, 6)
        Me.cboAlmacenes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAlmacenes.Name = "cboAlmacenes"
        Me.cboAlmacenes.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboAlmacenes.Properties.Appearance.Options.UseFont = True
        Me.cboAlmacenes.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboAlmacenes.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboAlmacenes.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboAlmacenes.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboAlmacenes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAlmacenes.Properties.DisplayMember = "almacen"
        Me.cboAlmacenes.Properties.ForceUpdateEditValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboAlmacenes.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "almacen"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "idalmacen")})
        Me.cboAlmacenes.Properties.LookAndFeel.SkinName = "Black"
        Me.cboAlmacenes.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.FrameResize
        Me.cboAlmacenes.Properties.SelectAllItemCaption = "[Todos los Almacénes]"
        Me.cboAlmacenes.Properties.ValueMember = "idalmacen"
        Me.cboAlmacenes.Size = New System.Drawing.Size(220, 24)
        Me.cboAlmacenes.TabIndex = 2397
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(310, 10)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl7.TabIndex = 2396
        Me.LabelControl7.Text = "Almacén :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Location = New System.Drawing.Point(1, 8)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl21.TabIndex = 2395
        Me.LabelControl21.Text = "Empresa :"
        '
        'btnBuscarDatos
        '
        Me.btnBuscarDatos.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscarDatos.Appearance.Options.UseFont = True
        Me.btnBuscarDatos.Image = CType(resources.GetObject("btnBuscarDatos.Image"), System.Drawing.Image)
        Me.btnBuscarDatos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscarDatos.Location = New System.Drawing.Point(893, 33)
        Me.btnBuscarDatos.LookAndFeel.SkinName = "Blue"
        Me.btnBuscarDatos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscarDatos.Name = "btnBuscarDatos"
        Me.btnBuscarDatos.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscarDatos.TabIndex = 225
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(75, 61)
        Me.rgFiltro.MenuManager = Me.BarManager1
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código de Barras"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos")})
        Me.rgFiltro.Properties.LookAndFeel.SkinName = "Black"
        Me.rgFiltro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgFiltro.Size = New System.Drawing.Size(520, 20)
        Me.rgFiltro.TabIndex = 223
        '
        'txtFlitro
        '
        Me.txtFlitro.EditValue = ""
        Me.txtFlitro.EnterMoveNextControl = True
        Me.txtFlitro.Location = New System.Drawing.Point(75, 35)
        Me.txtFlitro.Name = "txtFlitro"
        Me.txtFlitro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.txtFlitro.Properties.Appearance.Options.UseFont = True
        Me.txtFlitro.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFlitro.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFlitro.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlitro.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFlitro.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFlitro.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFlitro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlitro.Properties.LookAndFeel.SkinName = "Blue"
        Me.txtFlitro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFlitro.Properties.MaxLength = 150
        Me.txtFlitro.Size = New System.Drawing.Size(520, 22)
        Me.txtFlitro.TabIndex = 222
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.LabelControl9.Location = New System.Drawing.Point(8, 37)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl9.TabIndex = 224
        Me.LabelControl9.Text = "Filtrar por :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(759, 38)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl6.TabIndex = 221
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(629, 37)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl5.TabIndex = 220
        Me.LabelControl5.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(779, 35)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFin.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Size = New System.Drawing.Size(90, 23)
        Me.deFechaFin.TabIndex = 219
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(654, 34)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 23)
        Me.deFechaInicio.TabIndex = 218
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-186, 308)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(58, 19)
        Me.cmdSalir.TabIndex = 8
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PivotGridControl1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 92)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1216, 396)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.DataHeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.DataHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FocusedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Options.UseFont = True
        Me.PivotGridControl1.Appearance.RowHeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.RowHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.SelectedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.SelectedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.TotalCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PivotGridControl1.Appearance.TotalCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseBackColor = True
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseFont = True
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField38, Me.PivotGridField39, Me.PivotGridField40, Me.ColSalidas, Me.PivotGridField42, Me.PivotGridField43, Me.PivotGridField44, Me.PivotGridField45, Me.PivotGridField46, Me.PivotGridField47, Me.PivotGridField48, Me.PivotGridField49, Me.PivotGridField50, Me.PivotGridField51, Me.colTemporada, Me.PivotGridField53, Me.PivotGridField56, Me.PivotGridField58, Me.PivotGridField61, Me.PivotGridField62, Me.PivotGridField67, Me.PivotGridField69, Me.PivotGridField70, Me.PivotGridField71, Me.PivotGridField72, Me.PivotGridField73, Me.PivotGridField74, Me.PivotGridField75, Me.PivotGridField76, Me.PivotGridField77, Me.PivotGridField78, Me.PivotGridField79, Me.PivotGridField80, Me.PivotGridField81, Me.PivotGridField82, Me.PivotGridField83, Me.PivotGridField1, Me.PivotGridField2, Me.PivotGridField3, Me.PivotGridField4, Me.PivotGridField5, Me.PivotGridField6, Me.PivotGridField7})
        Me.PivotGridControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PivotGridControl1.Location = New System.Drawing.Point(2, 2)
        Me.PivotGridControl1.LookAndFeel.SkinName = "Visual Studio 2013 Blue"
        Me.PivotGridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PivotGridControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.HorizontalScrolling = DevExpress.XtraPivotGrid.PivotGridScrolling.Control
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
        Me.PivotGridControl1.OptionsPrint.PrintUnusedFilterFields = False
        Me.PivotGridControl1.OptionsPrint.PrintVertLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsView.ShowRowTotals = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(1212, 392)
        Me.PivotGridControl1.TabIndex = 7
        '
        'PivotGridField38
        '
        Me.PivotGridField38.AreaIndex = 0
        Me.PivotGridField38.Caption = "Cod. Mov."
        Me.PivotGridField38.FieldName = "idmovimiento"
        Me.PivotGridField38.Name = "PivotGridField38"
        '
        'PivotGridField39
        '
        Me.PivotGridField39.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField39.AreaIndex = 0
        Me.PivotGridField39.Caption = "Mov. Almacen"
        Me.PivotGridField39.FieldName = "movimiento_almacen"
        Me.PivotGridField39.Name = "PivotGridField39"
        Me.PivotGridField39.Options.AllowRunTimeSummaryChange = True
        Me.PivotGridField39.Width = 213
        '
        'PivotGridField40
        '
        Me.PivotGridField40.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField40.AreaIndex = 0
        Me.PivotGridField40.Caption = "Ingresos"
        Me.PivotGridField40.CellFormat.FormatString = "#,0.00######"
        Me.PivotGridField40.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField40.FieldName = "ingresos"
        Me.PivotGridField40.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField40.Name = "PivotGridField40"
        Me.PivotGridField40.TotalCellFormat.FormatString = "#,0.00######"
        Me.PivotGridField40.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField40.TotalValueFormat.FormatString = "#,0.00######"
        Me.PivotGridField40.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'ColSalidas
        '
        Me.ColSalidas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.ColSalidas.AreaIndex = 1
        Me.ColSalidas.Caption = "Salidas"
        Me.ColSalidas.CellFormat.FormatString = "#,0.00######"
        Me.ColSalidas.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSalidas.FieldName = "salidas"
        Me.ColSalidas.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSalidas.Name = "ColSalidas"
        Me.ColSalidas.TotalCellFormat.FormatString = "#,0.00######"
        Me.ColSalidas.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSalidas.TotalValueFormat.FormatString = "#,0.00######"
        Me.ColSalidas.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField42
        '
        Me.PivotGridField42.AreaIndex = 2
        Me.PivotGridField42.Caption = "Doc. Almacén"
        Me.PivotGridField42.FieldName = "doc_alm"
        Me.PivotGridField42.Name = "PivotGridField42"
        '
        'PivotGridField43
        '
        Me.PivotGridField43.AreaIndex = 1
        Me.PivotGridField43.Caption = "Doc. Venta"
        Me.PivotGridField43.FieldName = "doc_vta"
        Me.PivotGridField43.Name = "PivotGridField43"
        '
        'PivotGridField44
        '
        Me.PivotGridField44.AreaIndex = 3
        Me.PivotGridField44.Caption = "Fecha"
        Me.PivotGridField44.CellFormat.FormatString = "d"
        Me.PivotGridField44.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.PivotGridField44.FieldName = "fecha"
        Me.PivotGridField44.GrandTotalCellFormat.FormatString = "d"
        Me.PivotGridField44.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.PivotGridField44.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.[Date]
        Me.PivotGridField44.Name = "PivotGridField44"
        Me.PivotGridField44.UnboundFieldName = "PivotGridField7"
        '
        'PivotGridField45
        '
        Me.PivotGridField45.AreaIndex = 4
        Me.PivotGridField45.Caption = "Código"
        Me.PivotGridField45.FieldName = "codigo_producto"
        Me.PivotGridField45.Name = "PivotGridField45"
        '
        'PivotGridField46
        '
        Me.PivotGridField46.AreaIndex = 5
        Me.PivotGridField46.Caption = "Producto"
        Me.PivotGridField46.FieldName = "producto"
        Me.PivotGridField46.Name = "PivotGridField46"
        '
        'PivotGridField47
        '
        Me.PivotGridField47.AreaIndex = 3
        Me.PivotGridField47.Caption = "Guia de Ingreso"
        Me.PivotGridField47.FieldName = "guia_ingreso"
        Me.PivotGridField47.Name = "PivotGridField47"
        Me.PivotGridField47.Visible = False
        '
        'PivotGridField48
        '
        Me.PivotGridField48.AreaIndex = 6
        Me.PivotGridField48.Caption = "Glosa"
        Me.PivotGridField48.FieldName = "glosa"
        Me.PivotGridField48.Name = "PivotGridField48"
        '
        'PivotGridField49
        '
        Me.PivotGridField49.AreaIndex = 7
        Me.PivotGridField49.Caption = "Categoria"
        Me.PivotGridField49.FieldName = "categoria"
        Me.PivotGridField49.Name = "PivotGridField49"
        '
        'PivotGridField50
        '
        Me.PivotGridField50.AreaIndex = 8
        Me.PivotGridField50.Caption = "Linea"
        Me.PivotGridField50.FieldName = "linea"
        Me.PivotGridField50.Name = "PivotGridField50"
        '
        'PivotGridField51
        '
        Me.PivotGridField51.AreaIndex = 10
        Me.PivotGridField51.Caption = "Marca"
        Me.PivotGridField51.FieldName = "marca"
        Me.PivotGridField51.Name = "PivotGridField51"
        '
        'colTemporada
        '
        Me.colTemporada.AreaIndex = 11
        Me.colTemporada.Caption = "Temporada"
        Me.colTemporada.FieldName = "temporada"
        Me.colTemporada.Name = "colTemporada"
        '
        'PivotGridField53
        '
        Me.PivotGridField53.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField53.AreaIndex = 0
        Me.PivotGridField53.Caption = "Almacenes"
        Me.PivotGridField53.FieldName = "almacen"
        Me.PivotGridField53.Name = "PivotGridField53"
        '
        'PivotGridField56
        '
        Me.PivotGridField56.AreaIndex = 12
        Me.PivotGridField56.Caption = "Nro OC"
        Me.PivotGridField56.FieldName = "nro_oc"
        Me.PivotGridField56.Name = "PivotGridField56"
        '
        'PivotGridField58
        '
        Me.PivotGridField58.AreaIndex = 13
        Me.PivotGridField58.Caption = "Saldo"
        Me.PivotGridField58.CellFormat.FormatString = "#,0.00######"
        Me.PivotGridField58.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField58.FieldName = "saldo"
        Me.PivotGridField58.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField58.Name = "PivotGridField58"
        Me.PivotGridField58.TotalCellFormat.FormatString = "#,0.00######"
        Me.PivotGridField58.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField58.TotalValueFormat.FormatString = "#,0.00######"
        Me.PivotGridField58.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField61
        '
        Me.PivotGridField61.AreaIndex = 14
        Me.PivotGridField61.Caption = "Código Padre"
        Me.PivotGridField61.FieldName = "codigo_padre"
        Me.PivotGridField61.Name = "PivotGridField61"
        '
        'PivotGridField62
        '
        Me.PivotGridField62.AreaIndex = 16
        Me.PivotGridField62.Caption = "Proveedor"
        Me.PivotGridField62.FieldName = "proveedor"
        Me.PivotGridField62.Name = "PivotGridField62"
        '
        'PivotGridField67
        '
        Me.PivotGridField67.AreaIndex = 17
        Me.PivotGridField67.Caption = "Usuario Solicitante"
        Me.PivotGridField67.FieldName = "usuario_solicitante"
        Me.PivotGridField67.Name = "PivotGridField67"
        '
        'PivotGridField69
        '
        Me.PivotGridField69.AreaIndex = 19
        Me.PivotGridField69.Caption = "Costo S/."
        Me.PivotGridField69.CellFormat.FormatString = "#,0.00######"
        Me.PivotGridField69.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField69.FieldName = "costo_movimiento"
        Me.PivotGridField69.Name = "PivotGridField69"
        Me.PivotGridField69.TotalCellFormat.FormatString = "#,0.00######"
        Me.PivotGridField69.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField69.TotalValueFormat.FormatString = "#,0.00######"
        Me.PivotGridField69.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField70
        '
        Me.PivotGridField70.AreaIndex = 20
        Me.PivotGridField70.Caption = "Código Barras"
        Me.PivotGridField70.FieldName = "codigo_barras"
        Me.PivotGridField70.Name = "PivotGridField70"
        '
        'PivotGridField71
        '
        Me.PivotGridField71.AreaIndex = 15
        Me.PivotGridField71.Caption = "Almacén  Destino"
        Me.PivotGridField71.FieldName = "almacen_destino"
        Me.PivotGridField71.Name = "PivotGridField71"
        '
        'PivotGridField72
        '
        Me.PivotGridField72.AreaIndex = 9
        Me.PivotGridField72.Caption = "Sub Linea"
        Me.PivotGridField72.FieldName = "sublinea"
        Me.PivotGridField72.Name = "PivotGridField72"
        '
        'PivotGridField73
        '
        Me.PivotGridField73.AreaIndex = 21
        Me.PivotGridField73.Caption = "U.M."
        Me.PivotGridField73.FieldName = "unidad_medida"
        Me.PivotGridField73.Name = "PivotGridField73"
        '
        'PivotGridField74
        '
        Me.PivotGridField74.AreaIndex = 24
        Me.PivotGridField74.Caption = "Doc. Referencia Almacén"
        Me.PivotGridField74.FieldName = "documento_referencia_almacen"
        Me.PivotGridField74.Name = "PivotGridField74"
        '
        'PivotGridField75
        '
        Me.PivotGridField75.AreaIndex = 25
        Me.PivotGridField75.Caption = "Descrip. Complementaria"
        Me.PivotGridField75.FieldName = "producto2"
        Me.PivotGridField75.Name = "PivotGridField75"
        '
        'PivotGridField76
        '
        Me.PivotGridField76.AreaIndex = 26
        Me.PivotGridField76.Caption = "Descrip. Padre"
        Me.PivotGridField76.FieldName = "descripcion_padre"
        Me.PivotGridField76.Name = "PivotGridField76"
        '
        'PivotGridField77
        '
        Me.PivotGridField77.AreaIndex = 27
        Me.PivotGridField77.Caption = "Estado"
        Me.PivotGridField77.FieldName = "estado"
        Me.PivotGridField77.Name = "PivotGridField77"
        '
        'PivotGridField78
        '
        Me.PivotGridField78.AreaIndex = 28
        Me.PivotGridField78.Caption = "Cantidad OC"
        Me.PivotGridField78.CellFormat.FormatString = "#,0.00######"
        Me.PivotGridField78.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField78.FieldName = "cantidad_oc"
        Me.PivotGridField78.Name = "PivotGridField78"
        Me.PivotGridField78.TotalCellFormat.FormatString = "#,0.00######"
        Me.PivotGridField78.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField78.TotalValueFormat.FormatString = "#,0.00######"
        Me.PivotGridField78.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField79
        '
        Me.PivotGridField79.AreaIndex = 18
        Me.PivotGridField79.Caption = "Por Atender OC"
        Me.PivotGridField79.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField79.FieldName = "por_recepcionar"
        Me.PivotGridField79.Name = "PivotGridField79"
        Me.PivotGridField79.TotalCellFormat.FormatString = "#,0.00######"
        Me.PivotGridField79.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField79.TotalValueFormat.FormatString = "#,0.00######"
        Me.PivotGridField79.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField80
        '
        Me.PivotGridField80.AreaIndex = 22
        Me.PivotGridField80.Caption = "Fecha Emisión OC"
        Me.PivotGridField80.FieldName = "fecha_emision_oc"
        Me.PivotGridField80.Name = "PivotGridField80"
        '
        'PivotGridField81
        '
        Me.PivotGridField81.AreaIndex = 23
        Me.PivotGridField81.Caption = "Fecha Vencimiento OC"
        Me.PivotGridField81.FieldName = "fecha_vencimiento_oc"
        Me.PivotGridField81.Name = "PivotGridField81"
        '
        'PivotGridField82
        '
        Me.PivotGridField82.AreaIndex = 29
        Me.PivotGridField82.Caption = "Cant. Padre OC"
        Me.PivotGridField82.CellFormat.FormatString = "#,0.00######"
        Me.PivotGridField82.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField82.FieldName = "cantidad_oc_padre"
        Me.PivotGridField82.Name = "PivotGridField82"
        Me.PivotGridField82.TotalCellFormat.FormatString = "#,0.00######"
        Me.PivotGridField82.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField82.TotalValueFormat.FormatString = "#,0.00######"
        Me.PivotGridField82.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField83
        '
        Me.PivotGridField83.AreaIndex = 30
        Me.PivotGridField83.Caption = "Por Atender Padre"
        Me.PivotGridField83.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField83.FieldName = "por_recepcionar_padre"
        Me.PivotGridField83.Name = "PivotGridField83"
        Me.PivotGridField83.TotalCellFormat.FormatString = "#,0.00######"
        Me.PivotGridField83.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField83.TotalValueFormat.FormatString = "#,0.00######"
        Me.PivotGridField83.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AreaIndex = 31
        Me.PivotGridField1.Caption = "Colección"
        Me.PivotGridField1.FieldName = "coleccion"
        Me.PivotGridField1.Name = "PivotGridField1"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.AreaIndex = 32
        Me.PivotGridField2.Caption = "Tipo Prod."
        Me.PivotGridField2.FieldName = "tipo_producto"
        Me.PivotGridField2.Name = "PivotGridField2"
        '
        'PivotGridField3
        '
        Me.PivotGridField3.AreaIndex = 33
        Me.PivotGridField3.Caption = "Origen"
        Me.PivotGridField3.FieldName = "origen"
        Me.PivotGridField3.Name = "PivotGridField3"
        '
        'PivotGridField4
        '
        Me.PivotGridField4.AreaIndex = 34
        Me.PivotGridField4.Caption = "Tipo Compra"
        Me.PivotGridField4.FieldName = "tipo_compra"
        Me.PivotGridField4.Name = "PivotGridField4"
        '
        'PivotGridField5
        '
        Me.PivotGridField5.AreaIndex = 35
        Me.PivotGridField5.Caption = "Empresa"
        Me.PivotGridField5.FieldName = "empresa"
        Me.PivotGridField5.Name = "PivotGridField5"
        '
        'PivotGridField6
        '
        Me.PivotGridField6.AreaIndex = 36
        Me.PivotGridField6.Caption = "Proveedor Origen"
        Me.PivotGridField6.FieldName = "proveedor_origen"
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'PivotGridField7
        '
        Me.PivotGridField7.AreaIndex = 37
        Me.PivotGridField7.Caption = "Pais Proveedor"
        Me.PivotGridField7.FieldName = "pais_proveedor"
        Me.PivotGridField7.Name = "PivotGridField7"
        '
        'cboCategoria
        '
        Me.cboCategoria.EditValue = ""
        Me.cboCategoria.Location = New System.Drawing.Point(679, 7)
        Me.cboCategoria.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboCategoria.Name = "cboCategoria"
        Me.cboCategoria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboCategoria.Properties.Appearance.Options.UseFont = True
        Me.cboCategoria.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboCategoria.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboCategoria.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboCategoria.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCategoria.Properties.DisplayMember = "categoria"
        Me.cboCategoria.Properties.ForceUpdateEditValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboCategoria.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "categoria"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "idcategoria")})
        Me.cboCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cboCategoria.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.FrameResize
        Me.cboCategoria.Properties.SelectAllItemCaption = "[Todas las Categorías]"
        Me.cboCategoria.Properties.ValueMember = "idcategoria"
        Me.cboCategoria.Size = New System.Drawing.Size(186, 24)
        Me.cboCategoria.TabIndex = 2400
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(604, 10)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 2399
        Me.LabelControl1.Text = "Categoría :"
        '
        'cboMovimiento
        '
        Me.cboMovimiento.EditValue = ""
        Me.cboMovimiento.Location = New System.Drawing.Point(966, 7)
        Me.cboMovimiento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboMovimiento.Name = "cboMovimiento"
        Me.cboMovimiento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboMovimiento.Properties.Appearance.Options.UseFont = True
        Me.cboMovimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboMovimiento.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboMovimiento.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboMovimiento.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboMovimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMovimiento.Properties.DisplayMember = "movimiento_almacen"
        Me.cboMovimiento.Properties.ForceUpdateEditValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboMovimiento.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "movimiento_almacen"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "idmovimiento")})
        Me.cboMovimiento.Properties.LookAndFeel.SkinName = "Black"
        Me.cboMovimiento.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.FrameResize
        Me.cboMovimiento.Properties.SelectAllItemCaption = "[Todos los Movimientos]"
        Me.cboMovimiento.Properties.ValueMember = "idmovimiento"
        Me.cboMovimiento.Size = New System.Drawing.Size(236, 24)
        Me.cboMovimiento.TabIndex = 2402
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(879, 9)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl2.TabIndex = 2401
        Me.LabelControl2.Text = "Movimiento :"
        '
        'DMMovimientos
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1236, 528)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "DMMovimientos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Análisis de Movimientos"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboEmpresas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAlmacenes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMovimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
