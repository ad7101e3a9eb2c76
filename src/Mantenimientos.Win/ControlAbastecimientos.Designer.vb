<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlAbastecimientos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControlAbastecimientos))
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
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
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.AutoHideContainer1 = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.btnGuardaPlantilla = New DevExpress.XtraNavBar.NavBarItem()
        Me.btnVerPlantillas = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavLista2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.pgcControlAbastecimientos = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.CODIGO_PRODUCTO1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PRODUCTO1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.CATEGORIA1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.LINEA1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.CRUCE_SALDOS1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.TRANS_REGULARES1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PEDIDO_COMERCIAL1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.STOCK_DISPONIBLE1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.MAYORISTA_NETO11 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.MAYORISTA_NETO22 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.MAYORISTA_NETO33 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.txtFiltro = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AutoHideContainer1.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pgcControlAbastecimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackgroundWorker1
        '
        '
        'AlertControl1
        '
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnExportar, Me.btnActualizar, Me.btnSalir, Me.beProgreso})
        Me.BarManager1.MaxItemId = 5
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Bar3.BarAppearance.Normal.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 0
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 1
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.beProgreso.Caption = "BarEditItem1"
        Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgreso.Id = 3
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
        Me.btnSalir.Id = 2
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1005, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 411)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1005, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 411)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1005, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 411)
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.AutoHideContainer1})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'AutoHideContainer1
        '
        Me.AutoHideContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AutoHideContainer1.Controls.Add(Me.DockPanel1)
        Me.AutoHideContainer1.Dock = System.Windows.Forms.DockStyle.Right
        Me.AutoHideContainer1.Location = New System.Drawing.Point(982, 0)
        Me.AutoHideContainer1.Name = "AutoHideContainer1"
        Me.AutoHideContainer1.Size = New System.Drawing.Size(23, 411)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("beb806dd-c7a1-4c0c-9d38-fa401b7f395c")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 411)
        Me.DockPanel1.Text = "Plantillas"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 29)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(194, 379)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavLista2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.btnGuardaPlantilla, Me.btnVerPlantillas})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.LookAndFeel.SkinName = "Blue"
        Me.NavBarControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 194
        Me.NavBarControl1.Size = New System.Drawing.Size(194, 379)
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
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(830, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(23, 504)
        '
        'pgcControlAbastecimientos
        '
        Me.pgcControlAbastecimientos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pgcControlAbastecimientos.Appearance.Cell.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.pgcControlAbastecimientos.Appearance.Cell.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.ColumnHeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.ColumnHeaderArea.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.ColumnHeaderArea.Options.UseTextOptions = True
        Me.pgcControlAbastecimientos.Appearance.ColumnHeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.pgcControlAbastecimientos.Appearance.DataHeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.DataHeaderArea.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.FieldHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.FieldHeader.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.FieldValueTotal.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.FocusedCell.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.GrandTotalCell.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.HeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.HeaderArea.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.HeaderFilterButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.HeaderFilterButton.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.HeaderFilterButtonActive.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.HeaderFilterButtonActive.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.HeaderGroupLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.HeaderGroupLine.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.RowHeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.RowHeaderArea.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.SelectedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.SelectedCell.Options.UseFont = True
        Me.pgcControlAbastecimientos.Appearance.TotalCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pgcControlAbastecimientos.Appearance.TotalCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pgcControlAbastecimientos.Appearance.TotalCell.Options.UseBackColor = True
        Me.pgcControlAbastecimientos.Appearance.TotalCell.Options.UseFont = True
        Me.pgcControlAbastecimientos.Cursor = System.Windows.Forms.Cursors.Default
        Me.pgcControlAbastecimientos.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.CODIGO_PRODUCTO1, Me.PRODUCTO1, Me.CATEGORIA1, Me.LINEA1, Me.CRUCE_SALDOS1, Me.TRANS_REGULARES1, Me.PEDIDO_COMERCIAL1, Me.STOCK_DISPONIBLE1, Me.MAYORISTA_NETO11, Me.MAYORISTA_NETO22, Me.MAYORISTA_NETO33})
        Me.pgcControlAbastecimientos.Location = New System.Drawing.Point(3, 3)
        Me.pgcControlAbastecimientos.LookAndFeel.SkinName = "Blue"
        Me.pgcControlAbastecimientos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pgcControlAbastecimientos.Name = "pgcControlAbastecimientos"
        Me.pgcControlAbastecimientos.Size = New System.Drawing.Size(965, 311)
        Me.pgcControlAbastecimientos.TabIndex = 16
        '
        'CODIGO_PRODUCTO1
        '
        Me.CODIGO_PRODUCTO1.AreaIndex = 0
        Me.CODIGO_PRODUCTO1.Caption = "Código Producto"
        Me.CODIGO_PRODUCTO1.FieldName = "CODIGO_PRODUCTO"
        Me.CODIGO_PRODUCTO1.Name = "CODIGO_PRODUCTO1"
        '
        'PRODUCTO1
        '
        Me.PRODUCTO1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PRODUCTO1.AreaIndex = 0
        Me.PRODUCTO1.Caption = "Producto"
        Me.PRODUCTO1.FieldName = "PRODUCTO"
        Me.PRODUCTO1.Name = "PRODUCTO1"
        '
        'CATEGORIA1
        '
        Me.CATEGORIA1.AreaIndex = 1
        Me.CATEGORIA1.Caption = "Categoria"
        Me.CATEGORIA1.FieldName = "CATEGORIA"
        Me.CATEGORIA1.Name = "CATEGORIA1"
        '
        'LINEA1
        '
        Me.LINEA1.AreaIndex = 2
        Me.LINEA1.Caption = "Linea"
        Me.LINEA1.FieldName = "LINEA"
        Me.LINEA1.Name = "LINEA1"
        '
        'CRUCE_SALDOS1
        '
        Me.CRUCE_SALDOS1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.CRUCE_SALDOS1.AreaIndex = 0
        Me.CRUCE_SALDOS1.Caption = "Cruce Saldos"
        Me.CRUCE_SALDOS1.CellFormat.FormatString = "n0"
        Me.CRUCE_SALDOS1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CRUCE_SALDOS1.FieldName = "CRUCE_SALDOS"
        Me.CRUCE_SALDOS1.Name = "CRUCE_SALDOS1"
        Me.CRUCE_SALDOS1.TotalCellFormat.FormatString = "n0"
        Me.CRUCE_SALDOS1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CRUCE_SALDOS1.TotalValueFormat.FormatString = "n0"
        Me.CRUCE_SALDOS1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CRUCE_SALDOS1.ValueFormat.FormatString = "n0"
        Me.CRUCE_SALDOS1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'TRANS_REGULARES1
        '
        Me.TRANS_REGULARES1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.TRANS_REGULARES1.AreaIndex = 1
        Me.TRANS_REGULARES1.Caption = "Trans. Regulares"
        Me.TRANS_REGULARES1.CellFormat.FormatString = "n0"
        Me.TRANS_REGULARES1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TRANS_REGULARES1.FieldName = "TRANS_REGULARES"
        Me.TRANS_REGULARES1.Name = "TRANS_REGULARES1"
        Me.TRANS_REGULARES1.TotalCellFormat.FormatString = "n0"
        Me.TRANS_REGULARES1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TRANS_REGULARES1.TotalValueFormat.FormatString = "n0"
        Me.TRANS_REGULARES1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TRANS_REGULARES1.ValueFormat.FormatString = "n0"
        Me.TRANS_REGULARES1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'PEDIDO_COMERCIAL1
        '
        Me.PEDIDO_COMERCIAL1.AreaIndex = 4
        Me.PEDIDO_COMERCIAL1.Caption = "Pedido Comercial"
        Me.PEDIDO_COMERCIAL1.CellFormat.FormatString = "n0"
        Me.PEDIDO_COMERCIAL1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PEDIDO_COMERCIAL1.FieldName = "PEDIDO_COMERCIAL"
        Me.PEDIDO_COMERCIAL1.Name = "PEDIDO_COMERCIAL1"
        Me.PEDIDO_COMERCIAL1.TotalCellFormat.FormatString = "n0"
        Me.PEDIDO_COMERCIAL1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PEDIDO_COMERCIAL1.TotalValueFormat.FormatString = "n0"
        Me.PEDIDO_COMERCIAL1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PEDIDO_COMERCIAL1.ValueFormat.FormatString = "n0"
        Me.PEDIDO_COMERCIAL1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'STOCK_DISPONIBLE1
        '
        Me.STOCK_DISPONIBLE1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.STOCK_DISPONIBLE1.AreaIndex = 3
        Me.STOCK_DISPONIBLE1.Caption = "Stock Disponible"
        Me.STOCK_DISPONIBLE1.CellFormat.FormatString = "n0"
        Me.STOCK_DISPONIBLE1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.STOCK_DISPONIBLE1.FieldName = "STOCK_DISPONIBLE"
        Me.STOCK_DISPONIBLE1.Name = "STOCK_DISPONIBLE1"
        Me.STOCK_DISPONIBLE1.TotalCellFormat.FormatString = "n0"
        Me.STOCK_DISPONIBLE1.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.STOCK_DISPONIBLE1.TotalValueFormat.FormatString = "n0"
        Me.STOCK_DISPONIBLE1.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.STOCK_DISPONIBLE1.ValueFormat.FormatString = "n0"
        Me.STOCK_DISPONIBLE1.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'MAYORISTA_NETO11
        '
        Me.MAYORISTA_NETO11.AreaIndex = 3
        Me.MAYORISTA_NETO11.Caption = "Separ. Mayoristas"
        Me.MAYORISTA_NETO11.CellFormat.FormatString = "n0"
        Me.MAYORISTA_NETO11.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO11.FieldName = "MAYORISTA_NETO1"
        Me.MAYORISTA_NETO11.Name = "MAYORISTA_NETO11"
        Me.MAYORISTA_NETO11.TotalCellFormat.FormatString = "n0"
        Me.MAYORISTA_NETO11.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO11.TotalValueFormat.FormatString = "n0"
        Me.MAYORISTA_NETO11.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO11.ValueFormat.FormatString = "n0"
        Me.MAYORISTA_NETO11.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'MAYORISTA_NETO22
        '
        Me.MAYORISTA_NETO22.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.MAYORISTA_NETO22.AreaIndex = 2
        Me.MAYORISTA_NETO22.Caption = "Separ. Mayoristas Neto "
        Me.MAYORISTA_NETO22.CellFormat.FormatString = "n0"
        Me.MAYORISTA_NETO22.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO22.FieldName = "MAYORISTA_NETO2"
        Me.MAYORISTA_NETO22.Name = "MAYORISTA_NETO22"
        Me.MAYORISTA_NETO22.TotalCellFormat.FormatString = "n0"
        Me.MAYORISTA_NETO22.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO22.TotalValueFormat.FormatString = "n0"
        Me.MAYORISTA_NETO22.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO22.ValueFormat.FormatString = "n0"
        Me.MAYORISTA_NETO22.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'MAYORISTA_NETO33
        '
        Me.MAYORISTA_NETO33.AreaIndex = 5
        Me.MAYORISTA_NETO33.Caption = "Separ. Mayoristas Neto"
        Me.MAYORISTA_NETO33.CellFormat.FormatString = "n0"
        Me.MAYORISTA_NETO33.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO33.FieldName = "MAYORISTA_NETO"
        Me.MAYORISTA_NETO33.Name = "MAYORISTA_NETO33"
        Me.MAYORISTA_NETO33.TotalCellFormat.FormatString = "n0"
        Me.MAYORISTA_NETO33.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO33.TotalValueFormat.FormatString = "n0"
        Me.MAYORISTA_NETO33.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MAYORISTA_NETO33.ValueFormat.FormatString = "n0"
        Me.MAYORISTA_NETO33.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Location = New System.Drawing.Point(20, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Filtrar por :"
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(569, 17)
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(45, 44)
        Me.btnBuscar.TabIndex = 7
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(102, 44)
        Me.rgFiltro.MenuManager = Me.BarManager1
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ambos")})
        Me.rgFiltro.Size = New System.Drawing.Size(334, 25)
        Me.rgFiltro.TabIndex = 6
        '
        'txtFiltro
        '
        Me.txtFiltro.Location = New System.Drawing.Point(102, 16)
        Me.txtFiltro.MenuManager = Me.BarManager1
        Me.txtFiltro.Name = "txtFiltro"
        Me.txtFiltro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtFiltro.Properties.Appearance.Options.UseFont = True
        Me.txtFiltro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFiltro.Size = New System.Drawing.Size(448, 22)
        Me.txtFiltro.TabIndex = 8
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.rgFiltro)
        Me.GroupControl1.Controls.Add(Me.txtFiltro)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 12)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(971, 76)
        Me.GroupControl1.TabIndex = 22
        Me.GroupControl1.Text = "GroupControl1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.pgcControlAbastecimientos, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 94)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(971, 317)
        Me.TableLayoutPanel1.TabIndex = 28
        '
        'ControlAbastecimientos
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 445)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.AutoHideContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ControlAbastecimientos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contro de Abastecimientos"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AutoHideContainer1.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pgcControlAbastecimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pgcControlAbastecimientos As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents CODIGO_PRODUCTO1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PRODUCTO1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents CATEGORIA1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents LINEA1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents CRUCE_SALDOS1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents TRANS_REGULARES1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PEDIDO_COMERCIAL1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents MAYORISTA_NETO11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents STOCK_DISPONIBLE1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents rgFiltro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFiltro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MAYORISTA_NETO22 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents MAYORISTA_NETO33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavLista2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents btnGuardaPlantilla As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnVerPlantillas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents AutoHideContainer1 As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
