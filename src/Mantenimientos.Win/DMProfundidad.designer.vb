Partial Class DMProfundidad
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DMProfundidad))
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
        Me.txtSemana = New DevExpress.XtraEditors.TextEdit()
        Me.txtMes = New DevExpress.XtraEditors.TextEdit()
        Me.cboCategoria = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboMarcas = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboSucursal = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFiltro = New DevExpress.XtraEditors.TextEdit()
        Me.cboTemporada = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscarDatos = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField50 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField45 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField61 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField7 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField8 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField35 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField36 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField9 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField10 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField11 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField12 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField13 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField14 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField15 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField16 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField17 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField18 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField19 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField20 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField22 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField23 = New DevExpress.XtraPivotGrid.PivotGridField()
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
        Me.PivotGridField34 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField40 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colSalidas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField38 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField37 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField39 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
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
        CType(Me.txtSemana.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMarcas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1413, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 455)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1413, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 455)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1413, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 455)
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
        Me.hideContainerRight.Location = New System.Drawing.Point(1390, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(23, 455)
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
        Me.DockPanel1.Size = New System.Drawing.Size(200, 455)
        Me.DockPanel1.Text = "Plantillas"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 29)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(194, 423)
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
        Me.NavBarControl1.Size = New System.Drawing.Size(194, 423)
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
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Controls.Add(Me.txtSemana)
        Me.GroupControl1.Controls.Add(Me.txtMes)
        Me.GroupControl1.Controls.Add(Me.cboCategoria)
        Me.GroupControl1.Controls.Add(Me.cboMarcas)
        Me.GroupControl1.Controls.Add(Me.cboSucursal)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txtFiltro)
        Me.GroupControl1.Controls.Add(Me.cboTemporada)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.btnBuscarDatos)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1389, 44)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "GroupControl1"
        '
        'txtSemana
        '
        Me.txtSemana.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSemana.EnterMoveNextControl = True
        Me.txtSemana.Location = New System.Drawing.Point(219, 12)
        Me.txtSemana.Name = "txtSemana"
        Me.txtSemana.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSemana.Properties.Appearance.Options.UseFont = True
        Me.txtSemana.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSemana.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSemana.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtSemana.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSemana.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSemana.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSemana.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSemana.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSemana.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSemana.Properties.DisplayFormat.FormatString = "n4"
        Me.txtSemana.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSemana.Properties.EditFormat.FormatString = "n4"
        Me.txtSemana.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSemana.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSemana.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSemana.Properties.Mask.EditMask = "n0"
        Me.txtSemana.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSemana.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtSemana.Properties.MaxLength = 20
        Me.txtSemana.Size = New System.Drawing.Size(57, 22)
        Me.txtSemana.TabIndex = 354
        Me.txtSemana.Visible = False
        '
        'txtMes
        '
        Me.txtMes.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtMes.EnterMoveNextControl = True
        Me.txtMes.Location = New System.Drawing.Point(80, 12)
        Me.txtMes.Name = "txtMes"
        Me.txtMes.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMes.Properties.Appearance.Options.UseFont = True
        Me.txtMes.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMes.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtMes.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMes.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtMes.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtMes.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtMes.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMes.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMes.Properties.DisplayFormat.FormatString = "n4"
        Me.txtMes.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMes.Properties.EditFormat.FormatString = "n4"
        Me.txtMes.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMes.Properties.LookAndFeel.SkinName = "Black"
        Me.txtMes.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMes.Properties.Mask.EditMask = "n0"
        Me.txtMes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMes.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMes.Properties.MaxLength = 20
        Me.txtMes.Size = New System.Drawing.Size(57, 22)
        Me.txtMes.TabIndex = 353
        Me.txtMes.Visible = False
        '
        'cboCategoria
        '
        Me.cboCategoria.EditValue = ""
        Me.cboCategoria.EnterMoveNextControl = True
        Me.cboCategoria.Location = New System.Drawing.Point(531, 40)
        Me.cboCategoria.Margin = New System.Windows.Forms.Padding(2)
        Me.cboCategoria.MenuManager = Me.BarManager1
        Me.cboCategoria.Name = "cboCategoria"
        Me.cboCategoria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboCategoria.Properties.Appearance.Options.UseFont = True
        Me.cboCategoria.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboCategoria.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCategoria.Properties.DisplayMember = "categoria"
        Me.cboCategoria.Properties.LookAndFeel.SkinName = "Blue"
        Me.cboCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCategoria.Properties.NullText = " [ Todas las Sucursales ]"
        Me.cboCategoria.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
        Me.cboCategoria.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
        Me.cboCategoria.Properties.SelectAllItemCaption = " [ Todas las Sucursales ]"
        Me.cboCategoria.Properties.ShowButtons = False
        Me.cboCategoria.Properties.ShowPopupCloseButton = False
        Me.cboCategoria.Properties.ValueMember = "idcategoria"
        Me.cboCategoria.Size = New System.Drawing.Size(186, 22)
        Me.cboCategoria.TabIndex = 352
        Me.cboCategoria.Visible = False
        '
        'cboMarcas
        '
        Me.cboMarcas.EditValue = ""
        Me.cboMarcas.EnterMoveNextControl = True
        Me.cboMarcas.Location = New System.Drawing.Point(858, 10)
        Me.cboMarcas.Margin = New System.Windows.Forms.Padding(2)
        Me.cboMarcas.MenuManager = Me.BarManager1
        Me.cboMarcas.Name = "cboMarcas"
        Me.cboMarcas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboMarcas.Properties.Appearance.Options.UseFont = True
        Me.cboMarcas.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboMarcas.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboMarcas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMarcas.Properties.DisplayMember = "marca"
        Me.cboMarcas.Properties.LookAndFeel.SkinName = "Blue"
        Me.cboMarcas.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboMarcas.Properties.NullText = " [ Todas las Sucursales ]"
        Me.cboMarcas.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
        Me.cboMarcas.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
        Me.cboMarcas.Properties.SelectAllItemCaption = " [ Todas las Sucursales ]"
        Me.cboMarcas.Properties.ShowButtons = False
        Me.cboMarcas.Properties.ShowPopupCloseButton = False
        Me.cboMarcas.Properties.ValueMember = "codigo_marca"
        Me.cboMarcas.Size = New System.Drawing.Size(186, 22)
        Me.cboMarcas.TabIndex = 351
        Me.cboMarcas.Visible = False
        '
        'cboSucursal
        '
        Me.cboSucursal.EditValue = ""
        Me.cboSucursal.EnterMoveNextControl = True
        Me.cboSucursal.Location = New System.Drawing.Point(77, 40)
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
        Me.cboSucursal.TabIndex = 350
        Me.cboSucursal.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(470, 45)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl4.TabIndex = 343
        Me.LabelControl4.Text = "Categoria :"
        Me.LabelControl4.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(459, 15)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl6.TabIndex = 342
        Me.LabelControl6.Text = "Temporada :"
        Me.LabelControl6.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(166, 17)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl5.TabIndex = 341
        Me.LabelControl5.Text = "Semana :"
        Me.LabelControl5.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(47, 17)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl8.TabIndex = 340
        Me.LabelControl8.Text = "Mes :"
        Me.LabelControl8.Visible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(20, 45)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl7.TabIndex = 335
        Me.LabelControl7.Text = "Sucursal :"
        Me.LabelControl7.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(16, 77)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(98, 14)
        Me.LabelControl3.TabIndex = 334
        Me.LabelControl3.Text = "Código Producto :"
        Me.LabelControl3.Visible = False
        '
        'txtFiltro
        '
        Me.txtFiltro.Location = New System.Drawing.Point(117, 72)
        Me.txtFiltro.MenuManager = Me.BarManager1
        Me.txtFiltro.Name = "txtFiltro"
        Me.txtFiltro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtFiltro.Properties.Appearance.Options.UseFont = True
        Me.txtFiltro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFiltro.Size = New System.Drawing.Size(280, 22)
        Me.txtFiltro.TabIndex = 333
        Me.txtFiltro.Visible = False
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
        Me.cboTemporada.Location = New System.Drawing.Point(531, 11)
        Me.cboTemporada.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTemporada.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboTemporada.Mostrar_Codigo = False
        Me.cboTemporada.Name = "cboTemporada"
        Me.cboTemporada.Siguiente_Control = True
        Me.cboTemporada.Size = New System.Drawing.Size(186, 22)
        Me.cboTemporada.TabIndex = 244
        Me.cboTemporada.Tabla = Nothing
        Me.cboTemporada.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Temporadas
        Me.cboTemporada.VerRegistro = False
        Me.cboTemporada.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(816, 14)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl1.TabIndex = 235
        Me.LabelControl1.Text = "Marca :"
        Me.LabelControl1.Visible = False
        '
        'btnBuscarDatos
        '
        Me.btnBuscarDatos.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscarDatos.Appearance.Options.UseFont = True
        Me.btnBuscarDatos.Image = CType(resources.GetObject("btnBuscarDatos.Image"), System.Drawing.Image)
        Me.btnBuscarDatos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscarDatos.Location = New System.Drawing.Point(324, 6)
        Me.btnBuscarDatos.LookAndFeel.SkinName = "Blue"
        Me.btnBuscarDatos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscarDatos.Name = "btnBuscarDatos"
        Me.btnBuscarDatos.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscarDatos.TabIndex = 225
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 43)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1389, 403)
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
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField5, Me.PivotGridField50, Me.PivotGridField45, Me.PivotGridField61, Me.PivotGridField1, Me.PivotGridField2, Me.PivotGridField3, Me.PivotGridField4, Me.PivotGridField6, Me.PivotGridField7, Me.PivotGridField8, Me.PivotGridField35, Me.PivotGridField36, Me.PivotGridField9, Me.PivotGridField10, Me.PivotGridField11, Me.PivotGridField12, Me.PivotGridField13, Me.PivotGridField14, Me.PivotGridField15, Me.PivotGridField16, Me.PivotGridField17, Me.PivotGridField18, Me.PivotGridField19, Me.PivotGridField20, Me.PivotGridField21, Me.PivotGridField22, Me.PivotGridField23, Me.PivotGridField24, Me.PivotGridField25, Me.PivotGridField26, Me.PivotGridField27, Me.PivotGridField28, Me.PivotGridField29, Me.PivotGridField30, Me.PivotGridField31, Me.PivotGridField32, Me.PivotGridField33, Me.PivotGridField34, Me.PivotGridField40, Me.colSalidas, Me.PivotGridField38, Me.PivotGridField37, Me.PivotGridField39})
        Me.PivotGridControl1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.PivotGridControl1.Location = New System.Drawing.Point(2, 2)
        Me.PivotGridControl1.LookAndFeel.SkinName = "Visual Studio 2013 Blue"
        Me.PivotGridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PivotGridControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.HorizontalScrolling = DevExpress.XtraPivotGrid.PivotGridScrolling.CellsArea
        Me.PivotGridControl1.OptionsMenu.EnableFieldValueMenu = False
        Me.PivotGridControl1.OptionsMenu.EnableHeaderAreaMenu = False
        Me.PivotGridControl1.OptionsMenu.EnableHeaderMenu = False
        Me.PivotGridControl1.OptionsPrint.MergeColumnFieldValues = False
        Me.PivotGridControl1.OptionsPrint.MergeRowFieldValues = False
        Me.PivotGridControl1.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintHorzLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintRowHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintUnusedFilterFields = False
        Me.PivotGridControl1.OptionsPrint.PrintVertLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.UsePrintAppearance = True
        Me.PivotGridControl1.OptionsView.ShowRowTotals = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(1385, 399)
        Me.PivotGridControl1.TabIndex = 7
        '
        'PivotGridField5
        '
        Me.PivotGridField5.AreaIndex = 0
        Me.PivotGridField5.Caption = "Empresa"
        Me.PivotGridField5.FieldName = "empresa"
        Me.PivotGridField5.Name = "PivotGridField5"
        '
        'PivotGridField50
        '
        Me.PivotGridField50.AreaIndex = 1
        Me.PivotGridField50.Caption = "Categoria"
        Me.PivotGridField50.FieldName = "categoria"
        Me.PivotGridField50.Name = "PivotGridField50"
        '
        'PivotGridField45
        '
        Me.PivotGridField45.AreaIndex = 2
        Me.PivotGridField45.Caption = "Linea"
        Me.PivotGridField45.FieldName = "linea"
        Me.PivotGridField45.Name = "PivotGridField45"
        '
        'PivotGridField61
        '
        Me.PivotGridField61.AreaIndex = 3
        Me.PivotGridField61.Caption = "Código Padre"
        Me.PivotGridField61.FieldName = "codigo_padre"
        Me.PivotGridField61.Name = "PivotGridField61"
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AreaIndex = 4
        Me.PivotGridField1.Caption = "Descripción Padre"
        Me.PivotGridField1.FieldName = "descripcion_padre"
        Me.PivotGridField1.Name = "PivotGridField1"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.AreaIndex = 5
        Me.PivotGridField2.Caption = "Código Hijo"
        Me.PivotGridField2.FieldName = "codigo_producto"
        Me.PivotGridField2.Name = "PivotGridField2"
        '
        'PivotGridField3
        '
        Me.PivotGridField3.AreaIndex = 6
        Me.PivotGridField3.Caption = "Descripción Hijo"
        Me.PivotGridField3.FieldName = "producto"
        Me.PivotGridField3.Name = "PivotGridField3"
        '
        'PivotGridField4
        '
        Me.PivotGridField4.AreaIndex = 7
        Me.PivotGridField4.Caption = "Marca"
        Me.PivotGridField4.FieldName = "marca"
        Me.PivotGridField4.Name = "PivotGridField4"
        '
        'PivotGridField6
        '
        Me.PivotGridField6.AreaIndex = 8
        Me.PivotGridField6.Caption = "Colección"
        Me.PivotGridField6.FieldName = "coleccion"
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'PivotGridField7
        '
        Me.PivotGridField7.AreaIndex = 9
        Me.PivotGridField7.Caption = "Origen"
        Me.PivotGridField7.FieldName = "hecho_en"
        Me.PivotGridField7.Name = "PivotGridField7"
        '
        'PivotGridField8
        '
        Me.PivotGridField8.AreaIndex = 10
        Me.PivotGridField8.Caption = "Temporada"
        Me.PivotGridField8.FieldName = "temporada"
        Me.PivotGridField8.Name = "PivotGridField8"
        '
        'PivotGridField35
        '
        Me.PivotGridField35.AreaIndex = 11
        Me.PivotGridField35.Caption = "Sucursal"
        Me.PivotGridField35.FieldName = "sucursal"
        Me.PivotGridField35.Name = "PivotGridField35"
        '
        'PivotGridField36
        '
        Me.PivotGridField36.AreaIndex = 12
        Me.PivotGridField36.Caption = "Mes"
        Me.PivotGridField36.FieldName = "mes"
        Me.PivotGridField36.Name = "PivotGridField36"
        '
        'PivotGridField9
        '
        Me.PivotGridField9.AreaIndex = 13
        Me.PivotGridField9.Caption = "Semana"
        Me.PivotGridField9.FieldName = "semana"
        Me.PivotGridField9.Name = "PivotGridField9"
        '
        'PivotGridField10
        '
        Me.PivotGridField10.AreaIndex = 14
        Me.PivotGridField10.Caption = "Venta Unid. Actual"
        Me.PivotGridField10.FieldName = "venta_unid_actual"
        Me.PivotGridField10.Name = "PivotGridField10"
        '
        'PivotGridField11
        '
        Me.PivotGridField11.AreaIndex = 15
        Me.PivotGridField11.Caption = "Venta Neta Actual"
        Me.PivotGridField11.FieldName = "venta_neta_actual"
        Me.PivotGridField11.Name = "PivotGridField11"
        '
        'PivotGridField12
        '
        Me.PivotGridField12.AreaIndex = 16
        Me.PivotGridField12.Caption = "Costo Venta Actual"
        Me.PivotGridField12.FieldName = "costo_venta_actual"
        Me.PivotGridField12.Name = "PivotGridField12"
        '
        'PivotGridField13
        '
        Me.PivotGridField13.AreaIndex = 17
        Me.PivotGridField13.Caption = "Venta Unid. Hist."
        Me.PivotGridField13.FieldName = "venta_unid_hist"
        Me.PivotGridField13.Name = "PivotGridField13"
        '
        'PivotGridField14
        '
        Me.PivotGridField14.AreaIndex = 18
        Me.PivotGridField14.Caption = "Venta Neta Hist."
        Me.PivotGridField14.FieldName = "venta_neta_hist"
        Me.PivotGridField14.Name = "PivotGridField14"
        '
        'PivotGridField15
        '
        Me.PivotGridField15.AreaIndex = 19
        Me.PivotGridField15.Caption = "Costo Venta Hist."
        Me.PivotGridField15.FieldName = "costo_venta_hist"
        Me.PivotGridField15.Name = "PivotGridField15"
        '
        'PivotGridField16
        '
        Me.PivotGridField16.AreaIndex = 20
        Me.PivotGridField16.Caption = "Venta Unid. Hist. 1"
        Me.PivotGridField16.FieldName = "venta_unid_hist_1"
        Me.PivotGridField16.Name = "PivotGridField16"
        '
        'PivotGridField17
        '
        Me.PivotGridField17.AreaIndex = 21
        Me.PivotGridField17.Caption = "Venta Neta Hist. 1"
        Me.PivotGridField17.FieldName = "venta_neta_hist_1"
        Me.PivotGridField17.Name = "PivotGridField17"
        '
        'PivotGridField18
        '
        Me.PivotGridField18.AreaIndex = 22
        Me.PivotGridField18.Caption = "Costo Venta Hist. 1"
        Me.PivotGridField18.FieldName = "costo_venta_hist_1"
        Me.PivotGridField18.Name = "PivotGridField18"
        '
        'PivotGridField19
        '
        Me.PivotGridField19.AreaIndex = 23
        Me.PivotGridField19.Caption = "Unid. Semana Anterior 1"
        Me.PivotGridField19.FieldName = "unid_semana_anterior1"
        Me.PivotGridField19.Name = "PivotGridField19"
        '
        'PivotGridField20
        '
        Me.PivotGridField20.AreaIndex = 24
        Me.PivotGridField20.Caption = "Venta Semana Anterior 1"
        Me.PivotGridField20.FieldName = "venta_semana_anterior1"
        Me.PivotGridField20.Name = "PivotGridField20"
        '
        'PivotGridField21
        '
        Me.PivotGridField21.AreaIndex = 25
        Me.PivotGridField21.Caption = "Costo Semana Anterior 1"
        Me.PivotGridField21.FieldName = "costo_semana_anterior1"
        Me.PivotGridField21.Name = "PivotGridField21"
        '
        'PivotGridField22
        '
        Me.PivotGridField22.AreaIndex = 26
        Me.PivotGridField22.Caption = "Unid. Semana Anterior 2"
        Me.PivotGridField22.FieldName = "unid_semana_anterior2"
        Me.PivotGridField22.Name = "PivotGridField22"
        '
        'PivotGridField23
        '
        Me.PivotGridField23.AreaIndex = 27
        Me.PivotGridField23.Caption = "Venta Semana Anterior 2"
        Me.PivotGridField23.FieldName = "venta_semana_anterior2"
        Me.PivotGridField23.Name = "PivotGridField23"
        '
        'PivotGridField24
        '
        Me.PivotGridField24.AreaIndex = 28
        Me.PivotGridField24.Caption = "Costo Semana Anterior 2"
        Me.PivotGridField24.FieldName = "costo_semana_anterior2"
        Me.PivotGridField24.Name = "PivotGridField24"
        '
        'PivotGridField25
        '
        Me.PivotGridField25.AreaIndex = 29
        Me.PivotGridField25.Caption = "Metraje"
        Me.PivotGridField25.FieldName = "metraje"
        Me.PivotGridField25.Name = "PivotGridField25"
        '
        'PivotGridField26
        '
        Me.PivotGridField26.AreaIndex = 30
        Me.PivotGridField26.Caption = "Cubicaje"
        Me.PivotGridField26.FieldName = "cubicaje"
        Me.PivotGridField26.Name = "PivotGridField26"
        '
        'PivotGridField27
        '
        Me.PivotGridField27.AreaIndex = 31
        Me.PivotGridField27.Caption = "Inventario"
        Me.PivotGridField27.FieldName = "inventario"
        Me.PivotGridField27.Name = "PivotGridField27"
        '
        'PivotGridField28
        '
        Me.PivotGridField28.AreaIndex = 32
        Me.PivotGridField28.Caption = "Inventario Costo"
        Me.PivotGridField28.FieldName = "inventario_costo"
        Me.PivotGridField28.Name = "PivotGridField28"
        '
        'PivotGridField29
        '
        Me.PivotGridField29.AreaIndex = 33
        Me.PivotGridField29.Caption = "Inventario Semana 1"
        Me.PivotGridField29.FieldName = "inventario_semana1"
        Me.PivotGridField29.Name = "PivotGridField29"
        '
        'PivotGridField30
        '
        Me.PivotGridField30.AreaIndex = 34
        Me.PivotGridField30.Caption = "Inventario Costo Semana 1"
        Me.PivotGridField30.FieldName = "inventario_costo_semana1"
        Me.PivotGridField30.Name = "PivotGridField30"
        '
        'PivotGridField31
        '
        Me.PivotGridField31.AreaIndex = 35
        Me.PivotGridField31.Caption = "Inventario 1"
        Me.PivotGridField31.FieldName = "inventario_1"
        Me.PivotGridField31.Name = "PivotGridField31"
        '
        'PivotGridField32
        '
        Me.PivotGridField32.AreaIndex = 36
        Me.PivotGridField32.Caption = "Inventario Costo 1"
        Me.PivotGridField32.FieldName = "inventario_costo_1"
        Me.PivotGridField32.Name = "PivotGridField32"
        '
        'PivotGridField33
        '
        Me.PivotGridField33.AreaIndex = 37
        Me.PivotGridField33.Caption = "Dias Estancia"
        Me.PivotGridField33.FieldName = "dias_estancia"
        Me.PivotGridField33.Name = "PivotGridField33"
        '
        'PivotGridField34
        '
        Me.PivotGridField34.AreaIndex = 38
        Me.PivotGridField34.Caption = "Edad"
        Me.PivotGridField34.FieldName = "edad"
        Me.PivotGridField34.Name = "PivotGridField34"
        '
        'PivotGridField40
        '
        Me.PivotGridField40.AreaIndex = 39
        Me.PivotGridField40.Caption = "PVP"
        Me.PivotGridField40.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField40.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField40.EmptyCellText = "0.00"
        Me.PivotGridField40.EmptyValueText = "0.00"
        Me.PivotGridField40.FieldName = "pvp"
        Me.PivotGridField40.GrandTotalCellFormat.FormatString = "#,0.00"
        Me.PivotGridField40.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField40.Name = "PivotGridField40"
        Me.PivotGridField40.TotalCellFormat.FormatString = "#,0.00"
        Me.PivotGridField40.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField40.TotalValueFormat.FormatString = "#,0.00"
        Me.PivotGridField40.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'colSalidas
        '
        Me.colSalidas.AreaIndex = 40
        Me.colSalidas.Caption = "Meta Venta Actual"
        Me.colSalidas.CellFormat.FormatString = "#,0.00"
        Me.colSalidas.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSalidas.EmptyCellText = "0.00"
        Me.colSalidas.EmptyValueText = "0.00"
        Me.colSalidas.GrandTotalCellFormat.FormatString = "#,0.00"
        Me.colSalidas.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSalidas.Name = "colSalidas"
        Me.colSalidas.TotalCellFormat.FormatString = "#,0.00"
        Me.colSalidas.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSalidas.TotalValueFormat.FormatString = "#,0.00"
        Me.colSalidas.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField38
        '
        Me.PivotGridField38.AreaIndex = 41
        Me.PivotGridField38.Caption = "Contrib. Meta Actual"
        Me.PivotGridField38.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField38.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField38.FieldName = "contrib_meta_actual"
        Me.PivotGridField38.Name = "PivotGridField38"
        '
        'PivotGridField37
        '
        Me.PivotGridField37.AreaIndex = 42
        Me.PivotGridField37.Caption = "Grupo Canal"
        Me.PivotGridField37.FieldName = "grupo_canal"
        Me.PivotGridField37.Name = "PivotGridField37"
        '
        'PivotGridField39
        '
        Me.PivotGridField39.AreaIndex = 43
        Me.PivotGridField39.Caption = "Fecha Documento"
        Me.PivotGridField39.FieldName = "fecha_documento"
        Me.PivotGridField39.Name = "PivotGridField39"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(167, 15)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(16, 15)
        Me.LabelControl2.TabIndex = 358
        Me.LabelControl2.Text = "Al :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(18, 15)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(25, 15)
        Me.LabelControl9.TabIndex = 357
        Me.LabelControl9.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(187, 12)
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
        Me.deFechaFin.TabIndex = 356
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(47, 12)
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
        Me.deFechaInicio.TabIndex = 355
        '
        'DMProfundidad
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1413, 489)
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
        Me.Name = "DMProfundidad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Profundidad"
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
        CType(Me.txtSemana.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMarcas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
