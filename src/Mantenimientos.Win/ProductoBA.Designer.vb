Partial Class ProductoBA
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem()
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
        Me.txtSecuencia = New DevExpress.XtraEditors.TextEdit()
        Me.txtPadre = New DevExpress.XtraEditors.TextEdit()
        Me.txtProducto = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPVP = New DevExpress.XtraEditors.TextEdit()
        Me.cbCanal = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cbTallas = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCurva = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cbRayaPrintSolido = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCoreNocore = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtEvento = New DevExpress.XtraEditors.TextEdit()
        Me.cbRankingVtaColor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbMesa = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbLifecycle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.gcColores = New DevExpress.XtraGrid.GridControl()
        Me.gvColores = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOKColores = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcTallas = New DevExpress.XtraGrid.GridControl()
        Me.gvTallas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOKTallas = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbVigencia = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMaterial = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.cbSubCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.ckbAutomatico = New System.Windows.Forms.CheckBox()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombreProducto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCaracterísticaTipoProducto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboLineaContable = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtColeccion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProducto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboTipoCompra = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.cboHecho = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboEmpaque = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTejido = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboGrupo = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTemporada = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtProducto2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodBarras = New DevExpress.XtraEditors.TextEdit()
        Me.cbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbSubLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cbUnidadMedida = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecuencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPadre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtPVP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCanal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTallas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbRayaPrintSolido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCoreNocore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEvento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbRankingVtaColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMesa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLifecycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcColores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvColores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOKColores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOKTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMaterial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSubCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLineaContable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColeccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodBarras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSubLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUnidadMedida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbReferencia, Me.btnSalir, Me.btnGrabar})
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
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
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
        Me.lbReferencia.Caption = "Producto"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(961, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 676)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(961, 24)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 652)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(961, 24)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 652)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style7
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
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.OnDemand
        '
        'txtSecuencia
        '
        Me.txtSecuencia.EditValue = ""
        Me.txtSecuencia.Enabled = False
        Me.txtSecuencia.EnterMoveNextControl = True
        Me.txtSecuencia.Location = New System.Drawing.Point(561, 220)
        Me.txtSecuencia.Name = "txtSecuencia"
        Me.txtSecuencia.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSecuencia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecuencia.Properties.Appearance.Options.UseBackColor = True
        Me.txtSecuencia.Properties.Appearance.Options.UseFont = True
        Me.txtSecuencia.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSecuencia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtSecuencia.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSecuencia.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSecuencia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSecuencia.Properties.MaxLength = 20
        Me.txtSecuencia.Size = New System.Drawing.Size(200, 22)
        Me.txtSecuencia.TabIndex = 27
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el Codigo del Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtSecuencia, ConditionValidationRule1)
        '
        'txtPadre
        '
        Me.txtPadre.EditValue = ""
        Me.txtPadre.Enabled = False
        Me.txtPadre.EnterMoveNextControl = True
        Me.txtPadre.Location = New System.Drawing.Point(561, 196)
        Me.txtPadre.Name = "txtPadre"
        Me.txtPadre.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPadre.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPadre.Properties.Appearance.Options.UseBackColor = True
        Me.txtPadre.Properties.Appearance.Options.UseFont = True
        Me.txtPadre.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPadre.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPadre.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPadre.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPadre.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPadre.Properties.MaxLength = 20
        Me.txtPadre.Size = New System.Drawing.Size(200, 22)
        Me.txtPadre.TabIndex = 26
        Me.DxValidationProvider1.SetValidationRule(Me.txtPadre, ConditionValidationRule1)
        '
        'txtProducto
        '
        Me.txtProducto.EditValue = ""
        Me.txtProducto.Enabled = False
        Me.txtProducto.EnterMoveNextControl = True
        Me.txtProducto.Location = New System.Drawing.Point(561, 244)
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtProducto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto.Properties.Appearance.Options.UseBackColor = True
        Me.txtProducto.Properties.Appearance.Options.UseFont = True
        Me.txtProducto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtProducto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProducto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProducto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtProducto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProducto.Properties.MaxLength = 300
        Me.txtProducto.Size = New System.Drawing.Size(360, 22)
        Me.txtProducto.TabIndex = 28
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtProducto, ConditionValidationRule2)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl29)
        Me.PanelControl1.Controls.Add(Me.txtPVP)
        Me.PanelControl1.Controls.Add(Me.cbCanal)
        Me.PanelControl1.Controls.Add(Me.cbTallas)
        Me.PanelControl1.Controls.Add(Me.LabelControl28)
        Me.PanelControl1.Controls.Add(Me.LabelControl27)
        Me.PanelControl1.Controls.Add(Me.txtCurva)
        Me.PanelControl1.Controls.Add(Me.LabelControl26)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.cboCliente)
        Me.PanelControl1.Controls.Add(Me.cbRayaPrintSolido)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.cbCoreNocore)
        Me.PanelControl1.Controls.Add(Me.txtEvento)
        Me.PanelControl1.Controls.Add(Me.cbRankingVtaColor)
        Me.PanelControl1.Controls.Add(Me.cbMesa)
        Me.PanelControl1.Controls.Add(Me.cbLifecycle)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.gcColores)
        Me.PanelControl1.Controls.Add(Me.gcTallas)
        Me.PanelControl1.Controls.Add(Me.cbVigencia)
        Me.PanelControl1.Controls.Add(Me.LabelControl36)
        Me.PanelControl1.Controls.Add(Me.cbMaterial)
        Me.PanelControl1.Controls.Add(Me.LabelControl35)
        Me.PanelControl1.Controls.Add(Me.cbSubCategoria)
        Me.PanelControl1.Controls.Add(Me.LabelControl34)
        Me.PanelControl1.Controls.Add(Me.ckbAutomatico)
        Me.PanelControl1.Controls.Add(Me.LabelControl33)
        Me.PanelControl1.Controls.Add(Me.txtSecuencia)
        Me.PanelControl1.Controls.Add(Me.LabelControl32)
        Me.PanelControl1.Controls.Add(Me.txtNombreProducto)
        Me.PanelControl1.Controls.Add(Me.LabelControl31)
        Me.PanelControl1.Controls.Add(Me.cboCaracterísticaTipoProducto)
        Me.PanelControl1.Controls.Add(Me.cboLineaContable)
        Me.PanelControl1.Controls.Add(Me.LabelControl30)
        Me.PanelControl1.Controls.Add(Me.txtColeccion)
        Me.PanelControl1.Controls.Add(Me.LabelControl25)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.cboProducto)
        Me.PanelControl1.Controls.Add(Me.cboTipoCompra)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.cboHecho)
        Me.PanelControl1.Controls.Add(Me.LabelControl23)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.cboProveedor)
        Me.PanelControl1.Controls.Add(Me.cboEmpaque)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.cboTejido)
        Me.PanelControl1.Controls.Add(Me.cboGrupo)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.cboTemporada)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.txtProducto2)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.txtCodBarras)
        Me.PanelControl1.Controls.Add(Me.cbMarca)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.txtPadre)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.cbCategoria)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.txtProducto)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.cbSubLinea)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.cbUnidadMedida)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.cbLinea)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 36)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(937, 624)
        Me.PanelControl1.TabIndex = 244
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Location = New System.Drawing.Point(522, 408)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl29.TabIndex = 475
        Me.LabelControl29.Text = "PVP :"
        '
        'txtPVP
        '
        Me.txtPVP.EditValue = ""
        Me.txtPVP.EnterMoveNextControl = True
        Me.txtPVP.Location = New System.Drawing.Point(561, 405)
        Me.txtPVP.Name = "txtPVP"
        Me.txtPVP.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPVP.Properties.Appearance.Options.UseFont = True
        Me.txtPVP.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPVP.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPVP.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPVP.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPVP.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPVP.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPVP.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPVP.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPVP.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPVP.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPVP.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPVP.Properties.MaxLength = 20
        Me.txtPVP.Size = New System.Drawing.Size(89, 22)
        Me.txtPVP.TabIndex = 474
        '
        'cbCanal
        '
        Me.cbCanal.EditValue = ""
        Me.cbCanal.EnterMoveNextControl = True
        Me.cbCanal.Location = New System.Drawing.Point(129, 3)
        Me.cbCanal.Margin = New System.Windows.Forms.Padding(2)
        Me.cbCanal.MenuManager = Me.BarManager1
        Me.cbCanal.Name = "cbCanal"
        Me.cbCanal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCanal.Properties.Appearance.Options.UseFont = True
        Me.cbCanal.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbCanal.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbCanal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbCanal.Properties.DisplayMember = "canal"
        Me.cbCanal.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbCanal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbCanal.Properties.NullText = " [ Todas los Canales ]"
        Me.cbCanal.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
        Me.cbCanal.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
        Me.cbCanal.Properties.SelectAllItemCaption = " [ Todas los Canales ]"
        Me.cbCanal.Properties.ShowButtons = False
        Me.cbCanal.Properties.ShowPopupCloseButton = False
        Me.cbCanal.Properties.ValueMember = "idcanal"
        Me.cbCanal.Size = New System.Drawing.Size(299, 22)
        Me.cbCanal.TabIndex = 473
        '
        'cbTallas
        '
        Me.cbTallas.EnterMoveNextControl = True
        Me.cbTallas.Location = New System.Drawing.Point(128, 357)
        Me.cbTallas.Name = "cbTallas"
        Me.cbTallas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTallas.Properties.Appearance.Options.UseFont = True
        Me.cbTallas.Properties.Appearance.Options.UseTextOptions = True
        Me.cbTallas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTallas.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTallas.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbTallas.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbTallas.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTallas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTallas.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tallas", "tallas", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tallas", "tallas")})
        Me.cbTallas.Properties.DisplayMember = "tallas"
        Me.cbTallas.Properties.LookAndFeel.SkinName = "Black"
        Me.cbTallas.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTallas.Properties.NullText = ""
        Me.cbTallas.Properties.ShowFooter = False
        Me.cbTallas.Properties.ShowHeader = False
        Me.cbTallas.Properties.ValueMember = "idtallas"
        Me.cbTallas.Size = New System.Drawing.Size(300, 22)
        Me.cbTallas.TabIndex = 15
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Location = New System.Drawing.Point(84, 406)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl28.TabIndex = 472
        Me.LabelControl28.Text = "Color :"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Location = New System.Drawing.Point(83, 384)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl27.TabIndex = 471
        Me.LabelControl27.Text = "Curva :"
        '
        'txtCurva
        '
        Me.txtCurva.EditValue = ""
        Me.txtCurva.EnterMoveNextControl = True
        Me.txtCurva.Location = New System.Drawing.Point(128, 381)
        Me.txtCurva.Name = "txtCurva"
        Me.txtCurva.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurva.Properties.Appearance.Options.UseFont = True
        Me.txtCurva.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCurva.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCurva.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurva.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCurva.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCurva.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCurva.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCurva.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCurva.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCurva.Properties.MaxLength = 20
        Me.txtCurva.Size = New System.Drawing.Size(186, 22)
        Me.txtCurva.TabIndex = 16
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Location = New System.Drawing.Point(88, 358)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl26.TabIndex = 468
        Me.LabelControl26.Text = "Talla :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Location = New System.Drawing.Point(509, 317)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl17.TabIndex = 467
        Me.LabelControl17.Text = "Cliente :"
        '
        'cboCliente
        '
        Me.cboCliente.ActivaLimpiarSinBusqueda = False
        Me.cboCliente.Agregar = False
        Me.cboCliente.CargarTodo = True
        Me.cboCliente.Codigo = Nothing
        Me.cboCliente.Descripcion = Nothing
        Me.cboCliente.Editar = True
        Me.cboCliente.Filtro = "a.tipo_persona=1"
        Me.cboCliente.Flag_Masivo = False
        Me.cboCliente.Flag_Sede_Central = False
        Me.cboCliente.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCliente.Location = New System.Drawing.Point(561, 313)
        Me.cboCliente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboCliente.Mostrar_Codigo = False
        Me.cboCliente.Name = "cboCliente"
        Me.cboCliente.Siguiente_Control = True
        Me.cboCliente.Size = New System.Drawing.Size(300, 24)
        Me.cboCliente.TabIndex = 31
        Me.cboCliente.Tabla = Nothing
        Me.cboCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PERSONA
        Me.cboCliente.VerRegistro = False
        '
        'cbRayaPrintSolido
        '
        Me.cbRayaPrintSolido.Location = New System.Drawing.Point(128, 290)
        Me.cbRayaPrintSolido.MenuManager = Me.BarManager1
        Me.cbRayaPrintSolido.Name = "cbRayaPrintSolido"
        Me.cbRayaPrintSolido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbRayaPrintSolido.Properties.Items.AddRange(New Object() {"RAYA", "PRINT", "SOLIDO"})
        Me.cbRayaPrintSolido.Size = New System.Drawing.Size(186, 20)
        Me.cbRayaPrintSolido.TabIndex = 12
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Location = New System.Drawing.Point(15, 291)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl16.TabIndex = 465
        Me.LabelControl16.Text = "Raya/Print/Solido :"
        '
        'cbCoreNocore
        '
        Me.cbCoreNocore.Location = New System.Drawing.Point(128, 335)
        Me.cbCoreNocore.MenuManager = Me.BarManager1
        Me.cbCoreNocore.Name = "cbCoreNocore"
        Me.cbCoreNocore.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbCoreNocore.Properties.Items.AddRange(New Object() {"CORE", "NO CORE"})
        Me.cbCoreNocore.Size = New System.Drawing.Size(186, 20)
        Me.cbCoreNocore.TabIndex = 14
        '
        'txtEvento
        '
        Me.txtEvento.EditValue = ""
        Me.txtEvento.EnterMoveNextControl = True
        Me.txtEvento.Location = New System.Drawing.Point(128, 220)
        Me.txtEvento.Name = "txtEvento"
        Me.txtEvento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEvento.Properties.Appearance.Options.UseFont = True
        Me.txtEvento.Properties.Appearance.Options.UseTextOptions = True
        Me.txtEvento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtEvento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEvento.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtEvento.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtEvento.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtEvento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEvento.Properties.LookAndFeel.SkinName = "Black"
        Me.txtEvento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEvento.Properties.MaxLength = 300
        Me.txtEvento.Size = New System.Drawing.Size(186, 22)
        Me.txtEvento.TabIndex = 9
        '
        'cbRankingVtaColor
        '
        Me.cbRankingVtaColor.Location = New System.Drawing.Point(128, 313)
        Me.cbRankingVtaColor.MenuManager = Me.BarManager1
        Me.cbRankingVtaColor.Name = "cbRankingVtaColor"
        Me.cbRankingVtaColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbRankingVtaColor.Properties.Items.AddRange(New Object() {"BEST", "NORMAL"})
        Me.cbRankingVtaColor.Size = New System.Drawing.Size(186, 20)
        Me.cbRankingVtaColor.TabIndex = 13
        '
        'cbMesa
        '
        Me.cbMesa.Location = New System.Drawing.Point(128, 267)
        Me.cbMesa.MenuManager = Me.BarManager1
        Me.cbMesa.Name = "cbMesa"
        Me.cbMesa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMesa.Properties.Items.AddRange(New Object() {"MESA 1", "MESA 2", "MESA 3", "MESA 4", "MESA 5"})
        Me.cbMesa.Size = New System.Drawing.Size(186, 20)
        Me.cbMesa.TabIndex = 11
        '
        'cbLifecycle
        '
        Me.cbLifecycle.Location = New System.Drawing.Point(128, 244)
        Me.cbLifecycle.MenuManager = Me.BarManager1
        Me.cbLifecycle.Name = "cbLifecycle"
        Me.cbLifecycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLifecycle.Properties.Items.AddRange(New Object() {"SHORT", "MID", "LONG"})
        Me.cbLifecycle.Size = New System.Drawing.Size(186, 20)
        Me.cbLifecycle.TabIndex = 10
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(38, 337)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl15.TabIndex = 464
        Me.LabelControl15.Text = "Core/No Core :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Location = New System.Drawing.Point(78, 221)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl14.TabIndex = 463
        Me.LabelControl14.Text = "Evento :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Location = New System.Drawing.Point(5, 315)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(121, 16)
        Me.LabelControl13.TabIndex = 462
        Me.LabelControl13.Text = "Ranking Vta - Color :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(85, 268)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl4.TabIndex = 461
        Me.LabelControl4.Text = "Mesa :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(66, 245)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl1.TabIndex = 460
        Me.LabelControl1.Text = "Lifecycle :"
        '
        'gcColores
        '
        Me.gcColores.Location = New System.Drawing.Point(128, 406)
        Me.gcColores.MainView = Me.gvColores
        Me.gcColores.MenuManager = Me.BarManager1
        Me.gcColores.Name = "gcColores"
        Me.gcColores.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOKColores})
        Me.gcColores.Size = New System.Drawing.Size(300, 215)
        Me.gcColores.TabIndex = 17
        Me.gcColores.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvColores})
        '
        'gvColores
        '
        Me.gvColores.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvColores.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvColores.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvColores.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvColores.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16})
        Me.gvColores.GridControl = Me.gcColores
        Me.gvColores.Name = "gvColores"
        Me.gvColores.OptionsView.ColumnAutoWidth = False
        Me.gvColores.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "-"
        Me.GridColumn13.ColumnEdit = Me.chkOKColores
        Me.GridColumn13.FieldName = "ok"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        '
        'chkOKColores
        '
        Me.chkOKColores.AutoHeight = False
        Me.chkOKColores.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOKColores.Name = "chkOKColores"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Color"
        Me.GridColumn14.FieldName = "item"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Abreviado"
        Me.GridColumn15.FieldName = "abreviado"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "iditem"
        Me.GridColumn16.FieldName = "iditem"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'gcTallas
        '
        Me.gcTallas.Location = New System.Drawing.Point(865, 384)
        Me.gcTallas.MainView = Me.gvTallas
        Me.gcTallas.MenuManager = Me.BarManager1
        Me.gcTallas.Name = "gcTallas"
        Me.gcTallas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOKTallas})
        Me.gcTallas.Size = New System.Drawing.Size(67, 183)
        Me.gcTallas.TabIndex = 458
        Me.gcTallas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTallas})
        Me.gcTallas.Visible = False
        '
        'gvTallas
        '
        Me.gvTallas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvTallas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvTallas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvTallas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvTallas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.gvTallas.GridControl = Me.gcTallas
        Me.gvTallas.Name = "gvTallas"
        Me.gvTallas.OptionsView.ColumnAutoWidth = False
        Me.gvTallas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "-"
        Me.GridColumn9.ColumnEdit = Me.chkOKTallas
        Me.GridColumn9.FieldName = "ok"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        '
        'chkOKTallas
        '
        Me.chkOKTallas.AutoHeight = False
        Me.chkOKTallas.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOKTallas.Name = "chkOKTallas"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Talla"
        Me.GridColumn10.FieldName = "item"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Abreviado"
        Me.GridColumn11.FieldName = "abreviado"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "iditem"
        Me.GridColumn12.FieldName = "iditem"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'cbVigencia
        '
        Me.cbVigencia.Enabled = False
        Me.cbVigencia.EnterMoveNextControl = True
        Me.cbVigencia.Location = New System.Drawing.Point(561, 290)
        Me.cbVigencia.Name = "cbVigencia"
        Me.cbVigencia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVigencia.Properties.Appearance.Options.UseFont = True
        Me.cbVigencia.Properties.Appearance.Options.UseTextOptions = True
        Me.cbVigencia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbVigencia.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVigencia.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbVigencia.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbVigencia.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbVigencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbVigencia.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("iditem", "iditem", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("item", "item")})
        Me.cbVigencia.Properties.DisplayMember = "item"
        Me.cbVigencia.Properties.LookAndFeel.SkinName = "Black"
        Me.cbVigencia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbVigencia.Properties.NullText = ""
        Me.cbVigencia.Properties.ShowFooter = False
        Me.cbVigencia.Properties.ShowHeader = False
        Me.cbVigencia.Properties.ValueMember = "iditem"
        Me.cbVigencia.Size = New System.Drawing.Size(300, 22)
        Me.cbVigencia.TabIndex = 30
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Location = New System.Drawing.Point(502, 291)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl36.TabIndex = 453
        Me.LabelControl36.Text = "Vigencia :"
        '
        'cbMaterial
        '
        Me.cbMaterial.EnterMoveNextControl = True
        Me.cbMaterial.Location = New System.Drawing.Point(561, 28)
        Me.cbMaterial.Name = "cbMaterial"
        Me.cbMaterial.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMaterial.Properties.Appearance.Options.UseFont = True
        Me.cbMaterial.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMaterial.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMaterial.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMaterial.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMaterial.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbMaterial.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMaterial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMaterial.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("iditem", "iditem", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("item", "item")})
        Me.cbMaterial.Properties.DisplayMember = "item"
        Me.cbMaterial.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMaterial.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMaterial.Properties.NullText = ""
        Me.cbMaterial.Properties.ShowFooter = False
        Me.cbMaterial.Properties.ShowHeader = False
        Me.cbMaterial.Properties.ValueMember = "iditem"
        Me.cbMaterial.Size = New System.Drawing.Size(300, 22)
        Me.cbMaterial.TabIndex = 19
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Location = New System.Drawing.Point(502, 31)
        Me.LabelControl35.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl35.TabIndex = 451
        Me.LabelControl35.Text = "Material :"
        '
        'cbSubCategoria
        '
        Me.cbSubCategoria.EnterMoveNextControl = True
        Me.cbSubCategoria.Location = New System.Drawing.Point(128, 99)
        Me.cbSubCategoria.Name = "cbSubCategoria"
        Me.cbSubCategoria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSubCategoria.Properties.Appearance.Options.UseFont = True
        Me.cbSubCategoria.Properties.Appearance.Options.UseTextOptions = True
        Me.cbSubCategoria.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbSubCategoria.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSubCategoria.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbSubCategoria.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbSubCategoria.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbSubCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSubCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("iditem", "iditem", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("item", "item")})
        Me.cbSubCategoria.Properties.DisplayMember = "item"
        Me.cbSubCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cbSubCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbSubCategoria.Properties.NullText = ""
        Me.cbSubCategoria.Properties.ShowFooter = False
        Me.cbSubCategoria.Properties.ShowHeader = False
        Me.cbSubCategoria.Properties.ValueMember = "iditem"
        Me.cbSubCategoria.Size = New System.Drawing.Size(300, 22)
        Me.cbSubCategoria.TabIndex = 4
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Location = New System.Drawing.Point(34, 102)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl34.TabIndex = 450
        Me.LabelControl34.Text = "Sub-Categoría :"
        '
        'ckbAutomatico
        '
        Me.ckbAutomatico.AutoSize = True
        Me.ckbAutomatico.Checked = True
        Me.ckbAutomatico.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAutomatico.Location = New System.Drawing.Point(767, 217)
        Me.ckbAutomatico.Name = "ckbAutomatico"
        Me.ckbAutomatico.Size = New System.Drawing.Size(80, 17)
        Me.ckbAutomatico.TabIndex = 449
        Me.ckbAutomatico.Text = "Automatico"
        Me.ckbAutomatico.UseVisualStyleBackColor = True
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Location = New System.Drawing.Point(487, 220)
        Me.LabelControl33.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl33.TabIndex = 448
        Me.LabelControl33.Text = "Secuencia :"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Location = New System.Drawing.Point(448, 172)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl32.TabIndex = 447
        Me.LabelControl32.Text = "Nombre Producto :"
        '
        'txtNombreProducto
        '
        Me.txtNombreProducto.EditValue = ""
        Me.txtNombreProducto.EnterMoveNextControl = True
        Me.txtNombreProducto.Location = New System.Drawing.Point(561, 172)
        Me.txtNombreProducto.Name = "txtNombreProducto"
        Me.txtNombreProducto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreProducto.Properties.Appearance.Options.UseFont = True
        Me.txtNombreProducto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNombreProducto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombreProducto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreProducto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNombreProducto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNombreProducto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombreProducto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreProducto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNombreProducto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNombreProducto.Properties.MaxLength = 300
        Me.txtNombreProducto.Size = New System.Drawing.Size(200, 22)
        Me.txtNombreProducto.TabIndex = 25
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Location = New System.Drawing.Point(19, 199)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl31.TabIndex = 446
        Me.LabelControl31.Text = "Tipo de Producto :"
        '
        'cboCaracterísticaTipoProducto
        '
        Me.cboCaracterísticaTipoProducto.ActivaLimpiarSinBusqueda = False
        Me.cboCaracterísticaTipoProducto.Agregar = False
        Me.cboCaracterísticaTipoProducto.CargarTodo = True
        Me.cboCaracterísticaTipoProducto.Codigo = Nothing
        Me.cboCaracterísticaTipoProducto.Descripcion = Nothing
        Me.cboCaracterísticaTipoProducto.Editar = False
        Me.cboCaracterísticaTipoProducto.Filtro = "b.identificador='Tipo Producto'"
        Me.cboCaracterísticaTipoProducto.Flag_Masivo = False
        Me.cboCaracterísticaTipoProducto.Flag_Sede_Central = False
        Me.cboCaracterísticaTipoProducto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCaracterísticaTipoProducto.Location = New System.Drawing.Point(128, 196)
        Me.cboCaracterísticaTipoProducto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboCaracterísticaTipoProducto.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboCaracterísticaTipoProducto.Mostrar_Codigo = False
        Me.cboCaracterísticaTipoProducto.Name = "cboCaracterísticaTipoProducto"
        Me.cboCaracterísticaTipoProducto.Siguiente_Control = True
        Me.cboCaracterísticaTipoProducto.Size = New System.Drawing.Size(300, 24)
        Me.cboCaracterísticaTipoProducto.TabIndex = 8
        Me.cboCaracterísticaTipoProducto.Tabla = Nothing
        Me.cboCaracterísticaTipoProducto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MAESTROS_PRODUCTO
        Me.cboCaracterísticaTipoProducto.VerRegistro = False
        '
        'cboLineaContable
        '
        Me.cboLineaContable.Enabled = False
        Me.cboLineaContable.EnterMoveNextControl = True
        Me.cboLineaContable.Location = New System.Drawing.Point(561, 52)
        Me.cboLineaContable.Name = "cboLineaContable"
        Me.cboLineaContable.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboLineaContable.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLineaContable.Properties.Appearance.Options.UseBackColor = True
        Me.cboLineaContable.Properties.Appearance.Options.UseFont = True
        Me.cboLineaContable.Properties.Appearance.Options.UseTextOptions = True
        Me.cboLineaContable.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboLineaContable.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLineaContable.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboLineaContable.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboLineaContable.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboLineaContable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLineaContable.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_producto", "tipo_producto", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion")})
        Me.cboLineaContable.Properties.DisplayMember = "descripcion"
        Me.cboLineaContable.Properties.LookAndFeel.SkinName = "Black"
        Me.cboLineaContable.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboLineaContable.Properties.NullText = ""
        Me.cboLineaContable.Properties.ShowFooter = False
        Me.cboLineaContable.Properties.ShowHeader = False
        Me.cboLineaContable.Properties.ValueMember = "tipo_producto"
        Me.cboLineaContable.Size = New System.Drawing.Size(300, 22)
        Me.cboLineaContable.TabIndex = 20
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Location = New System.Drawing.Point(491, 8)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl30.TabIndex = 445
        Me.LabelControl30.Text = "Colección :"
        '
        'txtColeccion
        '
        Me.txtColeccion.EditValue = ""
        Me.txtColeccion.EnterMoveNextControl = True
        Me.txtColeccion.Location = New System.Drawing.Point(561, 5)
        Me.txtColeccion.Name = "txtColeccion"
        Me.txtColeccion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColeccion.Properties.Appearance.Options.UseFont = True
        Me.txtColeccion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtColeccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtColeccion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColeccion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtColeccion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtColeccion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtColeccion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtColeccion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtColeccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtColeccion.Properties.MaxLength = 100
        Me.txtColeccion.Size = New System.Drawing.Size(300, 22)
        Me.txtColeccion.TabIndex = 18
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Location = New System.Drawing.Point(463, 55)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl25.TabIndex = 444
        Me.LabelControl25.Text = "Línea Contable :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(82, 8)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl5.TabIndex = 443
        Me.LabelControl5.Text = "Canal :"
        '
        'cboProducto
        '
        Me.cboProducto.ActivaLimpiarSinBusqueda = False
        Me.cboProducto.Agregar = False
        Me.cboProducto.Appearance.BackColor = System.Drawing.Color.GreenYellow
        Me.cboProducto.Appearance.Options.UseBackColor = True
        Me.cboProducto.CargarTodo = False
        Me.cboProducto.Codigo = Nothing
        Me.cboProducto.Descripcion = Nothing
        Me.cboProducto.Editar = False
        Me.cboProducto.Filtro = "flag_padre='S'"
        Me.cboProducto.Flag_Masivo = False
        Me.cboProducto.Flag_Sede_Central = False
        Me.cboProducto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProducto.Location = New System.Drawing.Point(439, 2)
        Me.cboProducto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboProducto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProducto.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboProducto.Mostrar_Codigo = False
        Me.cboProducto.Name = "cboProducto"
        Me.cboProducto.Siguiente_Control = True
        Me.cboProducto.Size = New System.Drawing.Size(19, 22)
        Me.cboProducto.TabIndex = 403
        Me.cboProducto.Tabla = Nothing
        Me.cboProducto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PRODUCTOS_PADRE
        Me.cboProducto.VerRegistro = False
        Me.cboProducto.Visible = False
        '
        'cboTipoCompra
        '
        Me.cboTipoCompra.ActivaLimpiarSinBusqueda = False
        Me.cboTipoCompra.Agregar = False
        Me.cboTipoCompra.CargarTodo = True
        Me.cboTipoCompra.Codigo = Nothing
        Me.cboTipoCompra.Descripcion = Nothing
        Me.cboTipoCompra.Editar = False
        Me.cboTipoCompra.Filtro = "identificador='TIPO COMPRA'"
        Me.cboTipoCompra.Flag_Masivo = False
        Me.cboTipoCompra.Flag_Sede_Central = False
        Me.cboTipoCompra.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoCompra.Location = New System.Drawing.Point(561, 123)
        Me.cboTipoCompra.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTipoCompra.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboTipoCompra.Mostrar_Codigo = False
        Me.cboTipoCompra.Name = "cboTipoCompra"
        Me.cboTipoCompra.Siguiente_Control = True
        Me.cboTipoCompra.Size = New System.Drawing.Size(300, 24)
        Me.cboTipoCompra.TabIndex = 23
        Me.cboTipoCompra.Tabla = Nothing
        Me.cboTipoCompra.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MAESTROS_PRODUCTO
        Me.cboTipoCompra.VerRegistro = False
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Location = New System.Drawing.Point(478, 124)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl24.TabIndex = 442
        Me.LabelControl24.Text = "Tipo compra :"
        '
        'cboHecho
        '
        Me.cboHecho.ActivaLimpiarSinBusqueda = False
        Me.cboHecho.Agregar = False
        Me.cboHecho.CargarTodo = True
        Me.cboHecho.Codigo = Nothing
        Me.cboHecho.Descripcion = Nothing
        Me.cboHecho.Editar = False
        Me.cboHecho.Filtro = "identificador='HECHO EN'"
        Me.cboHecho.Flag_Masivo = False
        Me.cboHecho.Flag_Sede_Central = False
        Me.cboHecho.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboHecho.Location = New System.Drawing.Point(561, 99)
        Me.cboHecho.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboHecho.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboHecho.Mostrar_Codigo = False
        Me.cboHecho.Name = "cboHecho"
        Me.cboHecho.Siguiente_Control = True
        Me.cboHecho.Size = New System.Drawing.Size(300, 24)
        Me.cboHecho.TabIndex = 22
        Me.cboHecho.Tabla = Nothing
        Me.cboHecho.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MAESTROS_PRODUCTO
        Me.cboHecho.VerRegistro = False
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Location = New System.Drawing.Point(495, 100)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl23.TabIndex = 441
        Me.LabelControl23.Text = "Hecho en :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Location = New System.Drawing.Point(492, 76)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl22.TabIndex = 440
        Me.LabelControl22.Text = "Proveedor :"
        '
        'cboProveedor
        '
        Me.cboProveedor.ActivaLimpiarSinBusqueda = False
        Me.cboProveedor.Agregar = False
        Me.cboProveedor.CargarTodo = True
        Me.cboProveedor.Codigo = Nothing
        Me.cboProveedor.Descripcion = Nothing
        Me.cboProveedor.Editar = False
        Me.cboProveedor.Filtro = "a.tipo_persona=2"
        Me.cboProveedor.Flag_Masivo = False
        Me.cboProveedor.Flag_Sede_Central = False
        Me.cboProveedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedor.Location = New System.Drawing.Point(561, 76)
        Me.cboProveedor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboProveedor.Mostrar_Codigo = False
        Me.cboProveedor.Name = "cboProveedor"
        Me.cboProveedor.Siguiente_Control = True
        Me.cboProveedor.Size = New System.Drawing.Size(300, 24)
        Me.cboProveedor.TabIndex = 21
        Me.cboProveedor.Tabla = Nothing
        Me.cboProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PERSONA
        Me.cboProveedor.VerRegistro = False
        '
        'cboEmpaque
        '
        Me.cboEmpaque.ActivaLimpiarSinBusqueda = False
        Me.cboEmpaque.Agregar = False
        Me.cboEmpaque.CargarTodo = True
        Me.cboEmpaque.Codigo = Nothing
        Me.cboEmpaque.Descripcion = Nothing
        Me.cboEmpaque.Editar = False
        Me.cboEmpaque.Filtro = "identificador='EMPAQUE'"
        Me.cboEmpaque.Flag_Masivo = False
        Me.cboEmpaque.Flag_Sede_Central = False
        Me.cboEmpaque.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboEmpaque.Location = New System.Drawing.Point(561, 381)
        Me.cboEmpaque.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboEmpaque.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboEmpaque.Mostrar_Codigo = False
        Me.cboEmpaque.Name = "cboEmpaque"
        Me.cboEmpaque.Siguiente_Control = True
        Me.cboEmpaque.Size = New System.Drawing.Size(300, 24)
        Me.cboEmpaque.TabIndex = 34
        Me.cboEmpaque.Tabla = Nothing
        Me.cboEmpaque.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MAESTROS_PRODUCTO
        Me.cboEmpaque.VerRegistro = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Location = New System.Drawing.Point(495, 389)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl21.TabIndex = 439
        Me.LabelControl21.Text = "Empaque :"
        '
        'cboTejido
        '
        Me.cboTejido.ActivaLimpiarSinBusqueda = False
        Me.cboTejido.Agregar = False
        Me.cboTejido.CargarTodo = True
        Me.cboTejido.Codigo = Nothing
        Me.cboTejido.Descripcion = Nothing
        Me.cboTejido.Editar = True
        Me.cboTejido.Filtro = "IDENTIFICADOR='TEJIDO PRODUCTO'"
        Me.cboTejido.Flag_Masivo = False
        Me.cboTejido.Flag_Sede_Central = False
        Me.cboTejido.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTejido.Location = New System.Drawing.Point(561, 335)
        Me.cboTejido.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTejido.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboTejido.Mostrar_Codigo = False
        Me.cboTejido.Name = "cboTejido"
        Me.cboTejido.Siguiente_Control = True
        Me.cboTejido.Size = New System.Drawing.Size(300, 24)
        Me.cboTejido.TabIndex = 32
        Me.cboTejido.Tabla = Nothing
        Me.cboTejido.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MAESTROS_PRODUCTO
        Me.cboTejido.VerRegistro = False
        '
        'cboGrupo
        '
        Me.cboGrupo.ActivaLimpiarSinBusqueda = False
        Me.cboGrupo.Agregar = False
        Me.cboGrupo.CargarTodo = True
        Me.cboGrupo.Codigo = Nothing
        Me.cboGrupo.Descripcion = Nothing
        Me.cboGrupo.Editar = True
        Me.cboGrupo.Filtro = "identificador='GRUPOS'"
        Me.cboGrupo.Flag_Masivo = False
        Me.cboGrupo.Flag_Sede_Central = False
        Me.cboGrupo.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboGrupo.Location = New System.Drawing.Point(561, 357)
        Me.cboGrupo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboGrupo.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboGrupo.Mostrar_Codigo = False
        Me.cboGrupo.Name = "cboGrupo"
        Me.cboGrupo.Siguiente_Control = True
        Me.cboGrupo.Size = New System.Drawing.Size(300, 24)
        Me.cboGrupo.TabIndex = 33
        Me.cboGrupo.Tabla = Nothing
        Me.cboGrupo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MAESTROS_PRODUCTO
        Me.cboGrupo.VerRegistro = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(514, 365)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl19.TabIndex = 438
        Me.LabelControl19.Text = "Grupo :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Location = New System.Drawing.Point(515, 341)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl20.TabIndex = 437
        Me.LabelControl20.Text = "Tejido :"
        '
        'cboTemporada
        '
        Me.cboTemporada.ActivaLimpiarSinBusqueda = False
        Me.cboTemporada.Agregar = False
        Me.cboTemporada.CargarTodo = True
        Me.cboTemporada.Codigo = Nothing
        Me.cboTemporada.Descripcion = Nothing
        Me.cboTemporada.Editar = False
        Me.cboTemporada.Filtro = "identificador='TEMPORADAS'"
        Me.cboTemporada.Flag_Masivo = False
        Me.cboTemporada.Flag_Sede_Central = False
        Me.cboTemporada.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTemporada.Location = New System.Drawing.Point(128, 28)
        Me.cboTemporada.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTemporada.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.cboTemporada.Mostrar_Codigo = False
        Me.cboTemporada.Name = "cboTemporada"
        Me.cboTemporada.Siguiente_Control = True
        Me.cboTemporada.Size = New System.Drawing.Size(300, 24)
        Me.cboTemporada.TabIndex = 1
        Me.cboTemporada.Tabla = Nothing
        Me.cboTemporada.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MAESTROS_PRODUCTO
        Me.cboTemporada.VerRegistro = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(52, 31)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl18.TabIndex = 436
        Me.LabelControl18.Text = "Temporada :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(470, 268)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl12.TabIndex = 435
        Me.LabelControl12.Text = "Desc. Compl. :"
        '
        'txtProducto2
        '
        Me.txtProducto2.EditValue = ""
        Me.txtProducto2.EnterMoveNextControl = True
        Me.txtProducto2.Location = New System.Drawing.Point(561, 267)
        Me.txtProducto2.Name = "txtProducto2"
        Me.txtProducto2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto2.Properties.Appearance.Options.UseFont = True
        Me.txtProducto2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtProducto2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProducto2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtProducto2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtProducto2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProducto2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProducto2.Properties.LookAndFeel.SkinName = "Black"
        Me.txtProducto2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProducto2.Properties.MaxLength = 300
        Me.txtProducto2.Size = New System.Drawing.Size(360, 22)
        Me.txtProducto2.TabIndex = 29
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(480, 148)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl11.TabIndex = 434
        Me.LabelControl11.Text = "Cod. Barras :"
        '
        'txtCodBarras
        '
        Me.txtCodBarras.EditValue = ""
        Me.txtCodBarras.EnterMoveNextControl = True
        Me.txtCodBarras.Location = New System.Drawing.Point(561, 148)
        Me.txtCodBarras.Name = "txtCodBarras"
        Me.txtCodBarras.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodBarras.Properties.Appearance.Options.UseFont = True
        Me.txtCodBarras.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodBarras.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodBarras.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodBarras.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodBarras.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodBarras.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodBarras.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodBarras.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCodBarras.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodBarras.Properties.MaxLength = 20
        Me.txtCodBarras.Size = New System.Drawing.Size(200, 22)
        Me.txtCodBarras.TabIndex = 24
        '
        'cbMarca
        '
        Me.cbMarca.EnterMoveNextControl = True
        Me.cbMarca.Location = New System.Drawing.Point(128, 52)
        Me.cbMarca.Name = "cbMarca"
        Me.cbMarca.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarca.Properties.Appearance.Options.UseFont = True
        Me.cbMarca.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMarca.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMarca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarca.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMarca.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbMarca.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMarca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_marca", "codigo_marca", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("marca", "marca")})
        Me.cbMarca.Properties.DisplayMember = "marca"
        Me.cbMarca.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMarca.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMarca.Properties.NullText = ""
        Me.cbMarca.Properties.ShowFooter = False
        Me.cbMarca.Properties.ShowHeader = False
        Me.cbMarca.Properties.ValueMember = "codigo_marca"
        Me.cbMarca.Size = New System.Drawing.Size(300, 22)
        Me.cbMarca.TabIndex = 2
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(80, 55)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl8.TabIndex = 433
        Me.LabelControl8.Text = "Marca :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(471, 196)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl9.TabIndex = 427
        Me.LabelControl9.Text = "Codigo Padre :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(481, 242)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl10.TabIndex = 428
        Me.LabelControl10.Text = "Descripción :"
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(128, 76)
        Me.cbCategoria.Name = "cbCategoria"
        Me.cbCategoria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoria.Properties.Appearance.Options.UseFont = True
        Me.cbCategoria.Properties.Appearance.Options.UseTextOptions = True
        Me.cbCategoria.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbCategoria.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoria.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbCategoria.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbCategoria.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_categoria", "codigo_categoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
        Me.cbCategoria.Properties.DisplayMember = "categoria"
        Me.cbCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cbCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbCategoria.Properties.NullText = ""
        Me.cbCategoria.Properties.ShowFooter = False
        Me.cbCategoria.Properties.ShowHeader = False
        Me.cbCategoria.Properties.ValueMember = "idcategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(300, 22)
        Me.cbCategoria.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(61, 79)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl3.TabIndex = 430
        Me.LabelControl3.Text = "Categoria :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(30, 175)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl2.TabIndex = 429
        Me.LabelControl2.Text = "Unidad Mínima :"
        '
        'cbSubLinea
        '
        Me.cbSubLinea.EnterMoveNextControl = True
        Me.cbSubLinea.Location = New System.Drawing.Point(128, 148)
        Me.cbSubLinea.Name = "cbSubLinea"
        Me.cbSubLinea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSubLinea.Properties.Appearance.Options.UseFont = True
        Me.cbSubLinea.Properties.Appearance.Options.UseTextOptions = True
        Me.cbSubLinea.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbSubLinea.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSubLinea.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbSubLinea.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbSubLinea.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbSubLinea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSubLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_sublinea", "codigo_sublinea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sublinea", "sublinea")})
        Me.cbSubLinea.Properties.DisplayMember = "sublinea"
        Me.cbSubLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbSubLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbSubLinea.Properties.NullText = ""
        Me.cbSubLinea.Properties.ShowFooter = False
        Me.cbSubLinea.Properties.ShowHeader = False
        Me.cbSubLinea.Properties.ValueMember = "idsublinea"
        Me.cbSubLinea.Size = New System.Drawing.Size(300, 22)
        Me.cbSubLinea.TabIndex = 6
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(50, 151)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl7.TabIndex = 432
        Me.LabelControl7.Text = "Sub - Linea :"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.Enabled = False
        Me.cbUnidadMedida.EnterMoveNextControl = True
        Me.cbUnidadMedida.Location = New System.Drawing.Point(128, 172)
        Me.cbUnidadMedida.Name = "cbUnidadMedida"
        Me.cbUnidadMedida.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbUnidadMedida.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUnidadMedida.Properties.Appearance.Options.UseBackColor = True
        Me.cbUnidadMedida.Properties.Appearance.Options.UseFont = True
        Me.cbUnidadMedida.Properties.Appearance.Options.UseTextOptions = True
        Me.cbUnidadMedida.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbUnidadMedida.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUnidadMedida.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbUnidadMedida.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbUnidadMedida.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbUnidadMedida.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUnidadMedida.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("unidad_medida", "unidad_medida")})
        Me.cbUnidadMedida.Properties.DisplayMember = "unidad_medida"
        Me.cbUnidadMedida.Properties.LookAndFeel.SkinName = "Black"
        Me.cbUnidadMedida.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbUnidadMedida.Properties.NullText = ""
        Me.cbUnidadMedida.Properties.ShowFooter = False
        Me.cbUnidadMedida.Properties.ShowHeader = False
        Me.cbUnidadMedida.Properties.ValueMember = "codigo_unimed"
        Me.cbUnidadMedida.Size = New System.Drawing.Size(300, 22)
        Me.cbUnidadMedida.TabIndex = 7
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(85, 127)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl6.TabIndex = 431
        Me.LabelControl6.Text = "Linea :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(128, 123)
        Me.cbLinea.Name = "cbLinea"
        Me.cbLinea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLinea.Properties.Appearance.Options.UseFont = True
        Me.cbLinea.Properties.Appearance.Options.UseTextOptions = True
        Me.cbLinea.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbLinea.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLinea.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbLinea.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbLinea.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbLinea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_linea", "codigo_linea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("linea", "linea")})
        Me.cbLinea.Properties.DisplayMember = "linea"
        Me.cbLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbLinea.Properties.NullText = ""
        Me.cbLinea.Properties.ShowFooter = False
        Me.cbLinea.Properties.ShowHeader = False
        Me.cbLinea.Properties.ValueMember = "idlinea"
        Me.cbLinea.Size = New System.Drawing.Size(300, 22)
        Me.cbLinea.TabIndex = 5
        '
        'ProductoBA
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(961, 700)
        Me.Controls.Add(Me.PanelControl1)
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
        Me.Name = "ProductoBA"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Producto"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecuencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPadre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtPVP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCanal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTallas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbRayaPrintSolido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCoreNocore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEvento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbRankingVtaColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMesa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLifecycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcColores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvColores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOKColores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOKTallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMaterial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSubCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLineaContable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColeccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodBarras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSubLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUnidadMedida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
