Partial Class MaestroRepo
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MaestroRepo))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbFPV = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.pageMarca = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pMarcarTodos = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSafe = New DevExpress.XtraEditors.TextEdit()
        Me.txtOUTL = New DevExpress.XtraEditors.TextEdit()
        Me.btnMarcarTodasLineas = New System.Windows.Forms.Button()
        Me.pLinea = New System.Windows.Forms.Panel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.gcLineas = New DevExpress.XtraGrid.GridControl()
        Me.gvLineas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idlocallinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idcategorialinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idlineaLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.txtoutline_max_linea = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.gcCategorias = New DevExpress.XtraGrid.GridControl()
        Me.gvCategorias = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnClonarTienda = New System.Windows.Forms.Button()
        Me.gcTienda = New DevExpress.XtraGrid.GridControl()
        Me.gvTienda = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit12 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.gcMarcas = New DevExpress.XtraGrid.GridControl()
        Me.gvMarcas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.gcTemporadas = New DevExpress.XtraGrid.GridControl()
        Me.gvTemporadas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.pageMarca.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pMarcarTodos.SuspendLayout()
        CType(Me.txtSafe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOUTL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLinea.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtoutline_max_linea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.gcCategorias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCategorias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.gcTienda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTienda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.gcTemporadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTemporadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbFPV, Me.btnSalir, Me.btnGrabar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 50
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbFPV, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbFPV
        '
        Me.lbFPV.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbFPV.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbFPV.Caption = "Parámetros de Surtido"
        Me.lbFPV.Glyph = My.Resources.Resources.green_button
        Me.lbFPV.Id = 19
        Me.lbFPV.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFPV.ItemAppearance.Normal.Options.UseFont = True
        Me.lbFPV.Name = "lbFPV"
        Me.lbFPV.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'BarAndDockingController1
        '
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1427, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 398)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1427, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 368)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1427, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 368)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style8
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-136, 249)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.pageMarca
        Me.XtraTabControl1.Size = New System.Drawing.Size(1427, 368)
        Me.XtraTabControl1.TabIndex = 223
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pageMarca})
        '
        'pageMarca
        '
        Me.pageMarca.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageMarca.Appearance.Header.Options.UseFont = True
        Me.pageMarca.Controls.Add(Me.Panel4)
        Me.pageMarca.Controls.Add(Me.Panel3)
        Me.pageMarca.Controls.Add(Me.Panel2)
        Me.pageMarca.Controls.Add(Me.Panel1)
        Me.pageMarca.Controls.Add(Me.GroupControl4)
        Me.pageMarca.Name = "pageMarca"
        Me.pageMarca.Size = New System.Drawing.Size(1421, 337)
        Me.pageMarca.Text = "Temp/Marca/Tienda/Categ/Línea"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.pMarcarTodos)
        Me.Panel4.Controls.Add(Me.pLinea)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1093, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(328, 337)
        Me.Panel4.TabIndex = 227
        '
        'pMarcarTodos
        '
        Me.pMarcarTodos.Controls.Add(Me.Label2)
        Me.pMarcarTodos.Controls.Add(Me.Label1)
        Me.pMarcarTodos.Controls.Add(Me.txtSafe)
        Me.pMarcarTodos.Controls.Add(Me.txtOUTL)
        Me.pMarcarTodos.Controls.Add(Me.btnMarcarTodasLineas)
        Me.pMarcarTodos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pMarcarTodos.Location = New System.Drawing.Point(0, 309)
        Me.pMarcarTodos.Name = "pMarcarTodos"
        Me.pMarcarTodos.Size = New System.Drawing.Size(328, 28)
        Me.pMarcarTodos.TabIndex = 225
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(168, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 555647
        Me.Label2.Text = "Tope"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(111, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 555646
        Me.Label1.Text = "SS"
        '
        'txtSafe
        '
        Me.txtSafe.EditValue = ""
        Me.txtSafe.EnterMoveNextControl = True
        Me.txtSafe.Location = New System.Drawing.Point(134, 4)
        Me.txtSafe.Name = "txtSafe"
        Me.txtSafe.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSafe.Properties.Appearance.Options.UseFont = True
        Me.txtSafe.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSafe.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSafe.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtSafe.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSafe.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSafe.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSafe.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSafe.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSafe.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSafe.Properties.DisplayFormat.FormatString = "n"
        Me.txtSafe.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtSafe.Properties.EditFormat.FormatString = "n"
        Me.txtSafe.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtSafe.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSafe.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSafe.Properties.Mask.EditMask = "d"
        Me.txtSafe.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSafe.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtSafe.Properties.MaxLength = 3
        Me.txtSafe.Size = New System.Drawing.Size(31, 22)
        Me.txtSafe.TabIndex = 555645
        '
        'txtOUTL
        '
        Me.txtOUTL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOUTL.EditValue = ""
        Me.txtOUTL.EnterMoveNextControl = True
        Me.txtOUTL.Location = New System.Drawing.Point(202, 4)
        Me.txtOUTL.Name = "txtOUTL"
        Me.txtOUTL.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOUTL.Properties.Appearance.Options.UseFont = True
        Me.txtOUTL.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOUTL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOUTL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtOUTL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOUTL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtOUTL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtOUTL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtOUTL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOUTL.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOUTL.Properties.DisplayFormat.FormatString = "n"
        Me.txtOUTL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOUTL.Properties.EditFormat.FormatString = "n"
        Me.txtOUTL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOUTL.Properties.LookAndFeel.SkinName = "Black"
        Me.txtOUTL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOUTL.Properties.Mask.EditMask = "d"
        Me.txtOUTL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOUTL.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtOUTL.Properties.MaxLength = 3
        Me.txtOUTL.Size = New System.Drawing.Size(32, 22)
        Me.txtOUTL.TabIndex = 555642
        Me.txtOUTL.TabStop = False
        '
        'btnMarcarTodasLineas
        '
        Me.btnMarcarTodasLineas.Location = New System.Drawing.Point(4, 4)
        Me.btnMarcarTodasLineas.Name = "btnMarcarTodasLineas"
        Me.btnMarcarTodasLineas.Size = New System.Drawing.Size(99, 24)
        Me.btnMarcarTodasLineas.TabIndex = 0
        Me.btnMarcarTodasLineas.Text = "DesMarcar Todos"
        Me.btnMarcarTodasLineas.UseVisualStyleBackColor = True
        '
        'pLinea
        '
        Me.pLinea.Controls.Add(Me.GroupControl1)
        Me.pLinea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLinea.Location = New System.Drawing.Point(0, 0)
        Me.pLinea.Name = "pLinea"
        Me.pLinea.Size = New System.Drawing.Size(328, 337)
        Me.pLinea.TabIndex = 224
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.gcLineas)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(328, 337)
        Me.GroupControl1.TabIndex = 224
        Me.GroupControl1.Text = "Lineas"
        '
        'gcLineas
        '
        Me.gcLineas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLineas.Location = New System.Drawing.Point(2, 22)
        Me.gcLineas.LookAndFeel.SkinName = "Blue"
        Me.gcLineas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcLineas.MainView = Me.gvLineas
        Me.gcLineas.Name = "gcLineas"
        Me.gcLineas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit7, Me.RepositoryItemCheckEdit8, Me.txtoutline_max_linea})
        Me.gcLineas.Size = New System.Drawing.Size(324, 313)
        Me.gcLineas.TabIndex = 175
        Me.gcLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLineas})
        '
        'gvLineas
        '
        Me.gvLineas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvLineas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvLineas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvLineas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn13, Me.GridColumn14, Me.GridColumn3, Me.idlocallinea, Me.idcategorialinea, Me.idlineaLinea})
        Me.gvLineas.GridControl = Me.gcLineas
        Me.gvLineas.Name = "gvLineas"
        Me.gvLineas.OptionsCustomization.AllowFilter = False
        Me.gvLineas.OptionsMenu.EnableColumnMenu = False
        Me.gvLineas.OptionsMenu.EnableFooterMenu = False
        Me.gvLineas.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvLineas.OptionsView.ColumnAutoWidth = False
        Me.gvLineas.OptionsView.ShowAutoFilterRow = True
        Me.gvLineas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Activo"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit7
        Me.GridColumn1.FieldName = "ok"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit7
        '
        Me.RepositoryItemCheckEdit7.AutoHeight = False
        Me.RepositoryItemCheckEdit7.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit7.Name = "RepositoryItemCheckEdit7"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Linea"
        Me.GridColumn2.FieldName = "linea"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "SS (Días)"
        Me.GridColumn13.FieldName = "safety_stock"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 90
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Tope (Unid.)"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "outline_max_linea"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn14.Width = 60
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "codigo_marca"
        Me.GridColumn3.FieldName = "codigo_marca"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'idlocallinea
        '
        Me.idlocallinea.Caption = "idlocal"
        Me.idlocallinea.FieldName = "idlocal"
        Me.idlocallinea.Name = "idlocallinea"
        '
        'idcategorialinea
        '
        Me.idcategorialinea.Caption = "idcategoria"
        Me.idcategorialinea.FieldName = "idcategoria"
        Me.idcategorialinea.Name = "idcategorialinea"
        '
        'idlineaLinea
        '
        Me.idlineaLinea.Caption = "idlinea"
        Me.idlineaLinea.FieldName = "idlinea"
        Me.idlineaLinea.Name = "idlineaLinea"
        '
        'RepositoryItemCheckEdit8
        '
        Me.RepositoryItemCheckEdit8.AutoHeight = False
        Me.RepositoryItemCheckEdit8.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit8.Name = "RepositoryItemCheckEdit8"
        Me.RepositoryItemCheckEdit8.ValueChecked = "S"
        Me.RepositoryItemCheckEdit8.ValueUnchecked = "N"
        '
        'txtoutline_max_linea
        '
        Me.txtoutline_max_linea.AutoHeight = False
        Me.txtoutline_max_linea.Name = "txtoutline_max_linea"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupControl5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(864, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(229, 337)
        Me.Panel3.TabIndex = 226
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.Appearance.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.gcCategorias)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.LookAndFeel.SkinName = "Blue"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(229, 337)
        Me.GroupControl5.TabIndex = 222
        Me.GroupControl5.Text = "Categorias"
        '
        'gcCategorias
        '
        Me.gcCategorias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCategorias.Location = New System.Drawing.Point(2, 22)
        Me.gcCategorias.LookAndFeel.SkinName = "Blue"
        Me.gcCategorias.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCategorias.MainView = Me.gvCategorias
        Me.gcCategorias.Name = "gcCategorias"
        Me.gcCategorias.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5, Me.RepositoryItemCheckEdit6, Me.RepositoryItemCheckEdit9})
        Me.gcCategorias.Size = New System.Drawing.Size(225, 313)
        Me.gcCategorias.TabIndex = 175
        Me.gcCategorias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCategorias})
        '
        'gvCategorias
        '
        Me.gvCategorias.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCategorias.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCategorias.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCategorias.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCategorias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.gvCategorias.GridControl = Me.gcCategorias
        Me.gvCategorias.Name = "gvCategorias"
        Me.gvCategorias.OptionsCustomization.AllowFilter = False
        Me.gvCategorias.OptionsMenu.EnableColumnMenu = False
        Me.gvCategorias.OptionsMenu.EnableFooterMenu = False
        Me.gvCategorias.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvCategorias.OptionsView.ColumnAutoWidth = False
        Me.gvCategorias.OptionsView.ShowAutoFilterRow = True
        Me.gvCategorias.OptionsView.ShowGroupPanel = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Activo"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemCheckEdit9
        Me.GridColumn10.FieldName = "ok"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit9
        '
        Me.RepositoryItemCheckEdit9.AutoHeight = False
        Me.RepositoryItemCheckEdit9.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit9.Name = "RepositoryItemCheckEdit9"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Categoria"
        Me.GridColumn11.FieldName = "categoria"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 96
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "codigo_marca"
        Me.GridColumn12.FieldName = "codigo_marca"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        '
        'RepositoryItemCheckEdit6
        '
        Me.RepositoryItemCheckEdit6.AutoHeight = False
        Me.RepositoryItemCheckEdit6.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit6.Name = "RepositoryItemCheckEdit6"
        Me.RepositoryItemCheckEdit6.ValueChecked = "S"
        Me.RepositoryItemCheckEdit6.ValueUnchecked = "N"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupControl6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(488, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(376, 337)
        Me.Panel2.TabIndex = 225
        '
        'GroupControl6
        '
        Me.GroupControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.Appearance.Options.UseBackColor = True
        Me.GroupControl6.Appearance.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.Panel5)
        Me.GroupControl6.Controls.Add(Me.gcTienda)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl6.LookAndFeel.SkinName = "Blue"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(376, 337)
        Me.GroupControl6.TabIndex = 224
        Me.GroupControl6.Text = "Tiendas"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.btnClonarTienda)
        Me.Panel5.Location = New System.Drawing.Point(250, 302)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(108, 33)
        Me.Panel5.TabIndex = 226
        '
        'btnClonarTienda
        '
        Me.btnClonarTienda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClonarTienda.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClonarTienda.Location = New System.Drawing.Point(9, 6)
        Me.btnClonarTienda.Name = "btnClonarTienda"
        Me.btnClonarTienda.Size = New System.Drawing.Size(87, 24)
        Me.btnClonarTienda.TabIndex = 0
        Me.btnClonarTienda.Text = "Clonar"
        Me.btnClonarTienda.UseVisualStyleBackColor = True
        '
        'gcTienda
        '
        Me.gcTienda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTienda.Location = New System.Drawing.Point(2, 22)
        Me.gcTienda.LookAndFeel.SkinName = "Blue"
        Me.gcTienda.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTienda.MainView = Me.gvTienda
        Me.gcTienda.Name = "gcTienda"
        Me.gcTienda.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit11, Me.RepositoryItemCheckEdit12, Me.RepositoryItemCheckEdit10})
        Me.gcTienda.Size = New System.Drawing.Size(372, 313)
        Me.gcTienda.TabIndex = 175
        Me.gcTienda.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTienda})
        '
        'gvTienda
        '
        Me.gvTienda.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvTienda.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvTienda.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvTienda.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvTienda.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.gvTienda.GridControl = Me.gcTienda
        Me.gvTienda.Name = "gvTienda"
        Me.gvTienda.OptionsCustomization.AllowFilter = False
        Me.gvTienda.OptionsMenu.EnableColumnMenu = False
        Me.gvTienda.OptionsMenu.EnableFooterMenu = False
        Me.gvTienda.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvTienda.OptionsView.ColumnAutoWidth = False
        Me.gvTienda.OptionsView.ShowAutoFilterRow = True
        Me.gvTienda.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Activo"
        Me.GridColumn15.ColumnEdit = Me.RepositoryItemCheckEdit10
        Me.GridColumn15.FieldName = "ok"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit10
        '
        Me.RepositoryItemCheckEdit10.AutoHeight = False
        Me.RepositoryItemCheckEdit10.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit10.Name = "RepositoryItemCheckEdit10"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Tienda"
        Me.GridColumn16.FieldName = "LOCAL"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 96
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "IDLOCAL"
        Me.GridColumn17.FieldName = "IDLOCAL"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'RepositoryItemCheckEdit11
        '
        Me.RepositoryItemCheckEdit11.AutoHeight = False
        Me.RepositoryItemCheckEdit11.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit11.Name = "RepositoryItemCheckEdit11"
        '
        'RepositoryItemCheckEdit12
        '
        Me.RepositoryItemCheckEdit12.AutoHeight = False
        Me.RepositoryItemCheckEdit12.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit12.Name = "RepositoryItemCheckEdit12"
        Me.RepositoryItemCheckEdit12.ValueChecked = "S"
        Me.RepositoryItemCheckEdit12.ValueUnchecked = "N"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupControl3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(254, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(234, 337)
        Me.Panel1.TabIndex = 224
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.Appearance.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.gcMarcas)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "Blue"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(234, 337)
        Me.GroupControl3.TabIndex = 220
        Me.GroupControl3.Text = "Marcas"
        '
        'gcMarcas
        '
        Me.gcMarcas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMarcas.Location = New System.Drawing.Point(2, 22)
        Me.gcMarcas.LookAndFeel.SkinName = "Blue"
        Me.gcMarcas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcMarcas.MainView = Me.gvMarcas
        Me.gcMarcas.Name = "gcMarcas"
        Me.gcMarcas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2})
        Me.gcMarcas.Size = New System.Drawing.Size(230, 313)
        Me.gcMarcas.TabIndex = 175
        Me.gcMarcas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMarcas})
        '
        'gvMarcas
        '
        Me.gvMarcas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvMarcas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvMarcas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvMarcas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvMarcas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.gvMarcas.GridControl = Me.gcMarcas
        Me.gvMarcas.Name = "gvMarcas"
        Me.gvMarcas.OptionsCustomization.AllowFilter = False
        Me.gvMarcas.OptionsMenu.EnableColumnMenu = False
        Me.gvMarcas.OptionsMenu.EnableFooterMenu = False
        Me.gvMarcas.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvMarcas.OptionsView.ColumnAutoWidth = False
        Me.gvMarcas.OptionsView.ShowAutoFilterRow = True
        Me.gvMarcas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Activo"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn4.FieldName = "ok"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Marca"
        Me.GridColumn5.FieldName = "marca"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "codigo_marca"
        Me.GridColumn6.FieldName = "codigo_marca"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "S"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.Appearance.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.gcTemporadas)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(254, 337)
        Me.GroupControl4.TabIndex = 220
        Me.GroupControl4.Text = "Temporadas"
        '
        'gcTemporadas
        '
        Me.gcTemporadas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTemporadas.Location = New System.Drawing.Point(2, 22)
        Me.gcTemporadas.LookAndFeel.SkinName = "Blue"
        Me.gcTemporadas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTemporadas.MainView = Me.gvTemporadas
        Me.gcTemporadas.Name = "gcTemporadas"
        Me.gcTemporadas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemCheckEdit4})
        Me.gcTemporadas.Size = New System.Drawing.Size(250, 313)
        Me.gcTemporadas.TabIndex = 175
        Me.gcTemporadas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTemporadas})
        '
        'gvTemporadas
        '
        Me.gvTemporadas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvTemporadas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvTemporadas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvTemporadas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvTemporadas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9})
        Me.gvTemporadas.GridControl = Me.gcTemporadas
        Me.gvTemporadas.Name = "gvTemporadas"
        Me.gvTemporadas.OptionsCustomization.AllowFilter = False
        Me.gvTemporadas.OptionsMenu.EnableColumnMenu = False
        Me.gvTemporadas.OptionsMenu.EnableFooterMenu = False
        Me.gvTemporadas.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvTemporadas.OptionsView.ColumnAutoWidth = False
        Me.gvTemporadas.OptionsView.ShowAutoFilterRow = True
        Me.gvTemporadas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Activo"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn7.FieldName = "ok"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Temporada"
        Me.GridColumn8.FieldName = "item"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "codigo_marca"
        Me.GridColumn9.FieldName = "iditem_temporada"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        Me.RepositoryItemCheckEdit4.ValueChecked = "S"
        Me.RepositoryItemCheckEdit4.ValueUnchecked = "N"
        '
        'MaestroRepo
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1427, 432)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MaestroRepo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parámetros de Surtido"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.pageMarca.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.pMarcarTodos.ResumeLayout(False)
        Me.pMarcarTodos.PerformLayout()
        CType(Me.txtSafe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOUTL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLinea.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gcLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtoutline_max_linea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.gcCategorias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCategorias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.gcTienda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTienda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.gcMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.gcTemporadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTemporadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
