Partial Class CobranzaDocumento
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CobranzaDocumento))
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminaPago = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.gcTarjetas = New DevExpress.XtraGrid.GridControl()
        Me.gvTarjeta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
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
        Me.gcCobranza = New DevExpress.XtraGrid.GridControl()
        Me.gvCobranza = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnChekes = New DevExpress.XtraEditors.CheckButton()
        Me.btnGiftCard = New DevExpress.XtraEditors.CheckButton()
        Me.btnNotaCredito = New DevExpress.XtraEditors.CheckButton()
        Me.btnTarjetaCredito = New DevExpress.XtraEditors.CheckButton()
        Me.btnEfectivoDolares = New DevExpress.XtraEditors.CheckButton()
        Me.btnEfectivoSoles = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabTarjetas = New DevExpress.XtraTab.XtraTabPage()
        Me.tabNotaCredito = New DevExpress.XtraTab.XtraTabPage()
        Me.txtImporteNC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.busDocRef = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.tabCheque = New DevExpress.XtraTab.XtraTabPage()
        Me.cbMonedaCheque = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaCobranzaCheque = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaEmisionCheque = New DevExpress.XtraEditors.DateEdit()
        Me.txtNumeroCheque = New DevExpress.XtraEditors.TextEdit()
        Me.txtBanco = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbTarjeta = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit()
        Me.lblFormaPago = New DevExpress.XtraEditors.LabelControl()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTarjetas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTarjeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_cambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_pago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_recibir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_recibir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_pago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_cambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCobranza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCobranza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabTarjetas.SuspendLayout()
        Me.tabNotaCredito.SuspendLayout()
        CType(Me.txtImporteNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCheque.SuspendLayout()
        CType(Me.cbMonedaCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaCobranzaCheque.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaCobranzaCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmisionCheque.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmisionCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1, Me.btnEliminaPago})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.Appearance.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminaPago, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Aceptar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnEliminaPago
        '
        Me.btnEliminaPago.Caption = "Eliminar Pago"
        Me.btnEliminaPago.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminaPago.Id = 6
        Me.btnEliminaPago.LargeGlyph = My.Resources.Resources.delete1
        Me.btnEliminaPago.Name = "btnEliminaPago"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Caption = "Cobranza"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(732, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 434)
        Me.barDockControlBottom.Size = New System.Drawing.Size(732, 33)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 406)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(732, 28)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 406)
        '
        'gcTarjetas
        '
        Me.gcTarjetas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTarjetas.Location = New System.Drawing.Point(0, 0)
        Me.gcTarjetas.LookAndFeel.SkinName = "Blue"
        Me.gcTarjetas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTarjetas.MainView = Me.gvTarjeta
        Me.gcTarjetas.Name = "gcTarjetas"
        Me.gcTarjetas.Size = New System.Drawing.Size(369, 182)
        Me.gcTarjetas.TabIndex = 52
        Me.gcTarjetas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTarjeta})
        '
        'gvTarjeta
        '
        Me.gvTarjeta.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvTarjeta.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvTarjeta.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvTarjeta.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvTarjeta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn1, Me.GridColumn2})
        Me.gvTarjeta.GridControl = Me.gcTarjetas
        Me.gvTarjeta.Name = "gvTarjeta"
        Me.gvTarjeta.OptionsBehavior.Editable = False
        Me.gvTarjeta.OptionsCustomization.AllowFilter = False
        Me.gvTarjeta.OptionsMenu.EnableColumnMenu = False
        Me.gvTarjeta.OptionsMenu.EnableFooterMenu = False
        Me.gvTarjeta.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvTarjeta.OptionsView.ColumnAutoWidth = False
        Me.gvTarjeta.OptionsView.ShowAutoFilterRow = True
        Me.gvTarjeta.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "codigo_forma_pagoventa"
        Me.GridColumn3.FieldName = "codigo_forma_pagoventa"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Tarjeta"
        Me.GridColumn1.FieldName = "forma_pagoventa"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "abreviado"
        Me.GridColumn2.FieldName = "abreviado"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipoCambio.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTipoCambio.EnterMoveNextControl = True
        Me.txtTipoCambio.Location = New System.Drawing.Point(658, 2)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTipoCambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.Appearance.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseFont = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambio.Properties.DisplayFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.EditFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTipoCambio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTipoCambio.Properties.Mask.EditMask = "n4"
        Me.txtTipoCambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTipoCambio.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTipoCambio.Properties.MaxLength = 20
        Me.txtTipoCambio.Size = New System.Drawing.Size(71, 22)
        Me.txtTipoCambio.TabIndex = 2236
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(620, 5)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl2.TabIndex = 2237
        Me.LabelControl2.Text = "T.C. :"
        '
        'lb_moneda_mn
        '
        Me.lb_moneda_mn.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_moneda_mn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lb_moneda_mn.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb_moneda_mn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb_moneda_mn.Location = New System.Drawing.Point(508, 304)
        Me.lb_moneda_mn.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lb_moneda_mn.Name = "lb_moneda_mn"
        Me.lb_moneda_mn.Size = New System.Drawing.Size(100, 22)
        Me.lb_moneda_mn.TabIndex = 2249
        Me.lb_moneda_mn.Text = "S/."
        '
        'd_cambio
        '
        Me.d_cambio.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.d_cambio.Location = New System.Drawing.Point(616, 393)
        Me.d_cambio.Name = "d_cambio"
        Me.d_cambio.Properties.Appearance.BackColor = System.Drawing.Color.Azure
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
        Me.d_cambio.TabIndex = 2248
        Me.d_cambio.TabStop = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Location = New System.Drawing.Point(442, 399)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 19)
        Me.LabelControl3.TabIndex = 2242
        Me.LabelControl3.Text = "Vuelto :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Location = New System.Drawing.Point(451, 334)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 19)
        Me.LabelControl5.TabIndex = 2240
        Me.LabelControl5.Text = "Pago :"
        '
        's_pago
        '
        Me.s_pago.EditValue = "0.00"
        Me.s_pago.Location = New System.Drawing.Point(508, 329)
        Me.s_pago.Name = "s_pago"
        Me.s_pago.Properties.Appearance.BackColor = System.Drawing.Color.Azure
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
        Me.s_pago.TabIndex = 2243
        Me.s_pago.TabStop = False
        '
        'd_recibir
        '
        Me.d_recibir.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.d_recibir.Location = New System.Drawing.Point(616, 361)
        Me.d_recibir.Name = "d_recibir"
        Me.d_recibir.Properties.Appearance.BackColor = System.Drawing.Color.Azure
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
        Me.d_recibir.TabIndex = 2246
        Me.d_recibir.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(437, 367)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(64, 19)
        Me.LabelControl9.TabIndex = 2241
        Me.LabelControl9.Text = "Recibir :"
        '
        's_recibir
        '
        Me.s_recibir.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.s_recibir.Location = New System.Drawing.Point(508, 361)
        Me.s_recibir.Name = "s_recibir"
        Me.s_recibir.Properties.Appearance.BackColor = System.Drawing.Color.Azure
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
        Me.s_recibir.TabIndex = 2245
        Me.s_recibir.TabStop = False
        '
        'd_pago
        '
        Me.d_pago.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.d_pago.Location = New System.Drawing.Point(616, 328)
        Me.d_pago.Name = "d_pago"
        Me.d_pago.Properties.Appearance.BackColor = System.Drawing.Color.Azure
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
        Me.d_pago.TabIndex = 2244
        Me.d_pago.TabStop = False
        '
        's_cambio
        '
        Me.s_cambio.EditValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.s_cambio.Location = New System.Drawing.Point(508, 393)
        Me.s_cambio.Name = "s_cambio"
        Me.s_cambio.Properties.Appearance.BackColor = System.Drawing.Color.Azure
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
        Me.s_cambio.TabIndex = 2247
        Me.s_cambio.TabStop = False
        '
        'lb_moneda_me
        '
        Me.lb_moneda_me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_moneda_me.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lb_moneda_me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb_moneda_me.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb_moneda_me.Location = New System.Drawing.Point(616, 304)
        Me.lb_moneda_me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lb_moneda_me.Name = "lb_moneda_me"
        Me.lb_moneda_me.Size = New System.Drawing.Size(100, 22)
        Me.lb_moneda_me.TabIndex = 2250
        Me.lb_moneda_me.Text = "US$"
        '
        'gcCobranza
        '
        Me.gcCobranza.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcCobranza.Location = New System.Drawing.Point(405, 107)
        Me.gcCobranza.LookAndFeel.SkinName = "Blue"
        Me.gcCobranza.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCobranza.MainView = Me.gvCobranza
        Me.gcCobranza.Name = "gcCobranza"
        Me.gcCobranza.Size = New System.Drawing.Size(324, 191)
        Me.gcCobranza.TabIndex = 2251
        Me.gcCobranza.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCobranza})
        '
        'gvCobranza
        '
        Me.gvCobranza.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCobranza.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCobranza.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCobranza.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCobranza.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.GridColumn7, Me.GridColumn4})
        Me.gvCobranza.GridControl = Me.gcCobranza
        Me.gvCobranza.Name = "gvCobranza"
        Me.gvCobranza.OptionsBehavior.Editable = False
        Me.gvCobranza.OptionsCustomization.AllowFilter = False
        Me.gvCobranza.OptionsMenu.EnableColumnMenu = False
        Me.gvCobranza.OptionsMenu.EnableFooterMenu = False
        Me.gvCobranza.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvCobranza.OptionsView.ColumnAutoWidth = False
        Me.gvCobranza.OptionsView.ShowAutoFilterRow = True
        Me.gvCobranza.OptionsView.ShowGroupPanel = False
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "id"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Forma de Pago"
        Me.GridColumn7.FieldName = "forma_pagoventa"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Importe"
        Me.GridColumn4.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "importe"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'btnChekes
        '
        Me.btnChekes.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnChekes.Appearance.Options.UseFont = True
        Me.btnChekes.GroupIndex = 1
        Me.btnChekes.Image = CType(resources.GetObject("btnChekes.Image"), System.Drawing.Image)
        Me.btnChekes.Location = New System.Drawing.Point(207, 159)
        Me.btnChekes.LookAndFeel.SkinName = "Black"
        Me.btnChekes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnChekes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnChekes.Name = "btnChekes"
        Me.btnChekes.Size = New System.Drawing.Size(180, 55)
        Me.btnChekes.TabIndex = 2257
        Me.btnChekes.TabStop = False
        Me.btnChekes.Text = "Cheques [F6]"
        '
        'btnGiftCard
        '
        Me.btnGiftCard.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnGiftCard.Appearance.Options.UseFont = True
        Me.btnGiftCard.GroupIndex = 1
        Me.btnGiftCard.Image = CType(resources.GetObject("btnGiftCard.Image"), System.Drawing.Image)
        Me.btnGiftCard.Location = New System.Drawing.Point(12, 159)
        Me.btnGiftCard.LookAndFeel.SkinName = "Black"
        Me.btnGiftCard.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGiftCard.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGiftCard.Name = "btnGiftCard"
        Me.btnGiftCard.Size = New System.Drawing.Size(180, 55)
        Me.btnGiftCard.TabIndex = 2256
        Me.btnGiftCard.TabStop = False
        Me.btnGiftCard.Text = "Gift Card [F5]"
        Me.btnGiftCard.Visible = False
        '
        'btnNotaCredito
        '
        Me.btnNotaCredito.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnNotaCredito.Appearance.Options.UseFont = True
        Me.btnNotaCredito.GroupIndex = 1
        Me.btnNotaCredito.Image = CType(resources.GetObject("btnNotaCredito.Image"), System.Drawing.Image)
        Me.btnNotaCredito.Location = New System.Drawing.Point(207, 99)
        Me.btnNotaCredito.LookAndFeel.SkinName = "Black"
        Me.btnNotaCredito.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnNotaCredito.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNotaCredito.Name = "btnNotaCredito"
        Me.btnNotaCredito.Size = New System.Drawing.Size(180, 54)
        Me.btnNotaCredito.TabIndex = 2255
        Me.btnNotaCredito.TabStop = False
        Me.btnNotaCredito.Text = "N. Cred. [F4]"
        '
        'btnTarjetaCredito
        '
        Me.btnTarjetaCredito.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnTarjetaCredito.Appearance.Options.UseFont = True
        Me.btnTarjetaCredito.GroupIndex = 1
        Me.btnTarjetaCredito.Image = CType(resources.GetObject("btnTarjetaCredito.Image"), System.Drawing.Image)
        Me.btnTarjetaCredito.Location = New System.Drawing.Point(10, 98)
        Me.btnTarjetaCredito.LookAndFeel.SkinName = "Black"
        Me.btnTarjetaCredito.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnTarjetaCredito.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTarjetaCredito.Name = "btnTarjetaCredito"
        Me.btnTarjetaCredito.Size = New System.Drawing.Size(180, 55)
        Me.btnTarjetaCredito.TabIndex = 2254
        Me.btnTarjetaCredito.TabStop = False
        Me.btnTarjetaCredito.Text = "Tarjeta [F3]"
        '
        'btnEfectivoDolares
        '
        Me.btnEfectivoDolares.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnEfectivoDolares.Appearance.Options.UseFont = True
        Me.btnEfectivoDolares.GroupIndex = 1
        Me.btnEfectivoDolares.Image = CType(resources.GetObject("btnEfectivoDolares.Image"), System.Drawing.Image)
        Me.btnEfectivoDolares.Location = New System.Drawing.Point(207, 34)
        Me.btnEfectivoDolares.LookAndFeel.SkinName = "Black"
        Me.btnEfectivoDolares.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnEfectivoDolares.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEfectivoDolares.Name = "btnEfectivoDolares"
        Me.btnEfectivoDolares.Size = New System.Drawing.Size(180, 59)
        Me.btnEfectivoDolares.TabIndex = 2253
        Me.btnEfectivoDolares.TabStop = False
        Me.btnEfectivoDolares.Text = "Cash US$ [F2]"
        '
        'btnEfectivoSoles
        '
        Me.btnEfectivoSoles.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnEfectivoSoles.Appearance.Options.UseFont = True
        Me.btnEfectivoSoles.Checked = True
        Me.btnEfectivoSoles.GroupIndex = 1
        Me.btnEfectivoSoles.Image = CType(resources.GetObject("btnEfectivoSoles.Image"), System.Drawing.Image)
        Me.btnEfectivoSoles.Location = New System.Drawing.Point(10, 34)
        Me.btnEfectivoSoles.LookAndFeel.SkinName = "Black"
        Me.btnEfectivoSoles.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnEfectivoSoles.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEfectivoSoles.Name = "btnEfectivoSoles"
        Me.btnEfectivoSoles.Size = New System.Drawing.Size(180, 59)
        Me.btnEfectivoSoles.TabIndex = 2252
        Me.btnEfectivoSoles.Text = "Cash S/. [F1]"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(14, 220)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Blue"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabTarjetas
        Me.XtraTabControl1.Size = New System.Drawing.Size(375, 208)
        Me.XtraTabControl1.TabIndex = 2258
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabTarjetas, Me.tabNotaCredito, Me.tabCheque})
        '
        'tabTarjetas
        '
        Me.tabTarjetas.Controls.Add(Me.gcTarjetas)
        Me.tabTarjetas.Name = "tabTarjetas"
        Me.tabTarjetas.PageVisible = False
        Me.tabTarjetas.Size = New System.Drawing.Size(369, 182)
        Me.tabTarjetas.Text = "Tarjetas"
        '
        'tabNotaCredito
        '
        Me.tabNotaCredito.Controls.Add(Me.txtImporteNC)
        Me.tabNotaCredito.Controls.Add(Me.LabelControl11)
        Me.tabNotaCredito.Controls.Add(Me.LabelControl10)
        Me.tabNotaCredito.Controls.Add(Me.busDocRef)
        Me.tabNotaCredito.Name = "tabNotaCredito"
        Me.tabNotaCredito.PageVisible = False
        Me.tabNotaCredito.Size = New System.Drawing.Size(369, 182)
        Me.tabNotaCredito.Text = "Nota de Credito"
        '
        'txtImporteNC
        '
        Me.txtImporteNC.Location = New System.Drawing.Point(72, 45)
        Me.txtImporteNC.MenuManager = Me.BarManager1
        Me.txtImporteNC.Name = "txtImporteNC"
        Me.txtImporteNC.Properties.Mask.BeepOnError = True
        Me.txtImporteNC.Properties.Mask.EditMask = "n"
        Me.txtImporteNC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteNC.Size = New System.Drawing.Size(103, 20)
        Me.txtImporteNC.TabIndex = 2256
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl11.Location = New System.Drawing.Point(17, 48)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl11.TabIndex = 2255
        Me.LabelControl11.Text = "Importe :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(10, 21)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl10.TabIndex = 2254
        Me.LabelControl10.Text = "Doc. Ref. :"
        '
        'busDocRef
        '
        Me.busDocRef.Agregar = False
        Me.busDocRef.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.busDocRef.Appearance.Options.UseBackColor = True
        Me.busDocRef.CargarTodo = True
        Me.busDocRef.Codigo = Nothing
        Me.busDocRef.Descripcion = Nothing
        Me.busDocRef.Editar = False
        Me.busDocRef.Filtro = "ISNULL(b.flag_notacredito,'N')='S' "
        Me.busDocRef.Flag_Masivo = False
        Me.busDocRef.Flag_Sede_Central = False
        Me.busDocRef.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busDocRef.Location = New System.Drawing.Point(72, 17)
        Me.busDocRef.Modulo = TelviZo.BusinessEntities.General.eModulo.Facturacion
        Me.busDocRef.Mostrar_Codigo = False
        Me.busDocRef.Name = "busDocRef"
        Me.busDocRef.Siguiente_Control = True
        Me.busDocRef.Size = New System.Drawing.Size(250, 22)
        Me.busDocRef.TabIndex = 2253
        Me.busDocRef.Tabla = Nothing
        Me.busDocRef.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.busDocRef.VerRegistro = False
        '
        'tabCheque
        '
        Me.tabCheque.Controls.Add(Me.cbMonedaCheque)
        Me.tabCheque.Controls.Add(Me.LabelControl22)
        Me.tabCheque.Controls.Add(Me.deFechaCobranzaCheque)
        Me.tabCheque.Controls.Add(Me.deFechaEmisionCheque)
        Me.tabCheque.Controls.Add(Me.txtNumeroCheque)
        Me.tabCheque.Controls.Add(Me.txtBanco)
        Me.tabCheque.Controls.Add(Me.LabelControl8)
        Me.tabCheque.Controls.Add(Me.LabelControl6)
        Me.tabCheque.Controls.Add(Me.LabelControl4)
        Me.tabCheque.Controls.Add(Me.LabelControl1)
        Me.tabCheque.Name = "tabCheque"
        Me.tabCheque.Size = New System.Drawing.Size(369, 182)
        Me.tabCheque.Text = "Cheques"
        '
        'cbMonedaCheque
        '
        Me.cbMonedaCheque.EnterMoveNextControl = True
        Me.cbMonedaCheque.Location = New System.Drawing.Point(106, 63)
        Me.cbMonedaCheque.Name = "cbMonedaCheque"
        Me.cbMonedaCheque.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMonedaCheque.Properties.Appearance.Options.UseFont = True
        Me.cbMonedaCheque.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMonedaCheque.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMonedaCheque.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMonedaCheque.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMonedaCheque.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMonedaCheque.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbMonedaCheque.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMonedaCheque.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbMonedaCheque.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMonedaCheque.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbMonedaCheque.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbMonedaCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMonedaCheque.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
        Me.cbMonedaCheque.Properties.DisplayMember = "moneda"
        Me.cbMonedaCheque.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbMonedaCheque.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMonedaCheque.Properties.NullText = ""
        Me.cbMonedaCheque.Properties.ShowFooter = False
        Me.cbMonedaCheque.Properties.ShowHeader = False
        Me.cbMonedaCheque.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbMonedaCheque.Properties.ValueMember = "codigo_moneda"
        Me.cbMonedaCheque.Size = New System.Drawing.Size(155, 22)
        Me.cbMonedaCheque.TabIndex = 160
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl22.Location = New System.Drawing.Point(49, 67)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(51, 14)
        Me.LabelControl22.TabIndex = 161
        Me.LabelControl22.Text = "Moneda :"
        '
        'deFechaCobranzaCheque
        '
        Me.deFechaCobranzaCheque.EditValue = Nothing
        Me.deFechaCobranzaCheque.Location = New System.Drawing.Point(106, 110)
        Me.deFechaCobranzaCheque.MenuManager = Me.BarManager1
        Me.deFechaCobranzaCheque.Name = "deFechaCobranzaCheque"
        Me.deFechaCobranzaCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaCobranzaCheque.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaCobranzaCheque.Size = New System.Drawing.Size(100, 20)
        Me.deFechaCobranzaCheque.TabIndex = 8
        '
        'deFechaEmisionCheque
        '
        Me.deFechaEmisionCheque.EditValue = Nothing
        Me.deFechaEmisionCheque.Location = New System.Drawing.Point(106, 87)
        Me.deFechaEmisionCheque.MenuManager = Me.BarManager1
        Me.deFechaEmisionCheque.Name = "deFechaEmisionCheque"
        Me.deFechaEmisionCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEmisionCheque.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEmisionCheque.Size = New System.Drawing.Size(100, 20)
        Me.deFechaEmisionCheque.TabIndex = 7
        '
        'txtNumeroCheque
        '
        Me.txtNumeroCheque.Location = New System.Drawing.Point(106, 41)
        Me.txtNumeroCheque.MenuManager = Me.BarManager1
        Me.txtNumeroCheque.Name = "txtNumeroCheque"
        Me.txtNumeroCheque.Properties.Mask.BeepOnError = True
        Me.txtNumeroCheque.Properties.Mask.EditMask = "f0"
        Me.txtNumeroCheque.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumeroCheque.Size = New System.Drawing.Size(155, 20)
        Me.txtNumeroCheque.TabIndex = 5
        '
        'txtBanco
        '
        Me.txtBanco.Location = New System.Drawing.Point(106, 17)
        Me.txtBanco.MenuManager = Me.BarManager1
        Me.txtBanco.Name = "txtBanco"
        Me.txtBanco.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBanco.Size = New System.Drawing.Size(251, 20)
        Me.txtBanco.TabIndex = 4
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Location = New System.Drawing.Point(7, 112)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(93, 14)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "Fecha Cobranza :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Location = New System.Drawing.Point(16, 90)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(84, 14)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Fecha Emisión :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(27, 43)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Nro Cheque :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(59, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Banco :"
        '
        'lbTarjeta
        '
        Me.lbTarjeta.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTarjeta.Location = New System.Drawing.Point(405, 38)
        Me.lbTarjeta.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbTarjeta.Name = "lbTarjeta"
        Me.lbTarjeta.Size = New System.Drawing.Size(126, 19)
        Me.lbTarjeta.TabIndex = 2261
        Me.lbTarjeta.Text = "Forma de Pago :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(404, 68)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(68, 19)
        Me.LabelControl7.TabIndex = 2260
        Me.LabelControl7.Text = "Importe :"
        '
        'txtImporte
        '
        Me.txtImporte.EditValue = "0.00"
        Me.txtImporte.Location = New System.Drawing.Point(616, 65)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporte.Properties.Appearance.Options.UseFont = True
        Me.txtImporte.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporte.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporte.Properties.DisplayFormat.FormatString = "0.00"
        Me.txtImporte.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporte.Properties.EditFormat.FormatString = "0.00"
        Me.txtImporte.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporte.Properties.Mask.EditMask = "n2"
        Me.txtImporte.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporte.Size = New System.Drawing.Size(100, 28)
        Me.txtImporte.TabIndex = 2259
        '
        'lblFormaPago
        '
        Me.lblFormaPago.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormaPago.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFormaPago.Location = New System.Drawing.Point(539, 37)
        Me.lblFormaPago.Name = "lblFormaPago"
        Me.lblFormaPago.Size = New System.Drawing.Size(181, 21)
        Me.lblFormaPago.TabIndex = 2262
        '
        'CobranzaDocumento
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 467)
        Me.Controls.Add(Me.lblFormaPago)
        Me.Controls.Add(Me.lbTarjeta)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnChekes)
        Me.Controls.Add(Me.btnGiftCard)
        Me.Controls.Add(Me.btnNotaCredito)
        Me.Controls.Add(Me.btnTarjetaCredito)
        Me.Controls.Add(Me.btnEfectivoDolares)
        Me.Controls.Add(Me.btnEfectivoSoles)
        Me.Controls.Add(Me.gcCobranza)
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
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CobranzaDocumento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTarjetas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTarjeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_pago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_recibir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_recibir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_pago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_cambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCobranza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCobranza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabTarjetas.ResumeLayout(False)
        Me.tabNotaCredito.ResumeLayout(False)
        Me.tabNotaCredito.PerformLayout()
        CType(Me.txtImporteNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCheque.ResumeLayout(False)
        Me.tabCheque.PerformLayout()
        CType(Me.cbMonedaCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaCobranzaCheque.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaCobranzaCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmisionCheque.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmisionCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBanco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
