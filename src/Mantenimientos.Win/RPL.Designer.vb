<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RPL
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPL))
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportarFull = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.btnGuardaPlantilla = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnVerPlantilla = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavLista2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboMarcas = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAlmacenes = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.chkCorporativo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField7 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField11 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField12 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField13 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField14 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField15 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField16 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField8 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField17 = New DevExpress.XtraPivotGrid.PivotGridField()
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
        Me.PivotGridField35 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField36 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField37 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField38 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField39 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField40 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField41 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField20 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField9 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField10 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField18 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField19 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField22 = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboMarcas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAlmacenes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCorporativo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'hiloDatos
        '
        '
        'BarManager1
        '
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnEditar, Me.btnAnular, Me.btnEliminar, Me.btnExportar, Me.btnActualizar, Me.btnAuditoria, Me.btnSalir, Me.beProgreso, Me.btnExportarFull})
        Me.BarManager1.MaxItemId = 10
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportarFull, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.AutoPopupMode = DevExpress.XtraBars.BarAutoPopupMode.OnlyMenu
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 4
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnExportarFull
        '
        Me.btnExportarFull.Caption = "Exportar Full [F6]"
        Me.btnExportarFull.Id = 9
        Me.btnExportarFull.Name = "btnExportarFull"
        Me.btnExportarFull.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnActualizar.Id = 5
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1336, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 351)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1336, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 351)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1336, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 351)
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(1308, 0)
        Me.hideContainerRight.Margin = New System.Windows.Forms.Padding(1)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(28, 351)
        Me.hideContainerRight.Text = "Plantillas"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("1675ca1f-04ab-4b25-b1d9-25ccf4addd85")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 351)
        Me.DockPanel1.Text = "Plantillas"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 32)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(194, 316)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavLista2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.btnGuardaPlantilla, Me.btnVerPlantilla})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavBarControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 194
        Me.NavBarControl1.Size = New System.Drawing.Size(194, 316)
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Operaciones"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.btnGuardaPlantilla), New DevExpress.XtraNavBar.NavBarItemLink(Me.btnVerPlantilla)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'btnGuardaPlantilla
        '
        Me.btnGuardaPlantilla.Caption = "Guardar"
        Me.btnGuardaPlantilla.Name = "btnGuardaPlantilla"
        Me.btnGuardaPlantilla.SmallImage = My.Resources.Resources.accept
        '
        'btnVerPlantilla
        '
        Me.btnVerPlantilla.Caption = "Lista Plantillas"
        Me.btnVerPlantilla.Name = "btnVerPlantilla"
        Me.btnVerPlantilla.SmallImage = My.Resources.Resources.accept_page2
        '
        'NavLista2
        '
        Me.NavLista2.Caption = "Lista"
        Me.NavLista2.Expanded = True
        Me.NavLista2.Name = "NavLista2"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnNuevo.Id = 0
        Me.btnNuevo.LargeGlyph = My.Resources.Resources.add3
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEditar.Id = 1
        Me.btnEditar.LargeGlyph = My.Resources.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAnular
        '
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAnular.Id = 2
        Me.btnAnular.LargeGlyph = My.Resources.Resources.block2
        Me.btnAnular.Name = "btnAnular"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Id = 3
        Me.btnEliminar.LargeGlyph = My.Resources.Resources.delete1
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = My.Resources.Resources.database_lock
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.cboMarcas)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cboAlmacenes)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.chkCorporativo)
        Me.GroupControl1.Location = New System.Drawing.Point(-1, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1305, 47)
        Me.GroupControl1.TabIndex = 8
        '
        'cboMarcas
        '
        Me.cboMarcas.EditValue = ""
        Me.cboMarcas.Location = New System.Drawing.Point(76, 7)
        Me.cboMarcas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboMarcas.Name = "cboMarcas"
        Me.cboMarcas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboMarcas.Properties.Appearance.Options.UseFont = True
        Me.cboMarcas.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboMarcas.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboMarcas.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboMarcas.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboMarcas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMarcas.Properties.DisplayMember = "marca"
        Me.cboMarcas.Properties.ForceUpdateEditValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboMarcas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "marca"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("", "codigo_marca")})
        Me.cboMarcas.Properties.LookAndFeel.SkinName = "Black"
        Me.cboMarcas.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboMarcas.Properties.SelectAllItemCaption = "[Todos los Almacénes]"
        Me.cboMarcas.Properties.ValueMember = "codigo_marca"
        Me.cboMarcas.Size = New System.Drawing.Size(220, 24)
        Me.cboMarcas.TabIndex = 234
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(14, 11)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl1.TabIndex = 233
        Me.LabelControl1.Text = "Marcas :"
        '
        'cboAlmacenes
        '
        Me.cboAlmacenes.EditValue = ""
        Me.cboAlmacenes.Location = New System.Drawing.Point(394, 10)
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
        Me.cboAlmacenes.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboAlmacenes.Properties.SelectAllItemCaption = "[Todos los Almacénes]"
        Me.cboAlmacenes.Properties.ValueMember = "idalmacen"
        Me.cboAlmacenes.Size = New System.Drawing.Size(220, 24)
        Me.cboAlmacenes.TabIndex = 232
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(323, 12)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl7.TabIndex = 231
        Me.LabelControl7.Text = "Almacén :"
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(622, 4)
        Me.btnBuscar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(38, 37)
        Me.btnBuscar.TabIndex = 4
        '
        'chkCorporativo
        '
        Me.chkCorporativo.EditValue = True
        Me.chkCorporativo.Location = New System.Drawing.Point(969, 7)
        Me.chkCorporativo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCorporativo.MenuManager = Me.BarManager1
        Me.chkCorporativo.Name = "chkCorporativo"
        Me.chkCorporativo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkCorporativo.Properties.Appearance.Options.UseFont = True
        Me.chkCorporativo.Properties.Caption = "Corporativo"
        Me.chkCorporativo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCorporativo.Size = New System.Drawing.Size(118, 22)
        Me.chkCorporativo.TabIndex = 0
        Me.chkCorporativo.Visible = False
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
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 47)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(594, 304)
        Me.gcPrincipal.TabIndex = 1
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField3, Me.PivotGridField4, Me.PivotGridField5, Me.PivotGridField7, Me.PivotGridField11, Me.PivotGridField12, Me.PivotGridField13, Me.PivotGridField14, Me.PivotGridField6, Me.PivotGridField15, Me.PivotGridField16, Me.PivotGridField8, Me.PivotGridField17, Me.PivotGridField24, Me.PivotGridField25, Me.PivotGridField26, Me.PivotGridField27, Me.PivotGridField28, Me.PivotGridField29, Me.PivotGridField30, Me.PivotGridField31, Me.PivotGridField32, Me.PivotGridField33, Me.PivotGridField34, Me.PivotGridField35, Me.PivotGridField36, Me.PivotGridField37, Me.PivotGridField38, Me.PivotGridField39, Me.PivotGridField40, Me.PivotGridField41, Me.PivotGridField20, Me.PivotGridField2, Me.PivotGridField9, Me.PivotGridField10, Me.PivotGridField21, Me.PivotGridField18, Me.PivotGridField19, Me.PivotGridField22})
        Me.PivotGridControl1.Location = New System.Drawing.Point(2, 47)
        Me.PivotGridControl1.LookAndFeel.SkinName = "Blue"
        Me.PivotGridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PivotGridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.HorizontalScrolling = DevExpress.XtraPivotGrid.PivotGridScrolling.Control
        Me.PivotGridControl1.OptionsPrint.MergeColumnFieldValues = False
        Me.PivotGridControl1.OptionsPrint.MergeRowFieldValues = False
        Me.PivotGridControl1.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintHeadersOnEveryPage = True
        Me.PivotGridControl1.OptionsPrint.PrintHorzLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintRowHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintVertLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotalHeader = False
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowRowTotals = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(1302, 304)
        Me.PivotGridControl1.TabIndex = 13
        '
        'PivotGridField1
        '
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField1.AreaIndex = 9
        Me.PivotGridField1.Caption = "Código"
        Me.PivotGridField1.FieldName = "codigo_producto"
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.Width = 97
        '
        'PivotGridField3
        '
        Me.PivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField3.AreaIndex = 0
        Me.PivotGridField3.Caption = "Stock"
        Me.PivotGridField3.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField3.EmptyCellText = "0"
        Me.PivotGridField3.EmptyValueText = "0"
        Me.PivotGridField3.FieldName = "stock"
        Me.PivotGridField3.Name = "PivotGridField3"
        '
        'PivotGridField4
        '
        Me.PivotGridField4.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField4.AreaIndex = 0
        Me.PivotGridField4.Caption = "Almacén"
        Me.PivotGridField4.FieldName = "almacen"
        Me.PivotGridField4.Name = "PivotGridField4"
        '
        'PivotGridField5
        '
        Me.PivotGridField5.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField5.AreaIndex = 7
        Me.PivotGridField5.Caption = "Padre"
        Me.PivotGridField5.FieldName = "codigo_padre"
        Me.PivotGridField5.Name = "PivotGridField5"
        '
        'PivotGridField7
        '
        Me.PivotGridField7.AreaIndex = 9
        Me.PivotGridField7.Caption = "Venta Unit."
        Me.PivotGridField7.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField7.EmptyCellText = "0"
        Me.PivotGridField7.EmptyValueText = "0"
        Me.PivotGridField7.FieldName = "unidades_vendidas"
        Me.PivotGridField7.Name = "PivotGridField7"
        '
        'PivotGridField11
        '
        Me.PivotGridField11.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField11.AreaIndex = 3
        Me.PivotGridField11.Caption = "Categoria"
        Me.PivotGridField11.FieldName = "categoria"
        Me.PivotGridField11.Name = "PivotGridField11"
        '
        'PivotGridField12
        '
        Me.PivotGridField12.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField12.AreaIndex = 4
        Me.PivotGridField12.Caption = "Linea"
        Me.PivotGridField12.FieldName = "linea"
        Me.PivotGridField12.Name = "PivotGridField12"
        '
        'PivotGridField13
        '
        Me.PivotGridField13.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField13.AreaIndex = 5
        Me.PivotGridField13.Caption = "Marca"
        Me.PivotGridField13.FieldName = "marca"
        Me.PivotGridField13.Name = "PivotGridField13"
        '
        'PivotGridField14
        '
        Me.PivotGridField14.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField14.AreaIndex = 6
        Me.PivotGridField14.Caption = "Temporada"
        Me.PivotGridField14.FieldName = "temporada"
        Me.PivotGridField14.Name = "PivotGridField14"
        '
        'PivotGridField6
        '
        Me.PivotGridField6.AreaIndex = 10
        Me.PivotGridField6.Caption = "OO CD"
        Me.PivotGridField6.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField6.EmptyCellText = "0"
        Me.PivotGridField6.EmptyValueText = "0"
        Me.PivotGridField6.FieldName = "en_oc_simple"
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'PivotGridField15
        '
        Me.PivotGridField15.AreaIndex = 11
        Me.PivotGridField15.Caption = "OO TDA"
        Me.PivotGridField15.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField15.EmptyCellText = "0"
        Me.PivotGridField15.EmptyValueText = "0"
        Me.PivotGridField15.FieldName = "predistribuido"
        Me.PivotGridField15.Name = "PivotGridField15"
        '
        'PivotGridField16
        '
        Me.PivotGridField16.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField16.AreaIndex = 10
        Me.PivotGridField16.Caption = "Descripción"
        Me.PivotGridField16.FieldName = "producto"
        Me.PivotGridField16.Name = "PivotGridField16"
        '
        'PivotGridField8
        '
        Me.PivotGridField8.AreaIndex = 13
        Me.PivotGridField8.Caption = "Costo Unit."
        Me.PivotGridField8.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField8.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField8.EmptyCellText = "0"
        Me.PivotGridField8.EmptyValueText = "0"
        Me.PivotGridField8.FieldName = "costo_unitario"
        Me.PivotGridField8.Name = "PivotGridField8"
        '
        'PivotGridField17
        '
        Me.PivotGridField17.AreaIndex = 12
        Me.PivotGridField17.Caption = "PVP"
        Me.PivotGridField17.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField17.EmptyCellText = "0"
        Me.PivotGridField17.EmptyValueText = "0"
        Me.PivotGridField17.FieldName = "precio_publico"
        Me.PivotGridField17.Name = "PivotGridField17"
        '
        'PivotGridField24
        '
        Me.PivotGridField24.AreaIndex = 0
        Me.PivotGridField24.Caption = "Sublinea"
        Me.PivotGridField24.FieldName = "sublinea"
        Me.PivotGridField24.Name = "PivotGridField24"
        '
        'PivotGridField25
        '
        Me.PivotGridField25.AreaIndex = 16
        Me.PivotGridField25.Caption = "Disponible CD"
        Me.PivotGridField25.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField25.FieldName = "disponible_cd"
        Me.PivotGridField25.Name = "PivotGridField25"
        '
        'PivotGridField26
        '
        Me.PivotGridField26.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField26.AreaIndex = 14
        Me.PivotGridField26.Caption = "Precio Vigente"
        Me.PivotGridField26.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField26.EmptyCellText = "0"
        Me.PivotGridField26.EmptyValueText = "0"
        Me.PivotGridField26.Name = "PivotGridField26"
        '
        'PivotGridField27
        '
        Me.PivotGridField27.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField27.AreaIndex = 0
        Me.PivotGridField27.Caption = "Fecha Actualización"
        Me.PivotGridField27.CellFormat.FormatString = "d"
        Me.PivotGridField27.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.PivotGridField27.FieldName = "proceso"
        Me.PivotGridField27.Name = "PivotGridField27"
        '
        'PivotGridField28
        '
        Me.PivotGridField28.AreaIndex = 1
        Me.PivotGridField28.Caption = "Disponible Real"
        Me.PivotGridField28.EmptyCellText = "0"
        Me.PivotGridField28.EmptyValueText = "0"
        Me.PivotGridField28.FieldName = "disponible"
        Me.PivotGridField28.Name = "PivotGridField28"
        '
        'PivotGridField29
        '
        Me.PivotGridField29.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField29.AreaIndex = 2
        Me.PivotGridField29.Caption = "Colección"
        Me.PivotGridField29.FieldName = "coleccion"
        Me.PivotGridField29.Name = "PivotGridField29"
        '
        'PivotGridField30
        '
        Me.PivotGridField30.AreaIndex = 2
        Me.PivotGridField30.Caption = "Tipo Producto"
        Me.PivotGridField30.FieldName = "tipoproducto"
        Me.PivotGridField30.Name = "PivotGridField30"
        '
        'PivotGridField31
        '
        Me.PivotGridField31.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField31.AreaIndex = 1
        Me.PivotGridField31.Caption = "Origen"
        Me.PivotGridField31.FieldName = "origen"
        Me.PivotGridField31.Name = "PivotGridField31"
        '
        'PivotGridField32
        '
        Me.PivotGridField32.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField32.AreaIndex = 3
        Me.PivotGridField32.Caption = "GR Tránsito"
        Me.PivotGridField32.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField32.EmptyCellText = "0"
        Me.PivotGridField32.EmptyValueText = "0"
        Me.PivotGridField32.FieldName = "guias_transito"
        Me.PivotGridField32.Name = "PivotGridField32"
        '
        'PivotGridField33
        '
        Me.PivotGridField33.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField33.AreaIndex = 1
        Me.PivotGridField33.Caption = "TRFs Activas"
        Me.PivotGridField33.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField33.EmptyCellText = "0"
        Me.PivotGridField33.EmptyValueText = "0"
        Me.PivotGridField33.FieldName = "trf_transito"
        Me.PivotGridField33.Name = "PivotGridField33"
        '
        'PivotGridField34
        '
        Me.PivotGridField34.AreaIndex = 3
        Me.PivotGridField34.Caption = "S0"
        Me.PivotGridField34.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField34.EmptyCellText = "0"
        Me.PivotGridField34.EmptyValueText = "0"
        Me.PivotGridField34.FieldName = "sem0"
        Me.PivotGridField34.Name = "PivotGridField34"
        '
        'PivotGridField35
        '
        Me.PivotGridField35.AreaIndex = 4
        Me.PivotGridField35.Caption = "S1"
        Me.PivotGridField35.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField35.EmptyCellText = "0"
        Me.PivotGridField35.EmptyValueText = "0"
        Me.PivotGridField35.FieldName = "sem1"
        Me.PivotGridField35.Name = "PivotGridField35"
        '
        'PivotGridField36
        '
        Me.PivotGridField36.AreaIndex = 5
        Me.PivotGridField36.Caption = "S2"
        Me.PivotGridField36.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField36.EmptyCellText = "0"
        Me.PivotGridField36.EmptyValueText = "0"
        Me.PivotGridField36.FieldName = "sem2"
        Me.PivotGridField36.Name = "PivotGridField36"
        '
        'PivotGridField37
        '
        Me.PivotGridField37.AreaIndex = 6
        Me.PivotGridField37.Caption = "S3"
        Me.PivotGridField37.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField37.EmptyCellText = "0"
        Me.PivotGridField37.EmptyValueText = "0"
        Me.PivotGridField37.FieldName = "sem3"
        Me.PivotGridField37.Name = "PivotGridField37"
        '
        'PivotGridField38
        '
        Me.PivotGridField38.AreaIndex = 7
        Me.PivotGridField38.Caption = "S4"
        Me.PivotGridField38.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField38.EmptyCellText = "0"
        Me.PivotGridField38.EmptyValueText = "0"
        Me.PivotGridField38.FieldName = "sem4"
        Me.PivotGridField38.Name = "PivotGridField38"
        '
        'PivotGridField39
        '
        Me.PivotGridField39.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField39.AreaIndex = 13
        Me.PivotGridField39.Caption = "Estancia TDA"
        Me.PivotGridField39.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField39.FieldName = "est_tda"
        Me.PivotGridField39.Name = "PivotGridField39"
        Me.PivotGridField39.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'PivotGridField40
        '
        Me.PivotGridField40.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField40.AreaIndex = 12
        Me.PivotGridField40.Caption = "Estancia CD"
        Me.PivotGridField40.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField40.FieldName = "est_cd"
        Me.PivotGridField40.Name = "PivotGridField40"
        '
        'PivotGridField41
        '
        Me.PivotGridField41.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField41.AreaIndex = 11
        Me.PivotGridField41.Caption = "Stock CD"
        Me.PivotGridField41.CellFormat.FormatString = "#,0.00"
        Me.PivotGridField41.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField41.EmptyCellText = "0"
        Me.PivotGridField41.EmptyValueText = "0"
        Me.PivotGridField41.FieldName = "stock_cd"
        Me.PivotGridField41.GrandTotalCellFormat.FormatString = "#,0.00"
        Me.PivotGridField41.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField41.Name = "PivotGridField41"
        Me.PivotGridField41.TotalCellFormat.FormatString = "#,0.00"
        Me.PivotGridField41.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField41.TotalValueFormat.FormatString = "#,0.00"
        Me.PivotGridField41.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField41.ValueFormat.FormatString = "#,0.00"
        Me.PivotGridField41.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField20
        '
        Me.PivotGridField20.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField20.AreaIndex = 4
        Me.PivotGridField20.Caption = "Sem Promedio"
        Me.PivotGridField20.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField20.EmptyCellText = "0"
        Me.PivotGridField20.EmptyValueText = "0"
        Me.PivotGridField20.FieldName = "sem_prom"
        Me.PivotGridField20.Name = "PivotGridField20"
        Me.PivotGridField20.TotalCellFormat.FormatString = "#,0.00"
        Me.PivotGridField20.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField20.TotalValueFormat.FormatString = "#,0.00"
        Me.PivotGridField20.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField2.AreaIndex = 8
        Me.PivotGridField2.Caption = "Descrip. Padre"
        Me.PivotGridField2.FieldName = "descripcion_padre"
        Me.PivotGridField2.Name = "PivotGridField2"
        '
        'PivotGridField9
        '
        Me.PivotGridField9.AreaIndex = 14
        Me.PivotGridField9.Caption = "Proveedor"
        Me.PivotGridField9.FieldName = "proveedor"
        Me.PivotGridField9.Name = "PivotGridField9"
        '
        'PivotGridField10
        '
        Me.PivotGridField10.AreaIndex = 15
        Me.PivotGridField10.Caption = "Talla"
        Me.PivotGridField10.FieldName = "talla"
        Me.PivotGridField10.Name = "PivotGridField10"
        '
        'PivotGridField21
        '
        Me.PivotGridField21.AreaIndex = 8
        Me.PivotGridField21.Caption = "Color"
        Me.PivotGridField21.FieldName = "color"
        Me.PivotGridField21.Name = "PivotGridField21"
        '
        'PivotGridField18
        '
        Me.PivotGridField18.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField18.AreaIndex = 2
        Me.PivotGridField18.Caption = "TRFs Pendientes"
        Me.PivotGridField18.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField18.EmptyCellText = "0"
        Me.PivotGridField18.EmptyValueText = "0"
        Me.PivotGridField18.FieldName = "trf_pendientes"
        Me.PivotGridField18.Name = "PivotGridField18"
        '
        'PivotGridField19
        '
        Me.PivotGridField19.AreaIndex = 17
        Me.PivotGridField19.Caption = "Subcategoria"
        Me.PivotGridField19.FieldName = "subcategoria"
        Me.PivotGridField19.Name = "PivotGridField19"
        '
        'PivotGridField22
        '
        Me.PivotGridField22.AreaIndex = 18
        Me.PivotGridField22.Caption = "Material"
        Me.PivotGridField22.FieldName = "material"
        Me.PivotGridField22.Name = "PivotGridField22"
        '
        'RPL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1336, 391)
        Me.Controls.Add(Me.PivotGridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "RPL"
        Me.Text = "RPL"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboMarcas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAlmacenes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCorporativo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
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
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField5 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField7 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField13 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField14 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents btnExportarFull As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField15 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField16 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField8 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField17 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField24 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField25 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField26 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField27 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents chkCorporativo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboAlmacenes As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMarcas As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PivotGridField28 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField29 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField30 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField32 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavLista2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents btnGuardaPlantilla As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnVerPlantilla As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PivotGridField34 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField35 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField38 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField39 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField40 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField41 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField20 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField9 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField10 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField18 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField19 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField22 As DevExpress.XtraPivotGrid.PivotGridField
End Class
