Partial Class VentaRapidaRetailFormaPago
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VentaRapidaRetailFormaPago))
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.lbTarjeta = New DevExpress.XtraEditors.LabelControl()
        Me.lb_moneda_mn = New DevExpress.XtraEditors.LabelControl()
        Me.d_cambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.s_pago = New DevExpress.XtraEditors.TextEdit()
        Me.d_recibir = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.s_recibir = New DevExpress.XtraEditors.TextEdit()
        Me.d_pago = New DevExpress.XtraEditors.TextEdit()
        Me.s_cambio = New DevExpress.XtraEditors.TextEdit()
        Me.lb_moneda_me = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.btnEfectivoSoles = New DevExpress.XtraEditors.CheckButton()
        Me.btnEfectivoDolares = New DevExpress.XtraEditors.CheckButton()
        Me.btnTarjetaCredito = New DevExpress.XtraEditors.CheckButton()
        Me.btnNotaCredito = New DevExpress.XtraEditors.CheckButton()
        Me.btnGiftCard = New DevExpress.XtraEditors.CheckButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDecimal_FPV = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colImp_FPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbDecimal_FPV = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.popDecimal_FPV = New DevExpress.XtraEditors.PopupContainerControl()
        Me.UcDecimal_FPV = New Mantenimientos.Win.UC_Numeros()
        Me.txtImporte_TouchPanel = New Mantenimientos.Win.UC_Numeros()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSalir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarButtonItem()
        Me.btmImpresionPreliminar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnChekes = New DevExpress.XtraEditors.CheckButton()
        Me.btnVtaPersonal = New DevExpress.XtraEditors.CheckButton()
        Me.btnVale = New DevExpress.XtraEditors.CheckButton()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.btnConcesionario = New DevExpress.XtraEditors.CheckButton()
        Me.lblAlertaNC = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_cambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_pago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_recibir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_recibir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_pago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_cambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecimal_FPV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbDecimal_FPV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popDecimal_FPV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popDecimal_FPV.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbReferencia})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 46
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        '
        'Bar1
        '
        Me.Bar1.BarAppearance.Normal.BackColor = System.Drawing.Color.DimGray
        Me.Bar1.BarAppearance.Normal.Options.UseBackColor = True
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbReferencia, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbReferencia
        '
        Me.lbReferencia.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbReferencia.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbReferencia.Caption = "Formas de Pago"
        Me.lbReferencia.Glyph = CType(resources.GetObject("lbReferencia.Glyph"), System.Drawing.Image)
        Me.lbReferencia.Id = 19
        Me.lbReferencia.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReferencia.ItemAppearance.Normal.Options.UseFont = True
        Me.lbReferencia.Name = "lbReferencia"
        Me.lbReferencia.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Size = New System.Drawing.Size(773, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 526)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(773, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 496)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(773, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 496)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style07
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0!)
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
        'lbTarjeta
        '
        Me.lbTarjeta.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTarjeta.Location = New System.Drawing.Point(420, 44)
        Me.lbTarjeta.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbTarjeta.Name = "lbTarjeta"
        Me.lbTarjeta.Size = New System.Drawing.Size(126, 19)
        Me.lbTarjeta.TabIndex = 127
        Me.lbTarjeta.Text = "Forma de Pago :"
        Me.lbTarjeta.Visible = False
        '
        'lb_moneda_mn
        '
        Me.lb_moneda_mn.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_moneda_mn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lb_moneda_mn.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb_moneda_mn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb_moneda_mn.Location = New System.Drawing.Point(539, 303)
        Me.lb_moneda_mn.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lb_moneda_mn.Name = "lb_moneda_mn"
        Me.lb_moneda_mn.Size = New System.Drawing.Size(100, 22)
        Me.lb_moneda_mn.TabIndex = 125
        Me.lb_moneda_mn.Text = "S/."
        '
        'd_cambio
        '
        Me.d_cambio.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.d_cambio.Location = New System.Drawing.Point(659, 392)
        Me.d_cambio.Name = "d_cambio"
        Me.d_cambio.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.d_cambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d_cambio.Properties.Appearance.Options.UseBackColor = True
        Me.d_cambio.Properties.Appearance.Options.UseFont = True
        Me.d_cambio.Properties.Appearance.Options.UseTextOptions = True
        Me.d_cambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.d_cambio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d_cambio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.d_cambio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.d_cambio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.d_cambio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.d_cambio.Properties.DisplayFormat.FormatString = "n"
        Me.d_cambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.d_cambio.Properties.EditFormat.FormatString = "n"
        Me.d_cambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.d_cambio.Properties.Mask.EditMask = "n"
        Me.d_cambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.d_cambio.Properties.ReadOnly = True
        Me.d_cambio.Size = New System.Drawing.Size(100, 28)
        Me.d_cambio.TabIndex = 124
        Me.d_cambio.TabStop = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(446, 398)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 19)
        Me.LabelControl3.TabIndex = 118
        Me.LabelControl3.Text = "Vuelto :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Location = New System.Drawing.Point(455, 333)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 19)
        Me.LabelControl5.TabIndex = 116
        Me.LabelControl5.Text = "Pago :"
        '
        's_pago
        '
        Me.s_pago.EditValue = "0.00"
        Me.s_pago.Location = New System.Drawing.Point(539, 328)
        Me.s_pago.Name = "s_pago"
        Me.s_pago.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.s_pago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s_pago.Properties.Appearance.Options.UseBackColor = True
        Me.s_pago.Properties.Appearance.Options.UseFont = True
        Me.s_pago.Properties.Appearance.Options.UseTextOptions = True
        Me.s_pago.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.s_pago.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s_pago.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.s_pago.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.s_pago.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.s_pago.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.s_pago.Properties.DisplayFormat.FormatString = "n"
        Me.s_pago.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.s_pago.Properties.EditFormat.FormatString = "n"
        Me.s_pago.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.s_pago.Properties.Mask.EditMask = "n"
        Me.s_pago.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.s_pago.Properties.ReadOnly = True
        Me.s_pago.Size = New System.Drawing.Size(100, 28)
        Me.s_pago.TabIndex = 119
        Me.s_pago.TabStop = False
        '
        'd_recibir
        '
        Me.d_recibir.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.d_recibir.Location = New System.Drawing.Point(659, 360)
        Me.d_recibir.Name = "d_recibir"
        Me.d_recibir.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.d_recibir.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d_recibir.Properties.Appearance.Options.UseBackColor = True
        Me.d_recibir.Properties.Appearance.Options.UseFont = True
        Me.d_recibir.Properties.Appearance.Options.UseTextOptions = True
        Me.d_recibir.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.d_recibir.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d_recibir.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.d_recibir.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.d_recibir.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.d_recibir.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.d_recibir.Properties.DisplayFormat.FormatString = "n"
        Me.d_recibir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.d_recibir.Properties.EditFormat.FormatString = "n"
        Me.d_recibir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.d_recibir.Properties.Mask.EditMask = "n"
        Me.d_recibir.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.d_recibir.Properties.ReadOnly = True
        Me.d_recibir.Size = New System.Drawing.Size(100, 28)
        Me.d_recibir.TabIndex = 122
        Me.d_recibir.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(441, 366)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(64, 19)
        Me.LabelControl9.TabIndex = 117
        Me.LabelControl9.Text = "Recibir :"
        '
        's_recibir
        '
        Me.s_recibir.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.s_recibir.Location = New System.Drawing.Point(539, 360)
        Me.s_recibir.Name = "s_recibir"
        Me.s_recibir.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.s_recibir.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s_recibir.Properties.Appearance.Options.UseBackColor = True
        Me.s_recibir.Properties.Appearance.Options.UseFont = True
        Me.s_recibir.Properties.Appearance.Options.UseTextOptions = True
        Me.s_recibir.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.s_recibir.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s_recibir.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.s_recibir.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.s_recibir.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.s_recibir.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.s_recibir.Properties.DisplayFormat.FormatString = "n"
        Me.s_recibir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.s_recibir.Properties.EditFormat.FormatString = "n"
        Me.s_recibir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.s_recibir.Properties.Mask.EditMask = "n"
        Me.s_recibir.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.s_recibir.Properties.ReadOnly = True
        Me.s_recibir.Size = New System.Drawing.Size(100, 28)
        Me.s_recibir.TabIndex = 121
        Me.s_recibir.TabStop = False
        '
        'd_pago
        '
        Me.d_pago.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.d_pago.Location = New System.Drawing.Point(659, 327)
        Me.d_pago.Name = "d_pago"
        Me.d_pago.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.d_pago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d_pago.Properties.Appearance.Options.UseBackColor = True
        Me.d_pago.Properties.Appearance.Options.UseFont = True
        Me.d_pago.Properties.Appearance.Options.UseTextOptions = True
        Me.d_pago.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.d_pago.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d_pago.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.d_pago.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.d_pago.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.d_pago.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.d_pago.Properties.DisplayFormat.FormatString = "n"
        Me.d_pago.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.d_pago.Properties.EditFormat.FormatString = "n"
        Me.d_pago.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.d_pago.Properties.Mask.EditMask = "n"
        Me.d_pago.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.d_pago.Properties.ReadOnly = True
        Me.d_pago.Size = New System.Drawing.Size(100, 28)
        Me.d_pago.TabIndex = 120
        Me.d_pago.TabStop = False
        '
        's_cambio
        '
        Me.s_cambio.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.s_cambio.Location = New System.Drawing.Point(539, 392)
        Me.s_cambio.Name = "s_cambio"
        Me.s_cambio.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.s_cambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s_cambio.Properties.Appearance.Options.UseBackColor = True
        Me.s_cambio.Properties.Appearance.Options.UseFont = True
        Me.s_cambio.Properties.Appearance.Options.UseTextOptions = True
        Me.s_cambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.s_cambio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s_cambio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.s_cambio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.s_cambio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.s_cambio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.s_cambio.Properties.DisplayFormat.FormatString = "n"
        Me.s_cambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.s_cambio.Properties.EditFormat.FormatString = "n"
        Me.s_cambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.s_cambio.Properties.Mask.EditMask = "n"
        Me.s_cambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.s_cambio.Properties.ReadOnly = True
        Me.s_cambio.Size = New System.Drawing.Size(100, 28)
        Me.s_cambio.TabIndex = 123
        Me.s_cambio.TabStop = False
        '
        'lb_moneda_me
        '
        Me.lb_moneda_me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_moneda_me.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lb_moneda_me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb_moneda_me.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb_moneda_me.Location = New System.Drawing.Point(659, 303)
        Me.lb_moneda_me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lb_moneda_me.Name = "lb_moneda_me"
        Me.lb_moneda_me.Size = New System.Drawing.Size(100, 22)
        Me.lb_moneda_me.TabIndex = 126
        Me.lb_moneda_me.Text = "US$"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(420, 77)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(68, 19)
        Me.LabelControl7.TabIndex = 114
        Me.LabelControl7.Text = "Importe :"
        '
        'txtImporte
        '
        Me.txtImporte.EditValue = "0.00"
        Me.txtImporte.Location = New System.Drawing.Point(660, 71)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporte.Properties.Appearance.Options.UseFont = True
        Me.txtImporte.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporte.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporte.Properties.DisplayFormat.FormatString = "0.0"
        Me.txtImporte.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporte.Properties.EditFormat.FormatString = "0.0"
        Me.txtImporte.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporte.Properties.Mask.EditMask = "n"
        Me.txtImporte.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporte.Size = New System.Drawing.Size(102, 28)
        Me.txtImporte.TabIndex = 0
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Blue"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'btnEfectivoSoles
        '
        Me.btnEfectivoSoles.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnEfectivoSoles.Appearance.Options.UseFont = True
        Me.btnEfectivoSoles.Checked = True
        Me.btnEfectivoSoles.GroupIndex = 1
        Me.btnEfectivoSoles.Image = CType(resources.GetObject("btnEfectivoSoles.Image"), System.Drawing.Image)
        Me.btnEfectivoSoles.Location = New System.Drawing.Point(12, 44)
        Me.btnEfectivoSoles.LookAndFeel.SkinName = "Black"
        Me.btnEfectivoSoles.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnEfectivoSoles.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEfectivoSoles.Name = "btnEfectivoSoles"
        Me.btnEfectivoSoles.Size = New System.Drawing.Size(180, 70)
        Me.btnEfectivoSoles.TabIndex = 128
        Me.btnEfectivoSoles.Text = "Cash S/. [F1]"
        '
        'btnEfectivoDolares
        '
        Me.btnEfectivoDolares.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnEfectivoDolares.Appearance.Options.UseFont = True
        Me.btnEfectivoDolares.GroupIndex = 1
        Me.btnEfectivoDolares.Image = CType(resources.GetObject("btnEfectivoDolares.Image"), System.Drawing.Image)
        Me.btnEfectivoDolares.Location = New System.Drawing.Point(209, 44)
        Me.btnEfectivoDolares.LookAndFeel.SkinName = "Black"
        Me.btnEfectivoDolares.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnEfectivoDolares.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEfectivoDolares.Name = "btnEfectivoDolares"
        Me.btnEfectivoDolares.Size = New System.Drawing.Size(180, 70)
        Me.btnEfectivoDolares.TabIndex = 129
        Me.btnEfectivoDolares.TabStop = False
        Me.btnEfectivoDolares.Text = "Cash US$ [F2]"
        '
        'btnTarjetaCredito
        '
        Me.btnTarjetaCredito.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnTarjetaCredito.Appearance.Options.UseFont = True
        Me.btnTarjetaCredito.GroupIndex = 1
        Me.btnTarjetaCredito.Image = CType(resources.GetObject("btnTarjetaCredito.Image"), System.Drawing.Image)
        Me.btnTarjetaCredito.Location = New System.Drawing.Point(12, 130)
        Me.btnTarjetaCredito.LookAndFeel.SkinName = "Black"
        Me.btnTarjetaCredito.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnTarjetaCredito.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTarjetaCredito.Name = "btnTarjetaCredito"
        Me.btnTarjetaCredito.Size = New System.Drawing.Size(180, 70)
        Me.btnTarjetaCredito.TabIndex = 130
        Me.btnTarjetaCredito.TabStop = False
        Me.btnTarjetaCredito.Text = "Tarjeta [F3]"
        '
        'btnNotaCredito
        '
        Me.btnNotaCredito.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnNotaCredito.Appearance.Options.UseFont = True
        Me.btnNotaCredito.GroupIndex = 1
        Me.btnNotaCredito.Image = CType(resources.GetObject("btnNotaCredito.Image"), System.Drawing.Image)
        Me.btnNotaCredito.Location = New System.Drawing.Point(209, 131)
        Me.btnNotaCredito.LookAndFeel.SkinName = "Black"
        Me.btnNotaCredito.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnNotaCredito.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNotaCredito.Name = "btnNotaCredito"
        Me.btnNotaCredito.Size = New System.Drawing.Size(180, 70)
        Me.btnNotaCredito.TabIndex = 131
        Me.btnNotaCredito.TabStop = False
        Me.btnNotaCredito.Text = "N. Cred. [F4]"
        '
        'btnGiftCard
        '
        Me.btnGiftCard.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnGiftCard.Appearance.Options.UseFont = True
        Me.btnGiftCard.GroupIndex = 1
        Me.btnGiftCard.Image = CType(resources.GetObject("btnGiftCard.Image"), System.Drawing.Image)
        Me.btnGiftCard.Location = New System.Drawing.Point(12, 221)
        Me.btnGiftCard.LookAndFeel.SkinName = "Black"
        Me.btnGiftCard.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGiftCard.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGiftCard.Name = "btnGiftCard"
        Me.btnGiftCard.Size = New System.Drawing.Size(180, 70)
        Me.btnGiftCard.TabIndex = 132
        Me.btnGiftCard.TabStop = False
        Me.btnGiftCard.Text = "Gift Card [F5]"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtDecimal_FPV, Me.cbDecimal_FPV})
        Me.GridControl2.Size = New System.Drawing.Size(365, 183)
        Me.GridControl2.TabIndex = 135
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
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
        Me.GridView1.ColumnPanelRowHeight = 25
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn25, Me.GridColumn4, Me.GridColumn16, Me.GridColumn5, Me.GridColumn7, Me.GridColumn14, Me.colImp_FPV, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn31, Me.GridColumn24, Me.GridColumn26, Me.GridColumn30, Me.GridColumn28, Me.GridColumn27, Me.GridColumn29, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn6, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView1.FixedLineWidth = 1
        Me.GridView1.FooterPanelHeight = 25
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.GroupFormat = "{2}  {1}"
        Me.GridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.InvertSelection = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Web"
        Me.GridView1.RowHeight = 25
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "secuencia_movimiento"
        Me.GridColumn25.FieldName = "secuencia_movimiento"
        Me.GridColumn25.Name = "GridColumn25"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "codigo_forma_pagoventa"
        Me.GridColumn4.FieldName = "codigo_forma_pagoventa"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Width = 70
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "codigo_moneda"
        Me.GridColumn16.FieldName = "codigo_moneda"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Forma de Pago"
        Me.GridColumn5.FieldName = "forma_pagoventa"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 197
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "abreviado"
        Me.GridColumn7.FieldName = "abreviado"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "importe_total"
        Me.GridColumn14.ColumnEdit = Me.txtDecimal_FPV
        Me.GridColumn14.DisplayFormat.FormatString = "n"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "importe"
        Me.GridColumn14.GroupFormat.FormatString = "n"
        Me.GridColumn14.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.Name = "GridColumn14"
        '
        'txtDecimal_FPV
        '
        Me.txtDecimal_FPV.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDecimal_FPV.Appearance.Options.UseFont = True
        Me.txtDecimal_FPV.Appearance.Options.UseTextOptions = True
        Me.txtDecimal_FPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDecimal_FPV.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDecimal_FPV.AppearanceFocused.Options.UseFont = True
        Me.txtDecimal_FPV.AppearanceFocused.Options.UseTextOptions = True
        Me.txtDecimal_FPV.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDecimal_FPV.AutoHeight = False
        Me.txtDecimal_FPV.DisplayFormat.FormatString = "n"
        Me.txtDecimal_FPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDecimal_FPV.EditFormat.FormatString = "n"
        Me.txtDecimal_FPV.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDecimal_FPV.Mask.EditMask = "n"
        Me.txtDecimal_FPV.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDecimal_FPV.Name = "txtDecimal_FPV"
        '
        'colImp_FPV
        '
        Me.colImp_FPV.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colImp_FPV.AppearanceCell.Options.UseFont = True
        Me.colImp_FPV.AppearanceCell.Options.UseTextOptions = True
        Me.colImp_FPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colImp_FPV.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colImp_FPV.AppearanceHeader.Options.UseFont = True
        Me.colImp_FPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colImp_FPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colImp_FPV.Caption = "Importe"
        Me.colImp_FPV.ColumnEdit = Me.txtDecimal_FPV
        Me.colImp_FPV.DisplayFormat.FormatString = "n"
        Me.colImp_FPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImp_FPV.FieldName = "importe"
        Me.colImp_FPV.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.colImp_FPV.GroupFormat.FormatString = "n"
        Me.colImp_FPV.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImp_FPV.Name = "colImp_FPV"
        Me.colImp_FPV.Visible = True
        Me.colImp_FPV.VisibleIndex = 2
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "nc_documento"
        Me.GridColumn17.FieldName = "nc_documento"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "nc_fecha"
        Me.GridColumn18.FieldName = "nc_fecha"
        Me.GridColumn18.Name = "GridColumn18"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "nc_importe_total"
        Me.GridColumn19.FieldName = "nc_importe_total"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "nc_saldo"
        Me.GridColumn20.FieldName = "nc_saldo"
        Me.GridColumn20.Name = "GridColumn20"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "nc_diferencia"
        Me.GridColumn21.FieldName = "nc_diferencia"
        Me.GridColumn21.Name = "GridColumn21"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "nc_origen"
        Me.GridColumn22.FieldName = "nc_origen"
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "codigo_movimiento_caja_ref"
        Me.GridColumn23.FieldName = "codigo_movimiento_caja_ref"
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "codigo_transaccion_ref"
        Me.GridColumn31.FieldName = "codigo_transaccion_ref"
        Me.GridColumn31.Name = "GridColumn31"
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "flag_nc_otro_pos"
        Me.GridColumn24.FieldName = "flag_nc_otro_pos"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "gift_card"
        Me.GridColumn26.FieldName = "gift_card"
        Me.GridColumn26.Name = "GridColumn26"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "gift_fecha"
        Me.GridColumn30.FieldName = "gift_fecha"
        Me.GridColumn30.Name = "GridColumn30"
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "gift_importe_total"
        Me.GridColumn28.FieldName = "gift_importe_total"
        Me.GridColumn28.Name = "GridColumn28"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "gift_saldo"
        Me.GridColumn27.FieldName = "gift_saldo"
        Me.GridColumn27.Name = "GridColumn27"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "gift_diferencia"
        Me.GridColumn29.FieldName = "gift_diferencia"
        Me.GridColumn29.Name = "GridColumn29"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "tarjeta_cuotas"
        Me.GridColumn1.FieldName = "tarjeta_cuotas"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "flag_credito"
        Me.GridColumn2.FieldName = "flag_credito"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "flag_cheque"
        Me.GridColumn3.FieldName = "flag_cheque"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "flag_venta_personal"
        Me.GridColumn6.FieldName = "flag_venta_personal"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "flag_gift_card"
        Me.GridColumn8.FieldName = "flag_gift_card"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "flag_vale"
        Me.GridColumn9.FieldName = "flag_vale"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.GridColumn10.AppearanceCell.Options.UseFont = True
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn10.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.GridColumn10.AppearanceHeader.Options.UseFont = True
        Me.GridColumn10.Caption = "Código AP"
        Me.GridColumn10.FieldName = "Codigo_AP"
        Me.GridColumn10.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        '
        'cbDecimal_FPV
        '
        Me.cbDecimal_FPV.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDecimal_FPV.Appearance.Options.UseFont = True
        Me.cbDecimal_FPV.Appearance.Options.UseTextOptions = True
        Me.cbDecimal_FPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbDecimal_FPV.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDecimal_FPV.AppearanceFocused.Options.UseFont = True
        Me.cbDecimal_FPV.AppearanceFocused.Options.UseTextOptions = True
        Me.cbDecimal_FPV.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbDecimal_FPV.AutoHeight = False
        Me.cbDecimal_FPV.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, False)})
        Me.cbDecimal_FPV.CloseOnLostFocus = False
        Me.cbDecimal_FPV.CloseOnOuterMouseClick = False
        Me.cbDecimal_FPV.DisplayFormat.FormatString = "n"
        Me.cbDecimal_FPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cbDecimal_FPV.EditFormat.FormatString = "n"
        Me.cbDecimal_FPV.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cbDecimal_FPV.LookAndFeel.SkinName = "Black"
        Me.cbDecimal_FPV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbDecimal_FPV.Mask.EditMask = "n"
        Me.cbDecimal_FPV.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.cbDecimal_FPV.Name = "cbDecimal_FPV"
        Me.cbDecimal_FPV.PopupControl = Me.popDecimal_FPV
        Me.cbDecimal_FPV.ShowPopupCloseButton = False
        Me.cbDecimal_FPV.ShowPopupShadow = False
        '
        'popDecimal_FPV
        '
        Me.popDecimal_FPV.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.popDecimal_FPV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.popDecimal_FPV.Controls.Add(Me.UcDecimal_FPV)
        Me.popDecimal_FPV.Location = New System.Drawing.Point(482, 196)
        Me.popDecimal_FPV.LookAndFeel.SkinName = "Blue"
        Me.popDecimal_FPV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.popDecimal_FPV.Name = "popDecimal_FPV"
        Me.popDecimal_FPV.Size = New System.Drawing.Size(120, 38)
        Me.popDecimal_FPV.TabIndex = 136
        '
        'UcDecimal_FPV
        '
        Me.UcDecimal_FPV.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.UcDecimal_FPV.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UcDecimal_FPV.Appearance.Options.UseBackColor = True
        Me.UcDecimal_FPV.Appearance.Options.UseFont = True
        Me.UcDecimal_FPV.Appearance.Options.UseTextOptions = True
        Me.UcDecimal_FPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.UcDecimal_FPV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcDecimal_FPV.EditValue = 0!
        Me.UcDecimal_FPV.Fuente = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.UcDecimal_FPV.Largo = 0
        Me.UcDecimal_FPV.Location = New System.Drawing.Point(2, 2)
        Me.UcDecimal_FPV.LookAndFeel.SkinName = "VS2010"
        Me.UcDecimal_FPV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.UcDecimal_FPV.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.UcDecimal_FPV.Mascara = "n"
        Me.UcDecimal_FPV.Name = "UcDecimal_FPV"
        Me.UcDecimal_FPV.NroDecimal = True
        Me.UcDecimal_FPV.Size = New System.Drawing.Size(116, 34)
        Me.UcDecimal_FPV.TabIndex = 8
        '
        'txtImporte_TouchPanel
        '
        Me.txtImporte_TouchPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtImporte_TouchPanel.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporte_TouchPanel.Appearance.Options.UseBackColor = True
        Me.txtImporte_TouchPanel.Appearance.Options.UseFont = True
        Me.txtImporte_TouchPanel.Appearance.Options.UseTextOptions = True
        Me.txtImporte_TouchPanel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporte_TouchPanel.EditValue = 0!
        Me.txtImporte_TouchPanel.Fuente = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporte_TouchPanel.Largo = 0
        Me.txtImporte_TouchPanel.Location = New System.Drawing.Point(660, 71)
        Me.txtImporte_TouchPanel.LookAndFeel.SkinName = "VS2010"
        Me.txtImporte_TouchPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtImporte_TouchPanel.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.txtImporte_TouchPanel.Mascara = "n"
        Me.txtImporte_TouchPanel.Name = "txtImporte_TouchPanel"
        Me.txtImporte_TouchPanel.NroDecimal = True
        Me.txtImporte_TouchPanel.Size = New System.Drawing.Size(102, 28)
        Me.txtImporte_TouchPanel.TabIndex = 137
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.Controller = Me.BarAndDockingController1
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnSalir, Me.btnImprimir, Me.btnEliminar, Me.btnGrabar, Me.btmImpresionPreliminar})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 431)
        Me.RibbonControl1.MaxItemId = 21
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowCategoryInCaption = False
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(773, 95)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSalir
        '
        Me.btnSalir.Caption = "Salir   [Esc]"
        Me.btnSalir.Id = 14
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.LargeWidth = 80
        Me.btnSalir.Name = "btnSalir"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir [F12]"
        Me.btnImprimir.Id = 15
        Me.btnImprimir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImprimir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.btnImprimir.LargeGlyph = CType(resources.GetObject("btnImprimir.LargeGlyph"), System.Drawing.Image)
        Me.btnImprimir.LargeWidth = 80
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Elim. Item"
        Me.btnEliminar.Id = 16
        Me.btnEliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.LargeWidth = 80
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Caption = "Grabar    [F11]"
        Me.btnGrabar.Id = 17
        Me.btnGrabar.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGrabar.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F11)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.LargeWidth = 80
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btmImpresionPreliminar
        '
        Me.btmImpresionPreliminar.Caption = "Vista Previa [F10]"
        Me.btmImpresionPreliminar.Id = 18
        Me.btmImpresionPreliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btmImpresionPreliminar.ItemAppearance.Normal.Options.UseFont = True
        Me.btmImpresionPreliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F10)
        Me.btmImpresionPreliminar.LargeGlyph = My.Resources.Resources.printer1
        Me.btmImpresionPreliminar.LargeWidth = 80
        Me.btmImpresionPreliminar.Name = "btmImpresionPreliminar"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnEliminar)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btmImpresionPreliminar, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnImprimir, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnGrabar, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSalir, True)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        '
        'btnChekes
        '
        Me.btnChekes.Appearance.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChekes.Appearance.Options.UseFont = True
        Me.btnChekes.GroupIndex = 1
        Me.btnChekes.Image = CType(resources.GetObject("btnChekes.Image"), System.Drawing.Image)
        Me.btnChekes.Location = New System.Drawing.Point(209, 221)
        Me.btnChekes.LookAndFeel.SkinName = "Black"
        Me.btnChekes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnChekes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnChekes.Name = "btnChekes"
        Me.btnChekes.Size = New System.Drawing.Size(180, 70)
        Me.btnChekes.TabIndex = 138
        Me.btnChekes.TabStop = False
        Me.btnChekes.Text = "T. Corporativa [F6]"
        '
        'btnVtaPersonal
        '
        Me.btnVtaPersonal.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnVtaPersonal.Appearance.Options.UseFont = True
        Me.btnVtaPersonal.GroupIndex = 1
        Me.btnVtaPersonal.Image = CType(resources.GetObject("btnVtaPersonal.Image"), System.Drawing.Image)
        Me.btnVtaPersonal.Location = New System.Drawing.Point(12, 315)
        Me.btnVtaPersonal.LookAndFeel.SkinName = "Black"
        Me.btnVtaPersonal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnVtaPersonal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnVtaPersonal.Name = "btnVtaPersonal"
        Me.btnVtaPersonal.Size = New System.Drawing.Size(180, 70)
        Me.btnVtaPersonal.TabIndex = 140
        Me.btnVtaPersonal.TabStop = False
        Me.btnVtaPersonal.Text = "Personal [F7]"
        '
        'btnVale
        '
        Me.btnVale.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnVale.Appearance.Options.UseFont = True
        Me.btnVale.GroupIndex = 1
        Me.btnVale.Image = CType(resources.GetObject("btnVale.Image"), System.Drawing.Image)
        Me.btnVale.Location = New System.Drawing.Point(209, 315)
        Me.btnVale.LookAndFeel.SkinName = "Black"
        Me.btnVale.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnVale.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnVale.Name = "btnVale"
        Me.btnVale.Size = New System.Drawing.Size(180, 70)
        Me.btnVale.TabIndex = 142
        Me.btnVale.TabStop = False
        Me.btnVale.Text = "Vale [F8]"
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Grid = Me.GridControl2
        Me.GridSplitContainer1.Location = New System.Drawing.Point(395, 108)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        '
        'GridSplitContainer1.Panel1
        '
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.GridControl2)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(365, 183)
        Me.GridSplitContainer1.TabIndex = 148
        '
        'btnConcesionario
        '
        Me.btnConcesionario.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnConcesionario.Appearance.Options.UseFont = True
        Me.btnConcesionario.GroupIndex = 1
        Me.btnConcesionario.Image = CType(resources.GetObject("btnConcesionario.Image"), System.Drawing.Image)
        Me.btnConcesionario.Location = New System.Drawing.Point(12, 315)
        Me.btnConcesionario.LookAndFeel.SkinName = "Black"
        Me.btnConcesionario.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnConcesionario.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnConcesionario.Name = "btnConcesionario"
        Me.btnConcesionario.Size = New System.Drawing.Size(180, 70)
        Me.btnConcesionario.TabIndex = 153
        Me.btnConcesionario.TabStop = False
        Me.btnConcesionario.Text = "Concesionario [F7]"
        '
        'lblAlertaNC
        '
        Me.lblAlertaNC.Appearance.Font = New System.Drawing.Font("Verdana", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlertaNC.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAlertaNC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblAlertaNC.Location = New System.Drawing.Point(386, 434)
        Me.lblAlertaNC.Name = "lblAlertaNC"
        Me.lblAlertaNC.Size = New System.Drawing.Size(333, 68)
        Me.lblAlertaNC.TabIndex = 159
        Me.lblAlertaNC.Text = "SE EMITIRÁ UN REPORTE AL SUPERVISOR DE TODOS LOS PAGOS EMITIDOS CON NOTAS DE CRÉD" & _
    "ITO, GIFT CARDS Y VALES."
        Me.lblAlertaNC.Visible = False
        '
        'VentaRapidaRetailFormaPago
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(773, 526)
        Me.Controls.Add(Me.lblAlertaNC)
        Me.Controls.Add(Me.btnConcesionario)
        Me.Controls.Add(Me.btnVale)
        Me.Controls.Add(Me.btnVtaPersonal)
        Me.Controls.Add(Me.btnChekes)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.txtImporte_TouchPanel)
        Me.Controls.Add(Me.popDecimal_FPV)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.btnGiftCard)
        Me.Controls.Add(Me.btnNotaCredito)
        Me.Controls.Add(Me.btnTarjetaCredito)
        Me.Controls.Add(Me.btnEfectivoDolares)
        Me.Controls.Add(Me.btnEfectivoSoles)
        Me.Controls.Add(Me.lbTarjeta)
        Me.Controls.Add(Me.lb_moneda_mn)
        Me.Controls.Add(Me.d_cambio)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.s_pago)
        Me.Controls.Add(Me.d_recibir)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.s_recibir)
        Me.Controls.Add(Me.d_pago)
        Me.Controls.Add(Me.s_cambio)
        Me.Controls.Add(Me.lb_moneda_me)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VentaRapidaRetailFormaPago"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formas de Pago"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_pago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_recibir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_recibir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_pago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecimal_FPV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbDecimal_FPV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popDecimal_FPV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popDecimal_FPV.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
