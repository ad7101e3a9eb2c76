Partial Class TipoPromocionEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TipoPromocionEdit))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lblTipoPromo = New DevExpress.XtraBars.BarStaticItem()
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItemMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtCantDiasDespues = New DevExpress.XtraEditors.TextEdit()
        Me.txtCantDiasAntes = New DevExpress.XtraEditors.TextEdit()
        Me.txtCantTicketMax = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.rbRangoOnomastico = New System.Windows.Forms.RadioButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.chkOnomastico = New DevExpress.XtraEditors.CheckEdit()
        Me.rbDiaOnomastico = New System.Windows.Forms.RadioButton()
        Me.rbMesOnomastico = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.chkMxN = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCantCompra = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantPago = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkReferente = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3Grupos = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2doProducto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkManual = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCombos = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCantTicketMaxGlobal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.chkDescuentoGlobal = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDescuentoSobreDescuento = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDescuentoDiferencial = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPrefcioOferta = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.chkDescuento = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcentaje = New DevExpress.XtraEditors.TextEdit()
        Me.txtCantMinimo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.chkXDNI = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtItemMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantDiasDespues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantDiasAntes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantTicketMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnomastico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.chkMxN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.chkReferente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3Grupos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2doProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkManual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCombos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantTicketMaxGlobal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDescuentoGlobal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDescuentoSobreDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDescuentoDiferencial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrefcioOferta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkXDNI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lblTipoPromo, Me.btnSalir, Me.btnGrabar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 50
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lblTipoPromo, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lblTipoPromo
        '
        Me.lblTipoPromo.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lblTipoPromo.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTipoPromo.Caption = "Tipo Promoción"
        Me.lblTipoPromo.Glyph = CType(resources.GetObject("lblTipoPromo.Glyph"), System.Drawing.Image)
        Me.lblTipoPromo.Id = 19
        Me.lblTipoPromo.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoPromo.ItemAppearance.Normal.Options.UseFont = True
        Me.lblTipoPromo.Name = "lblTipoPromo"
        Me.lblTipoPromo.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(967, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 511)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(967, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 481)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(967, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 481)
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
        Me.cmdSalir.Location = New System.Drawing.Point(-166, 318)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(92, 29)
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelControl2)
        Me.GroupBox3.Controls.Add(Me.txtItemMax)
        Me.GroupBox3.Controls.Add(Me.txtCantDiasDespues)
        Me.GroupBox3.Controls.Add(Me.txtCantDiasAntes)
        Me.GroupBox3.Controls.Add(Me.txtCantTicketMax)
        Me.GroupBox3.Controls.Add(Me.LabelControl5)
        Me.GroupBox3.Controls.Add(Me.rbRangoOnomastico)
        Me.GroupBox3.Controls.Add(Me.LabelControl4)
        Me.GroupBox3.Controls.Add(Me.LabelControl6)
        Me.GroupBox3.Controls.Add(Me.LabelControl13)
        Me.GroupBox3.Controls.Add(Me.chkOnomastico)
        Me.GroupBox3.Controls.Add(Me.rbDiaOnomastico)
        Me.GroupBox3.Controls.Add(Me.rbMesOnomastico)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 91)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(943, 185)
        Me.GroupBox3.TabIndex = 5577
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Onomástico"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(634, 30)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(93, 14)
        Me.LabelControl2.TabIndex = 93
        Me.LabelControl2.Text = "Cant. Items Máx."
        '
        'txtItemMax
        '
        Me.txtItemMax.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtItemMax.Enabled = False
        Me.txtItemMax.EnterMoveNextControl = True
        Me.txtItemMax.Location = New System.Drawing.Point(757, 27)
        Me.txtItemMax.Name = "txtItemMax"
        Me.txtItemMax.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemMax.Properties.Appearance.Options.UseFont = True
        Me.txtItemMax.Properties.Appearance.Options.UseTextOptions = True
        Me.txtItemMax.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtItemMax.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtItemMax.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemMax.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtItemMax.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtItemMax.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtItemMax.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtItemMax.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtItemMax.Properties.DisplayFormat.FormatString = "n4"
        Me.txtItemMax.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtItemMax.Properties.EditFormat.FormatString = "n4"
        Me.txtItemMax.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtItemMax.Properties.LookAndFeel.SkinName = "Black"
        Me.txtItemMax.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtItemMax.Properties.Mask.EditMask = "n0"
        Me.txtItemMax.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtItemMax.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtItemMax.Properties.MaxLength = 20
        Me.txtItemMax.Size = New System.Drawing.Size(114, 22)
        Me.txtItemMax.TabIndex = 3
        '
        'txtCantDiasDespues
        '
        Me.txtCantDiasDespues.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtCantDiasDespues.Enabled = False
        Me.txtCantDiasDespues.EnterMoveNextControl = True
        Me.txtCantDiasDespues.Location = New System.Drawing.Point(757, 139)
        Me.txtCantDiasDespues.Name = "txtCantDiasDespues"
        Me.txtCantDiasDespues.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantDiasDespues.Properties.Appearance.Options.UseFont = True
        Me.txtCantDiasDespues.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantDiasDespues.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantDiasDespues.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantDiasDespues.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantDiasDespues.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantDiasDespues.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantDiasDespues.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantDiasDespues.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantDiasDespues.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantDiasDespues.Properties.DisplayFormat.FormatString = "n4"
        Me.txtCantDiasDespues.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantDiasDespues.Properties.EditFormat.FormatString = "n4"
        Me.txtCantDiasDespues.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantDiasDespues.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantDiasDespues.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantDiasDespues.Properties.Mask.EditMask = "n0"
        Me.txtCantDiasDespues.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantDiasDespues.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantDiasDespues.Properties.MaxLength = 20
        Me.txtCantDiasDespues.Size = New System.Drawing.Size(114, 22)
        Me.txtCantDiasDespues.TabIndex = 8
        '
        'txtCantDiasAntes
        '
        Me.txtCantDiasAntes.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtCantDiasAntes.Enabled = False
        Me.txtCantDiasAntes.EnterMoveNextControl = True
        Me.txtCantDiasAntes.Location = New System.Drawing.Point(423, 139)
        Me.txtCantDiasAntes.Name = "txtCantDiasAntes"
        Me.txtCantDiasAntes.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantDiasAntes.Properties.Appearance.Options.UseFont = True
        Me.txtCantDiasAntes.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantDiasAntes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantDiasAntes.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantDiasAntes.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantDiasAntes.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantDiasAntes.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantDiasAntes.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantDiasAntes.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantDiasAntes.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantDiasAntes.Properties.DisplayFormat.FormatString = "n4"
        Me.txtCantDiasAntes.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantDiasAntes.Properties.EditFormat.FormatString = "n4"
        Me.txtCantDiasAntes.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantDiasAntes.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantDiasAntes.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantDiasAntes.Properties.Mask.EditMask = "n0"
        Me.txtCantDiasAntes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantDiasAntes.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantDiasAntes.Properties.MaxLength = 20
        Me.txtCantDiasAntes.Size = New System.Drawing.Size(114, 22)
        Me.txtCantDiasAntes.TabIndex = 7
        '
        'txtCantTicketMax
        '
        Me.txtCantTicketMax.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtCantTicketMax.Enabled = False
        Me.txtCantTicketMax.EnterMoveNextControl = True
        Me.txtCantTicketMax.Location = New System.Drawing.Point(423, 24)
        Me.txtCantTicketMax.Name = "txtCantTicketMax"
        Me.txtCantTicketMax.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantTicketMax.Properties.Appearance.Options.UseFont = True
        Me.txtCantTicketMax.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantTicketMax.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantTicketMax.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantTicketMax.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantTicketMax.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantTicketMax.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantTicketMax.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantTicketMax.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantTicketMax.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantTicketMax.Properties.DisplayFormat.FormatString = "n4"
        Me.txtCantTicketMax.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantTicketMax.Properties.EditFormat.FormatString = "n4"
        Me.txtCantTicketMax.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantTicketMax.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantTicketMax.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantTicketMax.Properties.Mask.EditMask = "n0"
        Me.txtCantTicketMax.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantTicketMax.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantTicketMax.Properties.MaxLength = 20
        Me.txtCantTicketMax.Size = New System.Drawing.Size(114, 22)
        Me.txtCantTicketMax.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(625, 143)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(104, 14)
        Me.LabelControl5.TabIndex = 85
        Me.LabelControl5.Text = "Cant. Días Despuès"
        '
        'rbRangoOnomastico
        '
        Me.rbRangoOnomastico.AutoSize = True
        Me.rbRangoOnomastico.Enabled = False
        Me.rbRangoOnomastico.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRangoOnomastico.Location = New System.Drawing.Point(43, 139)
        Me.rbRangoOnomastico.Name = "rbRangoOnomastico"
        Me.rbRangoOnomastico.Size = New System.Drawing.Size(127, 18)
        Me.rbRangoOnomastico.TabIndex = 6
        Me.rbRangoOnomastico.TabStop = True
        Me.rbRangoOnomastico.Text = "Rango Onomástico"
        Me.rbRangoOnomastico.UseVisualStyleBackColor = True
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(308, 142)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl4.TabIndex = 84
        Me.LabelControl4.Text = "Cant. Días Antes"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Location = New System.Drawing.Point(306, 28)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(96, 14)
        Me.LabelControl6.TabIndex = 86
        Me.LabelControl6.Text = "Cant. Ticket Máx."
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl13.Location = New System.Drawing.Point(17, 30)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(100, 14)
        Me.LabelControl13.TabIndex = 75
        Me.LabelControl13.Text = "Fecha Onomástico"
        '
        'chkOnomastico
        '
        Me.chkOnomastico.EditValue = "N"
        Me.chkOnomastico.Location = New System.Drawing.Point(211, 28)
        Me.chkOnomastico.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkOnomastico.MenuManager = Me.BarManager1
        Me.chkOnomastico.Name = "chkOnomastico"
        Me.chkOnomastico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkOnomastico.Properties.Appearance.Options.UseFont = True
        Me.chkOnomastico.Properties.Caption = ""
        Me.chkOnomastico.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOnomastico.Properties.ValueChecked = "S"
        Me.chkOnomastico.Properties.ValueUnchecked = "N"
        Me.chkOnomastico.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkOnomastico.Size = New System.Drawing.Size(35, 22)
        Me.chkOnomastico.TabIndex = 1
        '
        'rbDiaOnomastico
        '
        Me.rbDiaOnomastico.AutoSize = True
        Me.rbDiaOnomastico.Enabled = False
        Me.rbDiaOnomastico.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDiaOnomastico.Location = New System.Drawing.Point(43, 63)
        Me.rbDiaOnomastico.Name = "rbDiaOnomastico"
        Me.rbDiaOnomastico.Size = New System.Drawing.Size(109, 18)
        Me.rbDiaOnomastico.TabIndex = 4
        Me.rbDiaOnomastico.TabStop = True
        Me.rbDiaOnomastico.Text = "Día Onomástico"
        Me.rbDiaOnomastico.UseVisualStyleBackColor = True
        '
        'rbMesOnomastico
        '
        Me.rbMesOnomastico.AutoSize = True
        Me.rbMesOnomastico.Enabled = False
        Me.rbMesOnomastico.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMesOnomastico.Location = New System.Drawing.Point(43, 102)
        Me.rbMesOnomastico.Name = "rbMesOnomastico"
        Me.rbMesOnomastico.Size = New System.Drawing.Size(114, 18)
        Me.rbMesOnomastico.TabIndex = 5
        Me.rbMesOnomastico.TabStop = True
        Me.rbMesOnomastico.Text = "Mes Onomástico"
        Me.rbMesOnomastico.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.chkMxN)
        Me.GroupBox2.Controls.Add(Me.txtCantCompra)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.txtCantPago)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(654, 296)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(301, 208)
        Me.GroupBox2.TabIndex = 5576
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Compre M pague N"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl9.Location = New System.Drawing.Point(19, 81)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(97, 14)
        Me.LabelControl9.TabIndex = 71
        Me.LabelControl9.Text = "Cant. Compra (M)"
        '
        'chkMxN
        '
        Me.chkMxN.EditValue = "N"
        Me.chkMxN.Location = New System.Drawing.Point(137, 37)
        Me.chkMxN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkMxN.MenuManager = Me.BarManager1
        Me.chkMxN.Name = "chkMxN"
        Me.chkMxN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkMxN.Properties.Appearance.Options.UseFont = True
        Me.chkMxN.Properties.Caption = ""
        Me.chkMxN.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMxN.Properties.ValueChecked = "S"
        Me.chkMxN.Properties.ValueUnchecked = "N"
        Me.chkMxN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkMxN.Size = New System.Drawing.Size(28, 22)
        Me.chkMxN.TabIndex = 12
        '
        'txtCantCompra
        '
        Me.txtCantCompra.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtCantCompra.Enabled = False
        Me.txtCantCompra.EnterMoveNextControl = True
        Me.txtCantCompra.Location = New System.Drawing.Point(145, 77)
        Me.txtCantCompra.Name = "txtCantCompra"
        Me.txtCantCompra.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantCompra.Properties.Appearance.Options.UseFont = True
        Me.txtCantCompra.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantCompra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantCompra.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantCompra.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantCompra.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantCompra.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantCompra.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantCompra.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantCompra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantCompra.Properties.DisplayFormat.FormatString = "n4"
        Me.txtCantCompra.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantCompra.Properties.EditFormat.FormatString = "n4"
        Me.txtCantCompra.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantCompra.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantCompra.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantCompra.Properties.Mask.EditMask = "n0"
        Me.txtCantCompra.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantCompra.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantCompra.Properties.MaxLength = 20
        Me.txtCantCompra.Size = New System.Drawing.Size(101, 22)
        Me.txtCantCompra.TabIndex = 13
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl11.Location = New System.Drawing.Point(18, 43)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl11.TabIndex = 73
        Me.LabelControl11.Text = "M x N"
        '
        'txtCantPago
        '
        Me.txtCantPago.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtCantPago.Enabled = False
        Me.txtCantPago.EnterMoveNextControl = True
        Me.txtCantPago.Location = New System.Drawing.Point(145, 117)
        Me.txtCantPago.Name = "txtCantPago"
        Me.txtCantPago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantPago.Properties.Appearance.Options.UseFont = True
        Me.txtCantPago.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantPago.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantPago.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantPago.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantPago.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantPago.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantPago.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantPago.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantPago.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantPago.Properties.DisplayFormat.FormatString = "n4"
        Me.txtCantPago.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantPago.Properties.EditFormat.FormatString = "n4"
        Me.txtCantPago.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantPago.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantPago.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantPago.Properties.Mask.EditMask = "n0"
        Me.txtCantPago.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantPago.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantPago.Properties.MaxLength = 20
        Me.txtCantPago.Size = New System.Drawing.Size(101, 22)
        Me.txtCantPago.TabIndex = 14
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(19, 122)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(78, 14)
        Me.LabelControl10.TabIndex = 72
        Me.LabelControl10.Text = "Cant. Pago(N)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkXDNI)
        Me.GroupBox1.Controls.Add(Me.chkReferente)
        Me.GroupBox1.Controls.Add(Me.chk3Grupos)
        Me.GroupBox1.Controls.Add(Me.chk2doProducto)
        Me.GroupBox1.Controls.Add(Me.chkManual)
        Me.GroupBox1.Controls.Add(Me.chkCombos)
        Me.GroupBox1.Controls.Add(Me.txtCantTicketMaxGlobal)
        Me.GroupBox1.Controls.Add(Me.LabelControl14)
        Me.GroupBox1.Controls.Add(Me.chkDescuentoGlobal)
        Me.GroupBox1.Controls.Add(Me.chkDescuentoSobreDescuento)
        Me.GroupBox1.Controls.Add(Me.chkDescuentoDiferencial)
        Me.GroupBox1.Controls.Add(Me.txtPrefcioOferta)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.chkDescuento)
        Me.GroupBox1.Controls.Add(Me.LabelControl12)
        Me.GroupBox1.Controls.Add(Me.txtPorcentaje)
        Me.GroupBox1.Controls.Add(Me.txtCantMinimo)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 296)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(625, 208)
        Me.GroupBox1.TabIndex = 5575
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Descuento"
        '
        'chkReferente
        '
        Me.chkReferente.EditValue = "N"
        Me.chkReferente.Enabled = False
        Me.chkReferente.Location = New System.Drawing.Point(414, 47)
        Me.chkReferente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkReferente.MenuManager = Me.BarManager1
        Me.chkReferente.Name = "chkReferente"
        Me.chkReferente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkReferente.Properties.Appearance.Options.UseFont = True
        Me.chkReferente.Properties.Caption = "    Referente"
        Me.chkReferente.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkReferente.Properties.ValueChecked = "S"
        Me.chkReferente.Properties.ValueUnchecked = "N"
        Me.chkReferente.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkReferente.Size = New System.Drawing.Size(108, 22)
        Me.chkReferente.TabIndex = 93
        '
        'chk3Grupos
        '
        Me.chk3Grupos.EditValue = "N"
        Me.chk3Grupos.Enabled = False
        Me.chk3Grupos.Location = New System.Drawing.Point(533, 23)
        Me.chk3Grupos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chk3Grupos.MenuManager = Me.BarManager1
        Me.chk3Grupos.Name = "chk3Grupos"
        Me.chk3Grupos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chk3Grupos.Properties.Appearance.Options.UseFont = True
        Me.chk3Grupos.Properties.Caption = "   3Grupos"
        Me.chk3Grupos.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chk3Grupos.Properties.ValueChecked = "S"
        Me.chk3Grupos.Properties.ValueUnchecked = "N"
        Me.chk3Grupos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk3Grupos.Size = New System.Drawing.Size(86, 22)
        Me.chk3Grupos.TabIndex = 92
        '
        'chk2doProducto
        '
        Me.chk2doProducto.EditValue = "N"
        Me.chk2doProducto.Enabled = False
        Me.chk2doProducto.Location = New System.Drawing.Point(5, 47)
        Me.chk2doProducto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chk2doProducto.MenuManager = Me.BarManager1
        Me.chk2doProducto.Name = "chk2doProducto"
        Me.chk2doProducto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chk2doProducto.Properties.Appearance.Options.UseFont = True
        Me.chk2doProducto.Properties.Caption = "    2do Producto"
        Me.chk2doProducto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chk2doProducto.Properties.ValueChecked = "S"
        Me.chk2doProducto.Properties.ValueUnchecked = "N"
        Me.chk2doProducto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk2doProducto.Size = New System.Drawing.Size(133, 22)
        Me.chk2doProducto.TabIndex = 91
        '
        'chkManual
        '
        Me.chkManual.EditValue = "N"
        Me.chkManual.Enabled = False
        Me.chkManual.Location = New System.Drawing.Point(420, 23)
        Me.chkManual.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkManual.MenuManager = Me.BarManager1
        Me.chkManual.Name = "chkManual"
        Me.chkManual.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkManual.Properties.Appearance.Options.UseFont = True
        Me.chkManual.Properties.Caption = "    Manual"
        Me.chkManual.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkManual.Properties.ValueChecked = "S"
        Me.chkManual.Properties.ValueUnchecked = "N"
        Me.chkManual.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkManual.Size = New System.Drawing.Size(102, 22)
        Me.chkManual.TabIndex = 90
        '
        'chkCombos
        '
        Me.chkCombos.EditValue = "N"
        Me.chkCombos.Enabled = False
        Me.chkCombos.Location = New System.Drawing.Point(156, 47)
        Me.chkCombos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCombos.MenuManager = Me.BarManager1
        Me.chkCombos.Name = "chkCombos"
        Me.chkCombos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkCombos.Properties.Appearance.Options.UseFont = True
        Me.chkCombos.Properties.Caption = "    Combos"
        Me.chkCombos.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCombos.Properties.ValueChecked = "S"
        Me.chkCombos.Properties.ValueUnchecked = "N"
        Me.chkCombos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkCombos.Size = New System.Drawing.Size(102, 22)
        Me.chkCombos.TabIndex = 89
        '
        'txtCantTicketMaxGlobal
        '
        Me.txtCantTicketMaxGlobal.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtCantTicketMaxGlobal.Enabled = False
        Me.txtCantTicketMaxGlobal.EnterMoveNextControl = True
        Me.txtCantTicketMaxGlobal.Location = New System.Drawing.Point(243, 160)
        Me.txtCantTicketMaxGlobal.Name = "txtCantTicketMaxGlobal"
        Me.txtCantTicketMaxGlobal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantTicketMaxGlobal.Properties.Appearance.Options.UseFont = True
        Me.txtCantTicketMaxGlobal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantTicketMaxGlobal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantTicketMaxGlobal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantTicketMaxGlobal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantTicketMaxGlobal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantTicketMaxGlobal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantTicketMaxGlobal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantTicketMaxGlobal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantTicketMaxGlobal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantTicketMaxGlobal.Properties.DisplayFormat.FormatString = "n4"
        Me.txtCantTicketMaxGlobal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantTicketMaxGlobal.Properties.EditFormat.FormatString = "n4"
        Me.txtCantTicketMaxGlobal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantTicketMaxGlobal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantTicketMaxGlobal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantTicketMaxGlobal.Properties.Mask.EditMask = "n0"
        Me.txtCantTicketMaxGlobal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantTicketMaxGlobal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantTicketMaxGlobal.Properties.MaxLength = 20
        Me.txtCantTicketMaxGlobal.Size = New System.Drawing.Size(165, 22)
        Me.txtCantTicketMaxGlobal.TabIndex = 87
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl14.Location = New System.Drawing.Point(45, 163)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(96, 14)
        Me.LabelControl14.TabIndex = 88
        Me.LabelControl14.Text = "Cant. Ticket Máx."
        '
        'chkDescuentoGlobal
        '
        Me.chkDescuentoGlobal.EditValue = "N"
        Me.chkDescuentoGlobal.Enabled = False
        Me.chkDescuentoGlobal.Location = New System.Drawing.Point(312, 47)
        Me.chkDescuentoGlobal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkDescuentoGlobal.MenuManager = Me.BarManager1
        Me.chkDescuentoGlobal.Name = "chkDescuentoGlobal"
        Me.chkDescuentoGlobal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDescuentoGlobal.Properties.Appearance.Options.UseFont = True
        Me.chkDescuentoGlobal.Properties.Caption = "    Global"
        Me.chkDescuentoGlobal.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkDescuentoGlobal.Properties.ValueChecked = "S"
        Me.chkDescuentoGlobal.Properties.ValueUnchecked = "N"
        Me.chkDescuentoGlobal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDescuentoGlobal.Size = New System.Drawing.Size(102, 22)
        Me.chkDescuentoGlobal.TabIndex = 79
        '
        'chkDescuentoSobreDescuento
        '
        Me.chkDescuentoSobreDescuento.EditValue = "N"
        Me.chkDescuentoSobreDescuento.Enabled = False
        Me.chkDescuentoSobreDescuento.Location = New System.Drawing.Point(276, 21)
        Me.chkDescuentoSobreDescuento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkDescuentoSobreDescuento.MenuManager = Me.BarManager1
        Me.chkDescuentoSobreDescuento.Name = "chkDescuentoSobreDescuento"
        Me.chkDescuentoSobreDescuento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDescuentoSobreDescuento.Properties.Appearance.Options.UseFont = True
        Me.chkDescuentoSobreDescuento.Properties.Caption = "    Sobre Descuento"
        Me.chkDescuentoSobreDescuento.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkDescuentoSobreDescuento.Properties.ValueChecked = "S"
        Me.chkDescuentoSobreDescuento.Properties.ValueUnchecked = "N"
        Me.chkDescuentoSobreDescuento.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDescuentoSobreDescuento.Size = New System.Drawing.Size(138, 22)
        Me.chkDescuentoSobreDescuento.TabIndex = 78
        '
        'chkDescuentoDiferencial
        '
        Me.chkDescuentoDiferencial.EditValue = "N"
        Me.chkDescuentoDiferencial.Enabled = False
        Me.chkDescuentoDiferencial.Location = New System.Drawing.Point(156, 21)
        Me.chkDescuentoDiferencial.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkDescuentoDiferencial.MenuManager = Me.BarManager1
        Me.chkDescuentoDiferencial.Name = "chkDescuentoDiferencial"
        Me.chkDescuentoDiferencial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDescuentoDiferencial.Properties.Appearance.Options.UseFont = True
        Me.chkDescuentoDiferencial.Properties.Caption = "    Diferencial"
        Me.chkDescuentoDiferencial.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkDescuentoDiferencial.Properties.ValueChecked = "S"
        Me.chkDescuentoDiferencial.Properties.ValueUnchecked = "N"
        Me.chkDescuentoDiferencial.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDescuentoDiferencial.Size = New System.Drawing.Size(102, 22)
        Me.chkDescuentoDiferencial.TabIndex = 77
        '
        'txtPrefcioOferta
        '
        Me.txtPrefcioOferta.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtPrefcioOferta.Enabled = False
        Me.txtPrefcioOferta.EnterMoveNextControl = True
        Me.txtPrefcioOferta.Location = New System.Drawing.Point(243, 160)
        Me.txtPrefcioOferta.Name = "txtPrefcioOferta"
        Me.txtPrefcioOferta.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefcioOferta.Properties.Appearance.Options.UseFont = True
        Me.txtPrefcioOferta.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPrefcioOferta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPrefcioOferta.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPrefcioOferta.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefcioOferta.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPrefcioOferta.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPrefcioOferta.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPrefcioOferta.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPrefcioOferta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPrefcioOferta.Properties.DisplayFormat.FormatString = "n4"
        Me.txtPrefcioOferta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPrefcioOferta.Properties.EditFormat.FormatString = "n4"
        Me.txtPrefcioOferta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPrefcioOferta.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPrefcioOferta.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPrefcioOferta.Properties.Mask.EditMask = "n"
        Me.txtPrefcioOferta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPrefcioOferta.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPrefcioOferta.Properties.MaxLength = 20
        Me.txtPrefcioOferta.Size = New System.Drawing.Size(165, 22)
        Me.txtPrefcioOferta.TabIndex = 76
        Me.txtPrefcioOferta.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(43, 165)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl3.TabIndex = 75
        Me.LabelControl3.Text = "Precio Oferta"
        Me.LabelControl3.Visible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl7.Location = New System.Drawing.Point(45, 109)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(93, 14)
        Me.LabelControl7.TabIndex = 69
        Me.LabelControl7.Text = "Porcentaje Desc."
        '
        'chkDescuento
        '
        Me.chkDescuento.EditValue = "N"
        Me.chkDescuento.Location = New System.Drawing.Point(108, 21)
        Me.chkDescuento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkDescuento.MenuManager = Me.BarManager1
        Me.chkDescuento.Name = "chkDescuento"
        Me.chkDescuento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDescuento.Properties.Appearance.Options.UseFont = True
        Me.chkDescuento.Properties.Caption = ""
        Me.chkDescuento.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkDescuento.Properties.ValueChecked = "S"
        Me.chkDescuento.Properties.ValueUnchecked = "N"
        Me.chkDescuento.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDescuento.Size = New System.Drawing.Size(31, 22)
        Me.chkDescuento.TabIndex = 9
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl12.Location = New System.Drawing.Point(45, 25)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl12.TabIndex = 74
        Me.LabelControl12.Text = "Descuento"
        '
        'txtPorcentaje
        '
        Me.txtPorcentaje.EditValue = ""
        Me.txtPorcentaje.Enabled = False
        Me.txtPorcentaje.EnterMoveNextControl = True
        Me.txtPorcentaje.Location = New System.Drawing.Point(243, 106)
        Me.txtPorcentaje.Name = "txtPorcentaje"
        Me.txtPorcentaje.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcentaje.Properties.Appearance.Options.UseFont = True
        Me.txtPorcentaje.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorcentaje.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcentaje.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPorcentaje.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcentaje.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPorcentaje.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPorcentaje.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPorcentaje.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcentaje.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPorcentaje.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPorcentaje.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPorcentaje.Properties.Mask.EditMask = "n"
        Me.txtPorcentaje.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcentaje.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPorcentaje.Properties.MaxLength = 20
        Me.txtPorcentaje.Size = New System.Drawing.Size(165, 22)
        Me.txtPorcentaje.TabIndex = 10
        '
        'txtCantMinimo
        '
        Me.txtCantMinimo.EditValue = ""
        Me.txtCantMinimo.Enabled = False
        Me.txtCantMinimo.EnterMoveNextControl = True
        Me.txtCantMinimo.Location = New System.Drawing.Point(243, 133)
        Me.txtCantMinimo.Name = "txtCantMinimo"
        Me.txtCantMinimo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantMinimo.Properties.Appearance.Options.UseFont = True
        Me.txtCantMinimo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantMinimo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantMinimo.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantMinimo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantMinimo.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantMinimo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantMinimo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantMinimo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantMinimo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantMinimo.Properties.DisplayFormat.FormatString = "n4"
        Me.txtCantMinimo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantMinimo.Properties.EditFormat.FormatString = "n4"
        Me.txtCantMinimo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantMinimo.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantMinimo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantMinimo.Properties.Mask.EditMask = "n0"
        Me.txtCantMinimo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantMinimo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantMinimo.Properties.MaxLength = 20
        Me.txtCantMinimo.Size = New System.Drawing.Size(165, 22)
        Me.txtCantMinimo.TabIndex = 11
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Location = New System.Drawing.Point(45, 136)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl8.TabIndex = 70
        Me.LabelControl8.Text = "Cant. Mínima"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(23, 54)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl1.TabIndex = 5582
        Me.LabelControl1.Text = "Glosa"
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(78, 53)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Properties.MaxLength = 100
        Me.txtGlosa.Size = New System.Drawing.Size(877, 20)
        Me.txtGlosa.TabIndex = 0
        '
        'chkXDNI
        '
        Me.chkXDNI.EditValue = "N"
        Me.chkXDNI.Enabled = False
        Me.chkXDNI.Location = New System.Drawing.Point(414, 161)
        Me.chkXDNI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkXDNI.MenuManager = Me.BarManager1
        Me.chkXDNI.Name = "chkXDNI"
        Me.chkXDNI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkXDNI.Properties.Appearance.Options.UseFont = True
        Me.chkXDNI.Properties.Caption = "    x DNI"
        Me.chkXDNI.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkXDNI.Properties.ValueChecked = "S"
        Me.chkXDNI.Properties.ValueUnchecked = "N"
        Me.chkXDNI.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkXDNI.Size = New System.Drawing.Size(74, 22)
        Me.chkXDNI.TabIndex = 94
        '
        'Appearance
        '
        Me.Appearance.Options.UseFont = True
        '
        'TipoPromocionEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(967, 545)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TipoPromocionEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tipo Promoción"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.txtItemMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantDiasDespues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantDiasAntes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantTicketMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnomastico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.chkMxN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.chkReferente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3Grupos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2doProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkManual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCombos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantTicketMaxGlobal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDescuentoGlobal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDescuentoSobreDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDescuentoDiferencial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrefcioOferta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkXDNI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
