Partial Class ImpresionEtiquetas
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImpresionEtiquetas))
        Me.txt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.check1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnMarcar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnDesMarcar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkListaPreciosIntegrado = New DevExpress.XtraEditors.CheckEdit()
        Me.cboTipoPrecio = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboListaPrecios = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboImpresora = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.rg = New DevExpress.XtraEditors.RadioGroup()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVariable1 = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcProductos1 = New DevExpress.XtraGrid.GridControl()
        Me.gvProductos1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProveedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcProductos2 = New DevExpress.XtraGrid.GridControl()
        Me.gvProducto2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.txt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkListaPreciosIntegrado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtVariable1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.gcProductos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProductos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.gcProductos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProducto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt
        '
        Me.txt.Appearance.Options.UseTextOptions = True
        Me.txt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt.AutoHeight = False
        Me.txt.DisplayFormat.FormatString = "n"
        Me.txt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txt.EditFormat.FormatString = "n"
        Me.txt.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txt.Mask.EditMask = "n"
        Me.txt.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txt.Mask.UseMaskAsDisplayFormat = True
        Me.txt.Name = "txt"
        '
        'check1
        '
        Me.check1.AutoHeight = False
        Me.check1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.check1.Name = "check1"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.BarStaticItem1, Me.btnExportar, Me.btnActualizar, Me.BarEditItem1, Me.btnImprimir, Me.btnMarcar, Me.btnDesMarcar, Me.btnImportar})
        Me.BarManager1.MaxItemId = 86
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnMarcar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDesMarcar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 231), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnMarcar
        '
        Me.btnMarcar.Caption = "Marcar"
        Me.btnMarcar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnMarcar.Id = 83
        Me.btnMarcar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnMarcar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnMarcar.LargeGlyph = CType(resources.GetObject("btnMarcar.LargeGlyph"), System.Drawing.Image)
        Me.btnMarcar.Name = "btnMarcar"
        '
        'btnDesMarcar
        '
        Me.btnDesMarcar.Caption = "Desmarcar"
        Me.btnDesMarcar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnDesMarcar.Id = 84
        Me.btnDesMarcar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnDesMarcar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnDesMarcar.LargeGlyph = CType(resources.GetObject("btnDesMarcar.LargeGlyph"), System.Drawing.Image)
        Me.btnDesMarcar.Name = "btnDesMarcar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 78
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
        Me.btnActualizar.Id = 79
        Me.btnActualizar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImportar.Id = 85
        Me.btnImportar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir [F6]"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 82
        Me.btnImprimir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImprimir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImprimir.LargeGlyph = CType(resources.GetObject("btnImprimir.LargeGlyph"), System.Drawing.Image)
        Me.btnImprimir.Name = "btnImprimir"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 81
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
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1013, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 556)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1013, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 556)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1013, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 556)
        '
        'DockManager1
        '
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.DockingOptions.CloseActiveTabOnly = False
        Me.DockManager1.DockingOptions.FloatOnDblClick = False
        Me.DockManager1.DockingOptions.ShowAutoHideButton = False
        Me.DockManager1.DockingOptions.ShowCloseButton = False
        Me.DockManager1.DockingOptions.ShowMaximizeButton = False
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.SerializationOptions.RestoreDockPanelsText = False
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Caption = "Impresion de Etiquetas"
        Me.BarStaticItem1.Glyph = CType(resources.GetObject("BarStaticItem1.Glyph"), System.Drawing.Image)
        Me.BarStaticItem1.Id = 77
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl9.Location = New System.Drawing.Point(532, 9)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl9.TabIndex = 211
        Me.LabelControl9.Text = "Lista de Precios :"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.UserDefined7
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl1.Controls.Add(Me.chkListaPreciosIntegrado)
        Me.GroupControl1.Controls.Add(Me.cboTipoPrecio)
        Me.GroupControl1.Controls.Add(Me.cboListaPrecios)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.cboImpresora)
        Me.GroupControl1.Controls.Add(Me.rg)
        Me.GroupControl1.Controls.Add(Me.rgFiltro)
        Me.GroupControl1.Controls.Add(Me.txtFlitro)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1003, 91)
        Me.GroupControl1.TabIndex = 218
        Me.GroupControl1.Text = "GroupControl1"
        '
        'chkListaPreciosIntegrado
        '
        Me.chkListaPreciosIntegrado.Enabled = False
        Me.chkListaPreciosIntegrado.Location = New System.Drawing.Point(894, 10)
        Me.chkListaPreciosIntegrado.MenuManager = Me.BarManager1
        Me.chkListaPreciosIntegrado.Name = "chkListaPreciosIntegrado"
        Me.chkListaPreciosIntegrado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkListaPreciosIntegrado.Properties.Appearance.Options.UseFont = True
        Me.chkListaPreciosIntegrado.Properties.Caption = "Lista Precios Integrado"
        Me.chkListaPreciosIntegrado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkListaPreciosIntegrado.Size = New System.Drawing.Size(145, 22)
        Me.chkListaPreciosIntegrado.TabIndex = 239
        '
        'cboTipoPrecio
        '
        Me.cboTipoPrecio.ActivaLimpiarSinBusqueda = False
        Me.cboTipoPrecio.Agregar = False
        Me.cboTipoPrecio.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboTipoPrecio.Appearance.Options.UseFont = True
        Me.cboTipoPrecio.CargarTodo = True
        Me.cboTipoPrecio.Codigo = Nothing
        Me.cboTipoPrecio.Descripcion = Nothing
        Me.cboTipoPrecio.Editar = False
        Me.cboTipoPrecio.Filtro = Nothing
        Me.cboTipoPrecio.Flag_Masivo = False
        Me.cboTipoPrecio.Flag_Sede_Central = False
        Me.cboTipoPrecio.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoPrecio.Location = New System.Drawing.Point(637, 36)
        Me.cboTipoPrecio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(250, 22)
        Me.cboTipoPrecio.TabIndex = 238
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.tipo_precio
        Me.cboTipoPrecio.VerRegistro = False
        '
        'cboListaPrecios
        '
        Me.cboListaPrecios.ActivaLimpiarSinBusqueda = False
        Me.cboListaPrecios.Agregar = False
        Me.cboListaPrecios.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboListaPrecios.Appearance.Options.UseFont = True
        Me.cboListaPrecios.CargarTodo = True
        Me.cboListaPrecios.Codigo = Nothing
        Me.cboListaPrecios.Descripcion = Nothing
        Me.cboListaPrecios.Editar = False
        Me.cboListaPrecios.Filtro = Nothing
        Me.cboListaPrecios.Flag_Masivo = False
        Me.cboListaPrecios.Flag_Sede_Central = False
        Me.cboListaPrecios.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboListaPrecios.Location = New System.Drawing.Point(638, 7)
        Me.cboListaPrecios.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboListaPrecios.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboListaPrecios.Mostrar_Codigo = False
        Me.cboListaPrecios.Name = "cboListaPrecios"
        Me.cboListaPrecios.Siguiente_Control = True
        Me.cboListaPrecios.Size = New System.Drawing.Size(249, 22)
        Me.cboListaPrecios.TabIndex = 237
        Me.cboListaPrecios.Tabla = Nothing
        Me.cboListaPrecios.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.lista_precios
        Me.cboListaPrecios.VerRegistro = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl3.Location = New System.Drawing.Point(543, 39)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl3.TabIndex = 235
        Me.LabelControl3.Text = "Tipo de Precio :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl2.Location = New System.Drawing.Point(8, 10)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl2.TabIndex = 234
        Me.LabelControl2.Text = "Impresora :"
        '
        'cboImpresora
        '
        Me.cboImpresora.ActivaLimpiarSinBusqueda = False
        Me.cboImpresora.Agregar = False
        Me.cboImpresora.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboImpresora.Appearance.Options.UseFont = True
        Me.cboImpresora.CargarTodo = True
        Me.cboImpresora.Codigo = Nothing
        Me.cboImpresora.Descripcion = Nothing
        Me.cboImpresora.Editar = False
        Me.cboImpresora.Filtro = Nothing
        Me.cboImpresora.Flag_Masivo = False
        Me.cboImpresora.Flag_Sede_Central = False
        Me.cboImpresora.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboImpresora.Location = New System.Drawing.Point(78, 7)
        Me.cboImpresora.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboImpresora.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboImpresora.Mostrar_Codigo = False
        Me.cboImpresora.Name = "cboImpresora"
        Me.cboImpresora.Siguiente_Control = True
        Me.cboImpresora.Size = New System.Drawing.Size(300, 22)
        Me.cboImpresora.TabIndex = 233
        Me.cboImpresora.Tabla = Nothing
        Me.cboImpresora.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Impresora
        Me.cboImpresora.VerRegistro = False
        '
        'rg
        '
        Me.rg.Location = New System.Drawing.Point(637, 62)
        Me.rg.MenuManager = Me.BarManager1
        Me.rg.Name = "rg"
        Me.rg.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rg.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rg.Properties.Appearance.Options.UseBackColor = True
        Me.rg.Properties.Appearance.Options.UseFont = True
        Me.rg.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rg.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Producto"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Hijos de Genericos", False)})
        Me.rg.Size = New System.Drawing.Size(250, 23)
        Me.rg.TabIndex = 232
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(72, 62)
        Me.rgFiltro.MenuManager = Me.BarManager1
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Codigo de Barras"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos")})
        Me.rgFiltro.Size = New System.Drawing.Size(519, 28)
        Me.rgFiltro.TabIndex = 229
        '
        'txtFlitro
        '
        Me.txtFlitro.EditValue = ""
        Me.txtFlitro.EnterMoveNextControl = True
        Me.txtFlitro.Location = New System.Drawing.Point(78, 36)
        Me.txtFlitro.Name = "txtFlitro"
        Me.txtFlitro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtFlitro.Properties.Appearance.Options.UseFont = True
        Me.txtFlitro.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFlitro.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFlitro.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlitro.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFlitro.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFlitro.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFlitro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlitro.Properties.LookAndFeel.SkinName = "Black"
        Me.txtFlitro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFlitro.Properties.MaxLength = 150
        Me.txtFlitro.Size = New System.Drawing.Size(400, 22)
        Me.txtFlitro.TabIndex = 228
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Location = New System.Drawing.Point(10, 39)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl1.TabIndex = 230
        Me.LabelControl1.Text = "Filtrar por :"
        '
        'cmdSalir
        '
        Me.cmdSalir.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalir.Appearance.Options.UseFont = True
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-103, 262)
        Me.cmdSalir.LookAndFeel.SkinName = "Blue"
        Me.cmdSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(79, 20)
        Me.cmdSalir.TabIndex = 221
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "P.U. S/."
        Me.GridColumn4.ColumnEdit = Me.txt
        Me.GridColumn4.DisplayFormat.FormatString = "n"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "precio_soles"
        Me.GridColumn4.GroupFormat.FormatString = "n"
        Me.GridColumn4.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precio_soles", "{0: #,#0.00}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.txtVariable1)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 498)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1013, 55)
        Me.GroupControl2.TabIndex = 228
        Me.GroupControl2.Text = "Campos opcionales"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Location = New System.Drawing.Point(13, 31)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl4.TabIndex = 235
        Me.LabelControl4.Text = "Variable 1 :"
        '
        'txtVariable1
        '
        Me.txtVariable1.Location = New System.Drawing.Point(83, 30)
        Me.txtVariable1.MenuManager = Me.BarManager1
        Me.txtVariable1.Name = "txtVariable1"
        Me.txtVariable1.Size = New System.Drawing.Size(100, 20)
        Me.txtVariable1.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Options.UseTextOptions = True
        Me.XtraTabControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 101)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1008, 399)
        Me.XtraTabControl1.TabIndex = 233
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.gcProductos1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1003, 373)
        Me.XtraTabPage1.Text = "MAESTRO DE PRODUCTOS"
        '
        'gcProductos1
        '
        Me.gcProductos1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcProductos1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProductos1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcProductos1.Location = New System.Drawing.Point(0, 0)
        Me.gcProductos1.LookAndFeel.SkinName = "The Asphalt World"
        Me.gcProductos1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcProductos1.MainView = Me.gvProductos1
        Me.gcProductos1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcProductos1.Name = "gcProductos1"
        Me.gcProductos1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check, Me.txt})
        Me.gcProductos1.Size = New System.Drawing.Size(1003, 373)
        Me.gcProductos1.TabIndex = 223
        Me.gcProductos1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProductos1})
        '
        'gvProductos1
        '
        Me.gvProductos1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvProductos1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvProductos1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProductos1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProductos1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvProductos1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvProductos1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos1.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvProductos1.Appearance.Empty.Options.UseBackColor = True
        Me.gvProductos1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvProductos1.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvProductos1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvProductos1.Appearance.EvenRow.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvProductos1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvProductos1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvProductos1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvProductos1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvProductos1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvProductos1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProductos1.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvProductos1.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.gvProductos1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvProductos1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvProductos1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.gvProductos1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.gvProductos1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvProductos1.Appearance.FocusedRow.Options.UseFont = True
        Me.gvProductos1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvProductos1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvProductos1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.FooterPanel.Options.UseFont = True
        Me.gvProductos1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvProductos1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.gvProductos1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gvProductos1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvProductos1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvProductos1.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvProductos1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProductos1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProductos1.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvProductos1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.GroupFooter.Options.UseFont = True
        Me.gvProductos1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvProductos1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gvProductos1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvProductos1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvProductos1.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProductos1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProductos1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvProductos1.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvProductos1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProductos1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProductos1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvProductos1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProductos1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvProductos1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProductos1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProductos1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.gvProductos1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvProductos1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvProductos1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvProductos1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvProductos1.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProductos1.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvProductos1.Appearance.HorzLine.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos1.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.OddRow.Options.UseBackColor = True
        Me.gvProductos1.Appearance.OddRow.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.OddRow.Options.UseForeColor = True
        Me.gvProductos1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.gvProductos1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvProductos1.Appearance.Preview.Options.UseBackColor = True
        Me.gvProductos1.Appearance.Preview.Options.UseForeColor = True
        Me.gvProductos1.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.Row.Options.UseBackColor = True
        Me.gvProductos1.Appearance.Row.Options.UseForeColor = True
        Me.gvProductos1.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gvProductos1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvProductos1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.gvProductos1.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvProductos1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvProductos1.Appearance.SelectedRow.Options.UseFont = True
        Me.gvProductos1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvProductos1.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gvProductos1.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gvProductos1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvProductos1.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProductos1.Appearance.VertLine.Options.UseBackColor = True
        Me.gvProductos1.Appearance.VertLine.Options.UseBorderColor = True
        Me.gvProductos1.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos1.Appearance.ViewCaption.Options.UseFont = True
        Me.gvProductos1.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.gvProductos1.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProductos1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.colOK, Me.GridColumn1, Me.colCantidad, Me.colPU, Me.GridColumn3, Me.colMoneda, Me.colMarca, Me.colProveedor, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn20, Me.GridColumn21})
        Me.gvProductos1.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.gvProductos1.FixedLineWidth = 1
        Me.gvProductos1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvProductos1.GridControl = Me.gcProductos1
        Me.gvProductos1.GroupFormat = "{2}  {1}"
        Me.gvProductos1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvProductos1.Name = "gvProductos1"
        Me.gvProductos1.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvProductos1.OptionsPrint.AutoWidth = False
        Me.gvProductos1.OptionsPrint.PrintDetails = True
        Me.gvProductos1.OptionsPrint.PrintFilterInfo = True
        Me.gvProductos1.OptionsSelection.MultiSelect = True
        Me.gvProductos1.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvProductos1.OptionsView.ColumnAutoWidth = False
        Me.gvProductos1.OptionsView.EnableAppearanceEvenRow = True
        Me.gvProductos1.OptionsView.EnableAppearanceOddRow = True
        Me.gvProductos1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvProductos1.OptionsView.ShowAutoFilterRow = True
        Me.gvProductos1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvProductos1.OptionsView.ShowFooter = True
        Me.gvProductos1.OptionsView.ShowGroupPanel = False
        Me.gvProductos1.PaintStyleName = "Web"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "item"
        Me.GridColumn2.FieldName = "item"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        '
        'colOK
        '
        Me.colOK.Caption = "OK"
        Me.colOK.ColumnEdit = Me.check
        Me.colOK.FieldName = "ok"
        Me.colOK.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colOK.Name = "colOK"
        Me.colOK.Visible = True
        Me.colOK.VisibleIndex = 0
        '
        'check
        '
        Me.check.AutoHeight = False
        Me.check.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.check.Name = "check"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Código"
        Me.GridColumn1.FieldName = "codigo_producto"
        Me.GridColumn1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.ColumnEdit = Me.txt
        Me.colCantidad.DisplayFormat.FormatString = "n"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.GroupFormat.FormatString = "n"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#0.00}")})
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        '
        'colPU
        '
        Me.colPU.AppearanceCell.Options.UseTextOptions = True
        Me.colPU.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPU.Caption = "P.U."
        Me.colPU.ColumnEdit = Me.txt
        Me.colPU.DisplayFormat.FormatString = "n"
        Me.colPU.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPU.FieldName = "precio"
        Me.colPU.GroupFormat.FormatString = "n"
        Me.colPU.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPU.Name = "colPU"
        Me.colPU.OptionsColumn.AllowEdit = False
        Me.colPU.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precio_dolares", "{0: #,#0.00}")})
        Me.colPU.Visible = True
        Me.colPU.VisibleIndex = 4
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Producto"
        Me.GridColumn3.FieldName = "producto"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        '
        'colMoneda
        '
        Me.colMoneda.Caption = "Moneda"
        Me.colMoneda.FieldName = "simbolo_moneda"
        Me.colMoneda.Name = "colMoneda"
        Me.colMoneda.Visible = True
        Me.colMoneda.VisibleIndex = 3
        '
        'colMarca
        '
        Me.colMarca.Caption = "Marca"
        Me.colMarca.FieldName = "marca"
        Me.colMarca.Name = "colMarca"
        Me.colMarca.Visible = True
        Me.colMarca.VisibleIndex = 6
        '
        'colProveedor
        '
        Me.colProveedor.Caption = "Proveedor"
        Me.colProveedor.FieldName = "proveedor"
        Me.colProveedor.Name = "colProveedor"
        Me.colProveedor.Visible = True
        Me.colProveedor.VisibleIndex = 7
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Categoria"
        Me.GridColumn5.FieldName = "categoria"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 8
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Linea"
        Me.GridColumn6.FieldName = "linea"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 9
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Color"
        Me.GridColumn7.FieldName = "color"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 10
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Talla"
        Me.GridColumn8.FieldName = "talla"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 11
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Código Barras"
        Me.GridColumn9.FieldName = "codigo_barras"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 12
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Desc. Comp."
        Me.GridColumn20.FieldName = "descripcion_complementaria"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 13
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Orden Producción"
        Me.GridColumn21.FieldName = "orden_produccion"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 14
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.gcProductos2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1003, 373)
        Me.XtraTabPage2.Text = "CONTRA OC"
        '
        'gcProductos2
        '
        Me.gcProductos2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcProductos2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProductos2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcProductos2.Location = New System.Drawing.Point(0, 0)
        Me.gcProductos2.LookAndFeel.SkinName = "The Asphalt World"
        Me.gcProductos2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcProductos2.MainView = Me.gvProducto2
        Me.gcProductos2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcProductos2.Name = "gcProductos2"
        Me.gcProductos2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemTextEdit1})
        Me.gcProductos2.Size = New System.Drawing.Size(1003, 373)
        Me.gcProductos2.TabIndex = 224
        Me.gcProductos2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProducto2})
        '
        'gvProducto2
        '
        Me.gvProducto2.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProducto2.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProducto2.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvProducto2.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvProducto2.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProducto2.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProducto2.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvProducto2.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvProducto2.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProducto2.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvProducto2.Appearance.Empty.Options.UseBackColor = True
        Me.gvProducto2.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvProducto2.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvProducto2.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvProducto2.Appearance.EvenRow.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvProducto2.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProducto2.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProducto2.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvProducto2.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvProducto2.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProducto2.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvProducto2.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvProducto2.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvProducto2.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProducto2.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvProducto2.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.gvProducto2.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvProducto2.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvProducto2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.gvProducto2.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProducto2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.gvProducto2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvProducto2.Appearance.FocusedRow.Options.UseFont = True
        Me.gvProducto2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvProducto2.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProducto2.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProducto2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProducto2.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvProducto2.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.FooterPanel.Options.UseFont = True
        Me.gvProducto2.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvProducto2.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.gvProducto2.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gvProducto2.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvProducto2.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvProducto2.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvProducto2.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProducto2.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProducto2.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProducto2.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvProducto2.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.GroupFooter.Options.UseFont = True
        Me.gvProducto2.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvProducto2.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProducto2.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gvProducto2.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvProducto2.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvProducto2.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProducto2.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProducto2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvProducto2.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvProducto2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProducto2.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProducto2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProducto2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvProducto2.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProducto2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvProducto2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProducto2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProducto2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.gvProducto2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvProducto2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvProducto2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvProducto2.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvProducto2.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProducto2.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvProducto2.Appearance.HorzLine.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProducto2.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProducto2.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.OddRow.Options.UseBackColor = True
        Me.gvProducto2.Appearance.OddRow.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.OddRow.Options.UseForeColor = True
        Me.gvProducto2.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.gvProducto2.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvProducto2.Appearance.Preview.Options.UseBackColor = True
        Me.gvProducto2.Appearance.Preview.Options.UseForeColor = True
        Me.gvProducto2.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProducto2.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.Row.Options.UseBackColor = True
        Me.gvProducto2.Appearance.Row.Options.UseForeColor = True
        Me.gvProducto2.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProducto2.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gvProducto2.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvProducto2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.gvProducto2.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProducto2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvProducto2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvProducto2.Appearance.SelectedRow.Options.UseFont = True
        Me.gvProducto2.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvProducto2.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gvProducto2.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gvProducto2.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvProducto2.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProducto2.Appearance.VertLine.Options.UseBackColor = True
        Me.gvProducto2.Appearance.VertLine.Options.UseBorderColor = True
        Me.gvProducto2.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProducto2.Appearance.ViewCaption.Options.UseFont = True
        Me.gvProducto2.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.gvProducto2.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProducto2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn22})
        Me.gvProducto2.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.gvProducto2.FixedLineWidth = 1
        Me.gvProducto2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvProducto2.GridControl = Me.gcProductos2
        Me.gvProducto2.GroupFormat = "{2}  {1}"
        Me.gvProducto2.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvProducto2.Name = "gvProducto2"
        Me.gvProducto2.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvProducto2.OptionsPrint.AutoWidth = False
        Me.gvProducto2.OptionsPrint.PrintDetails = True
        Me.gvProducto2.OptionsPrint.PrintFilterInfo = True
        Me.gvProducto2.OptionsSelection.MultiSelect = True
        Me.gvProducto2.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvProducto2.OptionsView.ColumnAutoWidth = False
        Me.gvProducto2.OptionsView.EnableAppearanceEvenRow = True
        Me.gvProducto2.OptionsView.EnableAppearanceOddRow = True
        Me.gvProducto2.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvProducto2.OptionsView.ShowAutoFilterRow = True
        Me.gvProducto2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvProducto2.OptionsView.ShowFooter = True
        Me.gvProducto2.OptionsView.ShowGroupPanel = False
        Me.gvProducto2.PaintStyleName = "Web"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "item"
        Me.GridColumn10.FieldName = "item"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "OK"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn11.FieldName = "ok"
        Me.GridColumn11.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Código"
        Me.GridColumn12.FieldName = "codigo_producto"
        Me.GridColumn12.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.Caption = "Cant."
        Me.GridColumn13.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn13.DisplayFormat.FormatString = "n"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "cantidad"
        Me.GridColumn13.GroupFormat.FormatString = "n"
        Me.GridColumn13.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#0.00}")})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "n"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "n"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn14.Caption = "P.U."
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn14.DisplayFormat.FormatString = "n"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "pvp"
        Me.GridColumn14.GroupFormat.FormatString = "n"
        Me.GridColumn14.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precio_dolares", "{0: #,#0.00}")})
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Descripción"
        Me.GridColumn15.FieldName = "descripcion"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Empresa"
        Me.GridColumn16.FieldName = "empresa"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 7
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Nro Orden"
        Me.GridColumn17.FieldName = "numero_orden"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 8
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Color"
        Me.GridColumn18.FieldName = "color"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 5
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Talla"
        Me.GridColumn19.FieldName = "talla"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 6
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Proveedor"
        Me.GridColumn22.FieldName = "proveedor"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 9
        '
        'ImpresionEtiquetas
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1013, 590)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "ImpresionEtiquetas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impresion de Etiquetas"
        CType(Me.txt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkListaPreciosIntegrado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtVariable1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.gcProductos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProductos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.gcProductos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProducto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
