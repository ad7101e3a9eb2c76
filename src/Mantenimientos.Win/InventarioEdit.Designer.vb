<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventarioEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventarioEdit))
        Me.txtCant = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtNumero = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnAjuste = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.EditorRow1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow3 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow4 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow5 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow6 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow7 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow8 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow9 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow10 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow11 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.peFoto = New DevExpress.XtraEditors.PictureEdit()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Zona = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idzona = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboZona = New DevExpress.XtraEditors.LookUpEdit()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtComentario = New DevExpress.XtraEditors.TextEdit()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        CType(Me.txtCant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.cboZona.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCant
        '
        Me.txtCant.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtCant.Appearance.Options.UseFont = True
        Me.txtCant.Appearance.Options.UseTextOptions = True
        Me.txtCant.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCant.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtCant.AppearanceFocused.Options.UseFont = True
        Me.txtCant.AppearanceFocused.Options.UseTextOptions = True
        Me.txtCant.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCant.AutoHeight = False
        Me.txtCant.DisplayFormat.FormatString = "n"
        Me.txtCant.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCant.EditFormat.FormatString = "n"
        Me.txtCant.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCant.Mask.EditMask = "n"
        Me.txtCant.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCant.Mask.UseMaskAsDisplayFormat = True
        Me.txtCant.Name = "txtCant"
        '
        'txtNumero
        '
        Me.txtNumero.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Appearance.Options.UseFont = True
        Me.txtNumero.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.AppearanceFocused.Options.UseFont = True
        Me.txtNumero.AppearanceFocused.Options.UseTextOptions = True
        Me.txtNumero.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumero.AutoHeight = False
        Me.txtNumero.DisplayFormat.FormatString = "f0"
        Me.txtNumero.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumero.EditFormat.FormatString = "f0"
        Me.txtNumero.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumero.Mask.EditMask = "f0"
        Me.txtNumero.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumero.Name = "txtNumero"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.btnSalir, Me.btnEliminar, Me.btnExportar, Me.btnImportar, Me.btnAjuste, Me.BarEditItem1})
        Me.BarManager1.MaxItemId = 87
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAjuste), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 139), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnAjuste
        '
        Me.btnAjuste.Caption = "Ajuste [F1]"
        Me.btnAjuste.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAjuste.Id = 85
        Me.btnAjuste.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAjuste.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAjuste.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnAjuste.LargeGlyph = CType(resources.GetObject("btnAjuste.LargeGlyph"), System.Drawing.Image)
        Me.btnAjuste.Name = "btnAjuste"
        Me.btnAjuste.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar [F2]"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnImportar.Id = 84
        Me.btnImportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnImportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnImportar.LargeGlyph = CType(resources.GetObject("btnImportar.LargeGlyph"), System.Drawing.Image)
        Me.btnImportar.Name = "btnImportar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Elim. Item [F3]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Id = 79
        Me.btnEliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 80
        Me.btnExportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Caption = "Generar Inventario [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 75
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 86
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 76
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1112, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 714)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1112, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 714)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1112, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 714)
        '
        'DockManager1
        '
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DockPanel1.Appearance.Options.UseFont = True
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("a8c8ccab-628b-4645-bfb7-202616357e00")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockRight = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(200, 714)
        Me.DockPanel1.Text = "Datos del Producto"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.VGridControl1)
        Me.DockPanel1_Container.Controls.Add(Me.peFoto)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 33)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(4)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(194, 678)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'VGridControl1
        '
        Me.VGridControl1.Appearance.BandBorder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.BandBorder.Options.UseFont = True
        Me.VGridControl1.Appearance.Category.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.VGridControl1.Appearance.Category.BorderColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.VGridControl1.Appearance.Category.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.Category.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.Category.Options.UseBackColor = True
        Me.VGridControl1.Appearance.Category.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.Category.Options.UseFont = True
        Me.VGridControl1.Appearance.Category.Options.UseForeColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.VGridControl1.Appearance.CategoryExpandButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.VGridControl1.Appearance.CategoryExpandButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseBackColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseFont = True
        Me.VGridControl1.Appearance.DisabledRecordValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.DisabledRecordValue.Options.UseFont = True
        Me.VGridControl1.Appearance.DisabledRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.DisabledRow.Options.UseFont = True
        Me.VGridControl1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.VGridControl1.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.VGridControl1.Appearance.Empty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.Empty.Options.UseBackColor = True
        Me.VGridControl1.Appearance.Empty.Options.UseFont = True
        Me.VGridControl1.Appearance.ExpandButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.VGridControl1.Appearance.ExpandButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.VGridControl1.Appearance.ExpandButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ExpandButton.Options.UseBackColor = True
        Me.VGridControl1.Appearance.ExpandButton.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.ExpandButton.Options.UseFont = True
        Me.VGridControl1.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.VGridControl1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedCell.Options.UseFont = True
        Me.VGridControl1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.VGridControl1.Appearance.FocusedRecord.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.VGridControl1.Appearance.FocusedRecord.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.FocusedRecord.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedRecord.Options.UseFont = True
        Me.VGridControl1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.VGridControl1.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.VGridControl1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedRow.Options.UseFont = True
        Me.VGridControl1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.VGridControl1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.VGridControl1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.VGridControl1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.VGridControl1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.VGridControl1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.VGridControl1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.VGridControl1.Appearance.HorzLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.HorzLine.Options.UseBackColor = True
        Me.VGridControl1.Appearance.HorzLine.Options.UseFont = True
        Me.VGridControl1.Appearance.ModifiedRecordValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ModifiedRecordValue.Options.UseFont = True
        Me.VGridControl1.Appearance.ModifiedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ModifiedRow.Options.UseFont = True
        Me.VGridControl1.Appearance.PressedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.PressedRow.Options.UseFont = True
        Me.VGridControl1.Appearance.ReadOnlyRecordValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ReadOnlyRecordValue.Options.UseFont = True
        Me.VGridControl1.Appearance.ReadOnlyRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ReadOnlyRow.Options.UseFont = True
        Me.VGridControl1.Appearance.RecordValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.VGridControl1.Appearance.RecordValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.RecordValue.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.RecordValue.Options.UseBackColor = True
        Me.VGridControl1.Appearance.RecordValue.Options.UseFont = True
        Me.VGridControl1.Appearance.RecordValue.Options.UseForeColor = True
        Me.VGridControl1.Appearance.RowHeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.VGridControl1.Appearance.RowHeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.VGridControl1.Appearance.RowHeaderPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.RowHeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseBackColor = True
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseFont = True
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseForeColor = True
        Me.VGridControl1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.VGridControl1.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.VGridControl1.Appearance.VertLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.VertLine.Options.UseBackColor = True
        Me.VGridControl1.Appearance.VertLine.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.VertLine.Options.UseFont = True
        Me.VGridControl1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.VGridControl1.Location = New System.Drawing.Point(0, 419)
        Me.VGridControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.RecordWidth = 149
        Me.VGridControl1.RowHeaderWidth = 87
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.EditorRow1, Me.EditorRow2, Me.EditorRow3, Me.EditorRow4, Me.EditorRow5, Me.EditorRow6, Me.EditorRow7, Me.EditorRow8, Me.EditorRow9, Me.EditorRow10, Me.EditorRow11})
        Me.VGridControl1.Size = New System.Drawing.Size(194, 259)
        Me.VGridControl1.TabIndex = 43
        '
        'EditorRow1
        '
        Me.EditorRow1.Name = "EditorRow1"
        Me.EditorRow1.Properties.Caption = "Codigo"
        Me.EditorRow1.Properties.FieldName = "codigo_producto"
        Me.EditorRow1.Properties.ReadOnly = True
        '
        'EditorRow2
        '
        Me.EditorRow2.Name = "EditorRow2"
        Me.EditorRow2.Properties.Caption = "Producto"
        Me.EditorRow2.Properties.FieldName = "producto"
        Me.EditorRow2.Properties.ReadOnly = True
        '
        'EditorRow3
        '
        Me.EditorRow3.Name = "EditorRow3"
        Me.EditorRow3.Properties.Caption = "U.M."
        Me.EditorRow3.Properties.FieldName = "unimed"
        Me.EditorRow3.Properties.ReadOnly = True
        '
        'EditorRow4
        '
        Me.EditorRow4.Name = "EditorRow4"
        Me.EditorRow4.Properties.Caption = "color"
        Me.EditorRow4.Properties.FieldName = "color"
        Me.EditorRow4.Properties.ReadOnly = True
        '
        'EditorRow5
        '
        Me.EditorRow5.Height = 17
        Me.EditorRow5.Name = "EditorRow5"
        Me.EditorRow5.Properties.Caption = "Diseño"
        Me.EditorRow5.Properties.FieldName = "diseno"
        Me.EditorRow5.Properties.ReadOnly = True
        '
        'EditorRow6
        '
        Me.EditorRow6.Name = "EditorRow6"
        Me.EditorRow6.Properties.Caption = "Marca"
        Me.EditorRow6.Properties.FieldName = "marca"
        Me.EditorRow6.Properties.ReadOnly = True
        '
        'EditorRow7
        '
        Me.EditorRow7.Name = "EditorRow7"
        Me.EditorRow7.Properties.Caption = "Modelo"
        Me.EditorRow7.Properties.FieldName = "modelo"
        Me.EditorRow7.Properties.ReadOnly = True
        '
        'EditorRow8
        '
        Me.EditorRow8.Name = "EditorRow8"
        Me.EditorRow8.Properties.Caption = "Temporada"
        Me.EditorRow8.Properties.FieldName = "temporada"
        Me.EditorRow8.Properties.ReadOnly = True
        '
        'EditorRow9
        '
        Me.EditorRow9.Name = "EditorRow9"
        Me.EditorRow9.Properties.Caption = "Categoria"
        Me.EditorRow9.Properties.FieldName = "categoria"
        Me.EditorRow9.Properties.ReadOnly = True
        '
        'EditorRow10
        '
        Me.EditorRow10.Name = "EditorRow10"
        Me.EditorRow10.Properties.Caption = "Linea"
        Me.EditorRow10.Properties.FieldName = "linea"
        Me.EditorRow10.Properties.ReadOnly = True
        '
        'EditorRow11
        '
        Me.EditorRow11.Name = "EditorRow11"
        Me.EditorRow11.Properties.Caption = "Sub Linea"
        Me.EditorRow11.Properties.FieldName = "sublinea"
        Me.EditorRow11.Properties.ReadOnly = True
        '
        'peFoto
        '
        Me.peFoto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.peFoto.Location = New System.Drawing.Point(0, 0)
        Me.peFoto.Margin = New System.Windows.Forms.Padding(4)
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.peFoto.Size = New System.Drawing.Size(237, 558)
        Me.peFoto.TabIndex = 42
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.AutoHeight = False
        Me.cbTipoDoc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoDoc.Name = "cbTipoDoc"
        Me.cbTipoDoc.NullText = "[Tipo Doc]"
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Shape7
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(912, 459)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridView1.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.HorzLine.Options.UseBorderColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.GridView1.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseFont = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridView1.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.Appearance.VertLine.Options.UseBorderColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.colCodigo, Me.colNombre, Me.colCantidad, Me.Zona, Me.idzona})
        Me.GridView1.FixedLineWidth = 1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupFormat = "{2}  {1}"
        Me.GridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.InvertSelection = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Web"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "secuencia"
        Me.GridColumn2.FieldName = "secuencia"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        '
        'colCodigo
        '
        Me.colCodigo.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.colCodigo.AppearanceCell.Options.UseFont = True
        Me.colCodigo.AppearanceCell.Options.UseTextOptions = True
        Me.colCodigo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCodigo.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colCodigo.AppearanceHeader.Options.UseFont = True
        Me.colCodigo.AppearanceHeader.Options.UseTextOptions = True
        Me.colCodigo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "codigo_producto"
        Me.colCodigo.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.colCodigo.Width = 70
        '
        'colNombre
        '
        Me.colNombre.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.colNombre.AppearanceCell.Options.UseFont = True
        Me.colNombre.AppearanceCell.Options.UseTextOptions = True
        Me.colNombre.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colNombre.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colNombre.AppearanceHeader.Options.UseFont = True
        Me.colNombre.AppearanceHeader.Options.UseTextOptions = True
        Me.colNombre.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNombre.Caption = "Descripción"
        Me.colNombre.FieldName = "producto"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.OptionsColumn.AllowEdit = False
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 1
        Me.colNombre.Width = 100
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.colCantidad.AppearanceCell.Options.UseFont = True
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidad.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colCantidad.AppearanceHeader.Options.UseFont = True
        Me.colCantidad.AppearanceHeader.Options.UseTextOptions = True
        Me.colCantidad.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.ColumnEdit = Me.txtCant
        Me.colCantidad.DisplayFormat.FormatString = "n"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.colCantidad.GroupFormat.FormatString = "n"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#0.00}")})
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 3
        '
        'Zona
        '
        Me.Zona.Caption = "Zona"
        Me.Zona.FieldName = "zona"
        Me.Zona.Name = "Zona"
        Me.Zona.OptionsColumn.AllowEdit = False
        Me.Zona.Visible = True
        Me.Zona.VisibleIndex = 2
        '
        'idzona
        '
        Me.idzona.Caption = "idzona"
        Me.idzona.FieldName = "idzona"
        Me.idzona.Name = "idzona"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.SplitContainerControl1)
        Me.PanelControl2.Controls.Add(Me.cmdSalir)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(200, 0)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(912, 714)
        Me.PanelControl2.TabIndex = 34
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 452)
        Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.cboZona)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.busGeneral)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.cbAlmacen)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.deFecha)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl7)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.txtComentario)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(912, 262)
        Me.SplitContainerControl1.SplitterPosition = 87
        Me.SplitContainerControl1.TabIndex = 101
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(90, 52)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl3.TabIndex = 125
        Me.LabelControl3.Text = "Zona :"
        '
        'cboZona
        '
        Me.cboZona.EnterMoveNextControl = True
        Me.cboZona.Location = New System.Drawing.Point(141, 49)
        Me.cboZona.Margin = New System.Windows.Forms.Padding(4)
        Me.cboZona.Name = "cboZona"
        Me.cboZona.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboZona.Properties.Appearance.Options.UseFont = True
        Me.cboZona.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboZona.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboZona.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboZona.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboZona.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboZona.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idzona", "idzona", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("zona", "zona")})
        Me.cboZona.Properties.DisplayMember = "zona"
        Me.cboZona.Properties.LookAndFeel.SkinName = "Blue"
        Me.cboZona.Properties.NullText = " [ Todos las Zonas ]"
        Me.cboZona.Properties.ShowFooter = False
        Me.cboZona.Properties.ShowHeader = False
        Me.cboZona.Properties.ValueMember = "idzona"
        Me.cboZona.Size = New System.Drawing.Size(330, 24)
        Me.cboZona.TabIndex = 124
        '
        'busGeneral
        '
        Me.busGeneral.ActivaLimpiarSinBusqueda = False
        Me.busGeneral.Agregar = False
        Me.busGeneral.CargarTodo = True
        Me.busGeneral.Codigo = Nothing
        Me.busGeneral.Descripcion = Nothing
        Me.busGeneral.Editar = False
        Me.busGeneral.Filtro = Nothing
        Me.busGeneral.Flag_Masivo = False
        Me.busGeneral.Flag_Sede_Central = False
        Me.busGeneral.Fuente = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.busGeneral.Location = New System.Drawing.Point(141, 10)
        Me.busGeneral.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.busGeneral.Modulo = TelviZo.BusinessEntities.General.eModulo.None
        Me.busGeneral.Mostrar_Codigo = True
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Siguiente_Control = False
        Me.busGeneral.Size = New System.Drawing.Size(651, 30)
        Me.busGeneral.TabIndex = 5
        Me.busGeneral.Tabla = Nothing
        Me.busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.None
        Me.busGeneral.VerRegistro = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(33, 15)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 24)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Producto :"
        '
        'cbAlmacen
        '
        Me.cbAlmacen.EnterMoveNextControl = True
        Me.cbAlmacen.Location = New System.Drawing.Point(141, 8)
        Me.cbAlmacen.Margin = New System.Windows.Forms.Padding(4)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cbAlmacen.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbAlmacen.Properties.NullText = ""
        Me.cbAlmacen.Properties.ShowFooter = False
        Me.cbAlmacen.Properties.ShowHeader = False
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(456, 24)
        Me.cbAlmacen.TabIndex = 122
        '
        'deFecha
        '
        Me.deFecha.EditValue = Nothing
        Me.deFecha.EnterMoveNextControl = True
        Me.deFecha.Location = New System.Drawing.Point(682, 9)
        Me.deFecha.Margin = New System.Windows.Forms.Padding(4)
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFecha.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFecha.Properties.Appearance.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFecha.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFecha.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFecha.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFecha.Properties.LookAndFeel.SkinName = "Black"
        Me.deFecha.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFecha.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFecha.Size = New System.Drawing.Size(110, 24)
        Me.deFecha.TabIndex = 10
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(620, 12)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(52, 18)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Fecha :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(60, 12)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Almacén :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(81, 47)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Glosa :"
        '
        'txtComentario
        '
        Me.txtComentario.EditValue = ""
        Me.txtComentario.EnterMoveNextControl = True
        Me.txtComentario.Location = New System.Drawing.Point(141, 43)
        Me.txtComentario.Margin = New System.Windows.Forms.Padding(4)
        Me.txtComentario.Name = "txtComentario"
        Me.txtComentario.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComentario.Properties.Appearance.Options.UseFont = True
        Me.txtComentario.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComentario.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtComentario.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComentario.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtComentario.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtComentario.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtComentario.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentario.Properties.LookAndFeel.SkinName = "Black"
        Me.txtComentario.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtComentario.Properties.MaxLength = 50
        Me.txtComentario.Size = New System.Drawing.Size(651, 24)
        Me.txtComentario.TabIndex = 4
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-189, 486)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(92, 29)
        Me.cmdSalir.TabIndex = 100
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerSupportsCancellation = True
        '
        'InventarioEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1112, 754)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "InventarioEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Toma de Inventario"
        CType(Me.txtCant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.cboZona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComentario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtNumero As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAjuste As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents EditorRow1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow4 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow5 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow6 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow7 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow8 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow9 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow10 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow11 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtCant As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboZona As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Zona As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idzona As DevExpress.XtraGrid.Columns.GridColumn
End Class
