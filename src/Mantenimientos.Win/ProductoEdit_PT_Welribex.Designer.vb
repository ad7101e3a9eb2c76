Partial Class ProductoEdit_PT_Welribex
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductoEdit_PT_Welribex))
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
        Me.txtPadre = New DevExpress.XtraEditors.TextEdit()
        Me.txtProducto = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodDiseno = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProducto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboHecho = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboTejido = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTemporada = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.chkGenerico = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMaquinaria = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPlanificacion = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtProducto2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodBarras = New DevExpress.XtraEditors.TextEdit()
        Me.cbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodCompra = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chPercepcion = New DevExpress.XtraEditors.CheckEdit()
        Me.cbTipoProducto = New DevExpress.XtraEditors.LookUpEdit()
        Me.chNoKardex = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.chInafecto = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbSubLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cbUnidadMedida = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcColores = New DevExpress.XtraGrid.GridControl()
        Me.gvColores = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOKColores = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTallas = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboColores = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.gcTallas = New DevExpress.XtraGrid.GridControl()
        Me.gvTallas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOKTallas = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEliminaCaracteristica = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAgregarCaracteristica = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cboItemsCaracteristicas = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboCaracteristicas = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.gcHijos = New DevExpress.XtraGrid.GridControl()
        Me.gvHijos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPadre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtCodDiseno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenerico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMaquinaria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlanificacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodBarras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chPercepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chNoKardex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chInafecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSubLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUnidadMedida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.gcColores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvColores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOKColores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOKTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcHijos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHijos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 44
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
        Me.lbReferencia.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReferencia.Appearance.Options.UseFont = True
        Me.lbReferencia.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbReferencia.Caption = "Producto"
        Me.lbReferencia.Glyph = CType(resources.GetObject("lbReferencia.Glyph"), System.Drawing.Image)
        Me.lbReferencia.Id = 19
        Me.lbReferencia.Name = "lbReferencia"
        Me.lbReferencia.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(961, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 492)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(961, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 462)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(961, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 462)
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
        'txtPadre
        '
        Me.txtPadre.EditValue = ""
        Me.txtPadre.EnterMoveNextControl = True
        Me.txtPadre.Location = New System.Drawing.Point(152, 36)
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
        Me.txtPadre.Size = New System.Drawing.Size(120, 22)
        Me.txtPadre.TabIndex = 224
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el Codigo del Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtPadre, ConditionValidationRule1)
        '
        'txtProducto
        '
        Me.txtProducto.EditValue = ""
        Me.txtProducto.EnterMoveNextControl = True
        Me.txtProducto.Location = New System.Drawing.Point(152, 60)
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto.Properties.Appearance.Options.UseFont = True
        Me.txtProducto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtProducto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProducto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtProducto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtProducto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProducto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProducto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtProducto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProducto.Properties.MaxLength = 150
        Me.txtProducto.Size = New System.Drawing.Size(472, 22)
        Me.txtProducto.TabIndex = 225
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtProducto, ConditionValidationRule2)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(961, 285)
        Me.XtraTabControl1.TabIndex = 228
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage1.Controls.Add(Me.txtCodDiseno)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.cboProducto)
        Me.XtraTabPage1.Controls.Add(Me.cboHecho)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage1.Controls.Add(Me.cboProveedor)
        Me.XtraTabPage1.Controls.Add(Me.cboTejido)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage1.Controls.Add(Me.cboTemporada)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage1.Controls.Add(Me.chkGenerico)
        Me.XtraTabPage1.Controls.Add(Me.chkMaquinaria)
        Me.XtraTabPage1.Controls.Add(Me.chkPlanificacion)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.txtProducto2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.txtCodBarras)
        Me.XtraTabPage1.Controls.Add(Me.cbMarca)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtCodCompra)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.chPercepcion)
        Me.XtraTabPage1.Controls.Add(Me.cbTipoProducto)
        Me.XtraTabPage1.Controls.Add(Me.chNoKardex)
        Me.XtraTabPage1.Controls.Add(Me.txtPadre)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.chInafecto)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.cbCategoria)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.chEstado)
        Me.XtraTabPage1.Controls.Add(Me.txtProducto)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.cbSubLinea)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.cbUnidadMedida)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.cbLinea)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(956, 258)
        Me.XtraTabPage1.Text = "DATOS GENERALES"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Location = New System.Drawing.Point(475, 180)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl21.TabIndex = 347
        Me.LabelControl21.Text = "Linea Contable :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(100, 184)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl19.TabIndex = 345
        Me.LabelControl19.Text = "Diseño :"
        '
        'txtCodDiseno
        '
        Me.txtCodDiseno.Location = New System.Drawing.Point(152, 181)
        Me.txtCodDiseno.MenuManager = Me.BarManager1
        Me.txtCodDiseno.Name = "txtCodDiseno"
        Me.txtCodDiseno.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtCodDiseno.Properties.Appearance.Options.UseFont = True
        Me.txtCodDiseno.Size = New System.Drawing.Size(71, 22)
        Me.txtCodDiseno.TabIndex = 344
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(62, 6)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl5.TabIndex = 328
        Me.LabelControl5.Text = "Buscar Padre :"
        '
        'cboProducto
        '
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
        Me.cboProducto.Location = New System.Drawing.Point(152, 3)
        Me.cboProducto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboProducto.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboProducto.Mostrar_Codigo = False
        Me.cboProducto.Name = "cboProducto"
        Me.cboProducto.Siguiente_Control = True
        Me.cboProducto.Size = New System.Drawing.Size(240, 22)
        Me.cboProducto.TabIndex = 327
        Me.cboProducto.Tabla = Nothing
        Me.cboProducto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Producto_Pt_Welribex
        Me.cboProducto.VerRegistro = False
        '
        'cboHecho
        '
        Me.cboHecho.Agregar = False
        Me.cboHecho.CargarTodo = True
        Me.cboHecho.Codigo = Nothing
        Me.cboHecho.Descripcion = Nothing
        Me.cboHecho.Editar = False
        Me.cboHecho.Filtro = "identificador='HECHO EN'"
        Me.cboHecho.Flag_Masivo = False
        Me.cboHecho.Flag_Sede_Central = False
        Me.cboHecho.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboHecho.Location = New System.Drawing.Point(573, 153)
        Me.cboHecho.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboHecho.Mostrar_Codigo = False
        Me.cboHecho.Name = "cboHecho"
        Me.cboHecho.Siguiente_Control = True
        Me.cboHecho.Size = New System.Drawing.Size(300, 23)
        Me.cboHecho.TabIndex = 309
        Me.cboHecho.Tabla = Nothing
        Me.cboHecho.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Maestro_Sistema
        Me.cboHecho.VerRegistro = False
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Location = New System.Drawing.Point(506, 156)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl23.TabIndex = 310
        Me.LabelControl23.Text = "Hecho en :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Location = New System.Drawing.Point(504, 132)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl22.TabIndex = 307
        Me.LabelControl22.Text = "Proveedor :"
        '
        'cboProveedor
        '
        Me.cboProveedor.Agregar = False
        Me.cboProveedor.CargarTodo = True
        Me.cboProveedor.Codigo = Nothing
        Me.cboProveedor.Descripcion = Nothing
        Me.cboProveedor.Editar = False
        Me.cboProveedor.Filtro = "a.tipo_persona=2"
        Me.cboProveedor.Flag_Masivo = False
        Me.cboProveedor.Flag_Sede_Central = False
        Me.cboProveedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedor.Location = New System.Drawing.Point(573, 129)
        Me.cboProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboProveedor.Mostrar_Codigo = False
        Me.cboProveedor.Name = "cboProveedor"
        Me.cboProveedor.Siguiente_Control = True
        Me.cboProveedor.Size = New System.Drawing.Size(300, 23)
        Me.cboProveedor.TabIndex = 306
        Me.cboProveedor.Tabla = Nothing
        Me.cboProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Persona
        Me.cboProveedor.VerRegistro = False
        '
        'cboTejido
        '
        Me.cboTejido.Agregar = False
        Me.cboTejido.CargarTodo = True
        Me.cboTejido.Codigo = Nothing
        Me.cboTejido.Descripcion = Nothing
        Me.cboTejido.Editar = False
        Me.cboTejido.Filtro = "IDENTIFICADOR='TEJIDO PT'"
        Me.cboTejido.Flag_Masivo = False
        Me.cboTejido.Flag_Sede_Central = False
        Me.cboTejido.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTejido.Location = New System.Drawing.Point(573, 105)
        Me.cboTejido.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboTejido.Mostrar_Codigo = False
        Me.cboTejido.Name = "cboTejido"
        Me.cboTejido.Siguiente_Control = True
        Me.cboTejido.Size = New System.Drawing.Size(300, 23)
        Me.cboTejido.TabIndex = 300
        Me.cboTejido.Tabla = Nothing
        Me.cboTejido.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Maestro_Sistema
        Me.cboTejido.VerRegistro = False
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Location = New System.Drawing.Point(527, 108)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl20.TabIndex = 302
        Me.LabelControl20.Text = "Tejido :"
        '
        'cboTemporada
        '
        Me.cboTemporada.Agregar = False
        Me.cboTemporada.CargarTodo = True
        Me.cboTemporada.Codigo = Nothing
        Me.cboTemporada.Descripcion = Nothing
        Me.cboTemporada.Editar = False
        Me.cboTemporada.Filtro = "identificador='TEMPORADAS'"
        Me.cboTemporada.Flag_Masivo = False
        Me.cboTemporada.Flag_Sede_Central = False
        Me.cboTemporada.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTemporada.Location = New System.Drawing.Point(152, 157)
        Me.cboTemporada.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboTemporada.Mostrar_Codigo = False
        Me.cboTemporada.Name = "cboTemporada"
        Me.cboTemporada.Siguiente_Control = True
        Me.cboTemporada.Size = New System.Drawing.Size(300, 23)
        Me.cboTemporada.TabIndex = 288
        Me.cboTemporada.Tabla = Nothing
        Me.cboTemporada.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Maestro_Sistema
        Me.cboTemporada.VerRegistro = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(76, 160)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl18.TabIndex = 289
        Me.LabelControl18.Text = "Temporada :"
        '
        'chkGenerico
        '
        Me.chkGenerico.EditValue = "S"
        Me.chkGenerico.Location = New System.Drawing.Point(689, 305)
        Me.chkGenerico.Name = "chkGenerico"
        Me.chkGenerico.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGenerico.Properties.Appearance.Options.UseFont = True
        Me.chkGenerico.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGenerico.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkGenerico.Properties.Caption = "Generico"
        Me.chkGenerico.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkGenerico.Properties.LookAndFeel.SkinName = "Black"
        Me.chkGenerico.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkGenerico.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGenerico.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkGenerico.Properties.ValueChecked = "S"
        Me.chkGenerico.Properties.ValueUnchecked = "N"
        Me.chkGenerico.Size = New System.Drawing.Size(98, 22)
        Me.chkGenerico.TabIndex = 253
        Me.chkGenerico.Visible = False
        '
        'chkMaquinaria
        '
        Me.chkMaquinaria.EditValue = "N"
        Me.chkMaquinaria.Location = New System.Drawing.Point(686, 407)
        Me.chkMaquinaria.MenuManager = Me.BarManager1
        Me.chkMaquinaria.Name = "chkMaquinaria"
        Me.chkMaquinaria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkMaquinaria.Properties.Appearance.Options.UseFont = True
        Me.chkMaquinaria.Properties.Caption = "Requiere Maquinaria"
        Me.chkMaquinaria.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMaquinaria.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkMaquinaria.Properties.ValueChecked = "S"
        Me.chkMaquinaria.Properties.ValueUnchecked = "N"
        Me.chkMaquinaria.Size = New System.Drawing.Size(146, 22)
        Me.chkMaquinaria.TabIndex = 252
        Me.chkMaquinaria.Visible = False
        '
        'chkPlanificacion
        '
        Me.chkPlanificacion.EditValue = "N"
        Me.chkPlanificacion.Location = New System.Drawing.Point(838, 407)
        Me.chkPlanificacion.MenuManager = Me.BarManager1
        Me.chkPlanificacion.Name = "chkPlanificacion"
        Me.chkPlanificacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkPlanificacion.Properties.Appearance.Options.UseFont = True
        Me.chkPlanificacion.Properties.Caption = "Planificación"
        Me.chkPlanificacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkPlanificacion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkPlanificacion.Properties.ValueChecked = "S"
        Me.chkPlanificacion.Properties.ValueUnchecked = "N"
        Me.chkPlanificacion.Size = New System.Drawing.Size(110, 22)
        Me.chkPlanificacion.TabIndex = 251
        Me.chkPlanificacion.Visible = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(482, 229)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl12.TabIndex = 250
        Me.LabelControl12.Text = "Desc. Compl. :"
        '
        'txtProducto2
        '
        Me.txtProducto2.EditValue = ""
        Me.txtProducto2.EnterMoveNextControl = True
        Me.txtProducto2.Location = New System.Drawing.Point(573, 226)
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
        Me.txtProducto2.Properties.MaxLength = 150
        Me.txtProducto2.Size = New System.Drawing.Size(360, 22)
        Me.txtProducto2.TabIndex = 226
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(492, 204)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl11.TabIndex = 249
        Me.LabelControl11.Text = "Cod. Barras :"
        '
        'txtCodBarras
        '
        Me.txtCodBarras.EditValue = ""
        Me.txtCodBarras.EnterMoveNextControl = True
        Me.txtCodBarras.Location = New System.Drawing.Point(573, 201)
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
        Me.txtCodBarras.TabIndex = 233
        '
        'cbMarca
        '
        Me.cbMarca.EnterMoveNextControl = True
        Me.cbMarca.Location = New System.Drawing.Point(152, 205)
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
        Me.cbMarca.TabIndex = 231
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(104, 208)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl8.TabIndex = 248
        Me.LabelControl8.Text = "Marca :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(32, 373)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl4.TabIndex = 246
        Me.LabelControl4.Text = "Cod. Compra :"
        Me.LabelControl4.Visible = False
        '
        'txtCodCompra
        '
        Me.txtCodCompra.EditValue = ""
        Me.txtCodCompra.EnterMoveNextControl = True
        Me.txtCodCompra.Location = New System.Drawing.Point(120, 370)
        Me.txtCodCompra.Name = "txtCodCompra"
        Me.txtCodCompra.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodCompra.Properties.Appearance.Options.UseFont = True
        Me.txtCodCompra.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodCompra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodCompra.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodCompra.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodCompra.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodCompra.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodCompra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodCompra.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCodCompra.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodCompra.Properties.MaxLength = 20
        Me.txtCodCompra.Size = New System.Drawing.Size(200, 22)
        Me.txtCodCompra.TabIndex = 234
        Me.txtCodCompra.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(323, 373)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl1.TabIndex = 245
        Me.LabelControl1.Text = "Linea Contable :"
        Me.LabelControl1.Visible = False
        '
        'chPercepcion
        '
        Me.chPercepcion.EditValue = "N"
        Me.chPercepcion.Location = New System.Drawing.Point(518, 407)
        Me.chPercepcion.Name = "chPercepcion"
        Me.chPercepcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chPercepcion.Properties.Appearance.Options.UseFont = True
        Me.chPercepcion.Properties.Appearance.Options.UseTextOptions = True
        Me.chPercepcion.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chPercepcion.Properties.Caption = "Afecto a Percepcion"
        Me.chPercepcion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chPercepcion.Properties.LookAndFeel.SkinName = "Black"
        Me.chPercepcion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chPercepcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chPercepcion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chPercepcion.Properties.ValueChecked = "S"
        Me.chPercepcion.Properties.ValueUnchecked = "N"
        Me.chPercepcion.Size = New System.Drawing.Size(162, 22)
        Me.chPercepcion.TabIndex = 238
        Me.chPercepcion.Visible = False
        '
        'cbTipoProducto
        '
        Me.cbTipoProducto.EnterMoveNextControl = True
        Me.cbTipoProducto.Location = New System.Drawing.Point(573, 177)
        Me.cbTipoProducto.Name = "cbTipoProducto"
        Me.cbTipoProducto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoProducto.Properties.Appearance.Options.UseFont = True
        Me.cbTipoProducto.Properties.Appearance.Options.UseTextOptions = True
        Me.cbTipoProducto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTipoProducto.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoProducto.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbTipoProducto.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbTipoProducto.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTipoProducto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoProducto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_producto", "tipo_producto", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion")})
        Me.cbTipoProducto.Properties.DisplayMember = "descripcion"
        Me.cbTipoProducto.Properties.LookAndFeel.SkinName = "Black"
        Me.cbTipoProducto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTipoProducto.Properties.NullText = ""
        Me.cbTipoProducto.Properties.ShowFooter = False
        Me.cbTipoProducto.Properties.ShowHeader = False
        Me.cbTipoProducto.Properties.ValueMember = "tipo_producto"
        Me.cbTipoProducto.Size = New System.Drawing.Size(300, 22)
        Me.cbTipoProducto.TabIndex = 232
        '
        'chNoKardex
        '
        Me.chNoKardex.EditValue = "N"
        Me.chNoKardex.Location = New System.Drawing.Point(99, 398)
        Me.chNoKardex.Name = "chNoKardex"
        Me.chNoKardex.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chNoKardex.Properties.Appearance.Options.UseFont = True
        Me.chNoKardex.Properties.Appearance.Options.UseTextOptions = True
        Me.chNoKardex.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chNoKardex.Properties.Caption = "Este producto No Afecta inventarios (No tiene existencias)"
        Me.chNoKardex.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chNoKardex.Properties.LookAndFeel.SkinName = "Black"
        Me.chNoKardex.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chNoKardex.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chNoKardex.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chNoKardex.Properties.ValueChecked = "S"
        Me.chNoKardex.Properties.ValueUnchecked = "N"
        Me.chNoKardex.Size = New System.Drawing.Size(221, 37)
        Me.chNoKardex.TabIndex = 235
        Me.chNoKardex.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(62, 39)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl9.TabIndex = 239
        Me.LabelControl9.Text = "Codigo Padre :"
        '
        'chInafecto
        '
        Me.chInafecto.EditValue = "N"
        Me.chInafecto.Location = New System.Drawing.Point(350, 407)
        Me.chInafecto.Name = "chInafecto"
        Me.chInafecto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chInafecto.Properties.Appearance.Options.UseFont = True
        Me.chInafecto.Properties.Appearance.Options.UseTextOptions = True
        Me.chInafecto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chInafecto.Properties.Caption = "No afecto a impuestos"
        Me.chInafecto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chInafecto.Properties.LookAndFeel.SkinName = "Black"
        Me.chInafecto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chInafecto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chInafecto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chInafecto.Properties.ValueChecked = "S"
        Me.chInafecto.Properties.ValueUnchecked = "N"
        Me.chInafecto.Size = New System.Drawing.Size(162, 22)
        Me.chInafecto.TabIndex = 236
        Me.chInafecto.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(72, 63)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl10.TabIndex = 240
        Me.LabelControl10.Text = "Descripción :"
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(152, 85)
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
        Me.cbCategoria.TabIndex = 228
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(85, 88)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl3.TabIndex = 242
        Me.LabelControl3.Text = "Categoria :"
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(621, 305)
        Me.chEstado.Name = "chEstado"
        Me.chEstado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chEstado.Properties.Appearance.Options.UseFont = True
        Me.chEstado.Properties.Caption = "Activo"
        Me.chEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chEstado.Properties.LookAndFeel.SkinName = "Black"
        Me.chEstado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chEstado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chEstado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chEstado.Properties.ValueChecked = "01"
        Me.chEstado.Properties.ValueUnchecked = "02"
        Me.chEstado.Size = New System.Drawing.Size(62, 22)
        Me.chEstado.TabIndex = 237
        Me.chEstado.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(54, 232)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl2.TabIndex = 241
        Me.LabelControl2.Text = "Unidad Mínima :"
        '
        'cbSubLinea
        '
        Me.cbSubLinea.EnterMoveNextControl = True
        Me.cbSubLinea.Location = New System.Drawing.Point(152, 133)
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
        Me.cbSubLinea.TabIndex = 230
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(74, 136)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl7.TabIndex = 244
        Me.LabelControl7.Text = "Sub - Linea :"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.EnterMoveNextControl = True
        Me.cbUnidadMedida.Location = New System.Drawing.Point(152, 229)
        Me.cbUnidadMedida.Name = "cbUnidadMedida"
        Me.cbUnidadMedida.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.cbUnidadMedida.TabIndex = 227
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(109, 112)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl6.TabIndex = 243
        Me.LabelControl6.Text = "Linea :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(152, 109)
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
        Me.cbLinea.TabIndex = 229
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.gcColores)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage3.Controls.Add(Me.cboTallas)
        Me.XtraTabPage3.Controls.Add(Me.cboColores)
        Me.XtraTabPage3.Controls.Add(Me.gcTallas)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(956, 258)
        Me.XtraTabPage3.Text = "TALLA / COLOR"
        '
        'gcColores
        '
        Me.gcColores.Location = New System.Drawing.Point(96, 31)
        Me.gcColores.MainView = Me.gvColores
        Me.gcColores.MenuManager = Me.BarManager1
        Me.gcColores.Name = "gcColores"
        Me.gcColores.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOKColores})
        Me.gcColores.Size = New System.Drawing.Size(396, 215)
        Me.gcColores.TabIndex = 9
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
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl16.Location = New System.Drawing.Point(95, 9)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl16.TabIndex = 7
        Me.LabelControl16.Text = "Colores :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl15.Location = New System.Drawing.Point(504, 8)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl15.TabIndex = 6
        Me.LabelControl15.Text = "Tallas :"
        '
        'cboTallas
        '
        Me.cboTallas.Agregar = False
        Me.cboTallas.CargarTodo = True
        Me.cboTallas.Codigo = Nothing
        Me.cboTallas.Descripcion = Nothing
        Me.cboTallas.Editar = False
        Me.cboTallas.Filtro = "identificador='TALLAS PT'"
        Me.cboTallas.Flag_Masivo = False
        Me.cboTallas.Flag_Sede_Central = False
        Me.cboTallas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTallas.Location = New System.Drawing.Point(549, 6)
        Me.cboTallas.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboTallas.Mostrar_Codigo = False
        Me.cboTallas.Name = "cboTallas"
        Me.cboTallas.Siguiente_Control = True
        Me.cboTallas.Size = New System.Drawing.Size(331, 22)
        Me.cboTallas.TabIndex = 5
        Me.cboTallas.Tabla = Nothing
        Me.cboTallas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Boton
        Me.cboTallas.VerRegistro = False
        '
        'cboColores
        '
        Me.cboColores.Agregar = False
        Me.cboColores.CargarTodo = True
        Me.cboColores.Codigo = Nothing
        Me.cboColores.Descripcion = Nothing
        Me.cboColores.Editar = False
        Me.cboColores.Filtro = "identificador='COLORES PT'"
        Me.cboColores.Flag_Masivo = False
        Me.cboColores.Flag_Sede_Central = False
        Me.cboColores.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboColores.Location = New System.Drawing.Point(150, 6)
        Me.cboColores.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboColores.Mostrar_Codigo = False
        Me.cboColores.Name = "cboColores"
        Me.cboColores.Siguiente_Control = True
        Me.cboColores.Size = New System.Drawing.Size(342, 22)
        Me.cboColores.TabIndex = 4
        Me.cboColores.Tabla = Nothing
        Me.cboColores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Boton
        Me.cboColores.VerRegistro = False
        '
        'gcTallas
        '
        Me.gcTallas.Location = New System.Drawing.Point(498, 31)
        Me.gcTallas.MainView = Me.gvTallas
        Me.gcTallas.MenuManager = Me.BarManager1
        Me.gcTallas.Name = "gcTallas"
        Me.gcTallas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOKTallas})
        Me.gcTallas.Size = New System.Drawing.Size(385, 215)
        Me.gcTallas.TabIndex = 1
        Me.gcTallas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTallas})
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
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnEliminaCaracteristica)
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(956, 258)
        Me.XtraTabPage2.Text = "CARACTERISTICAS"
        '
        'btnEliminaCaracteristica
        '
        Me.btnEliminaCaracteristica.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminaCaracteristica.Appearance.Options.UseFont = True
        Me.btnEliminaCaracteristica.Image = Global.Mantenimientos.Win.My.Resources.Resources.delete2
        Me.btnEliminaCaracteristica.Location = New System.Drawing.Point(8, 405)
        Me.btnEliminaCaracteristica.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEliminaCaracteristica.Name = "btnEliminaCaracteristica"
        Me.btnEliminaCaracteristica.Size = New System.Drawing.Size(107, 23)
        Me.btnEliminaCaracteristica.TabIndex = 5
        Me.btnEliminaCaracteristica.Text = "Eliminar Item"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 53)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(937, 346)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "iditem"
        Me.GridColumn1.FieldName = "iditem"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Item"
        Me.GridColumn2.FieldName = "item"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Caracteristica"
        Me.GridColumn4.FieldName = "caracteristica"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Descripción"
        Me.GridColumn5.FieldName = "descripcion"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnAgregarCaracteristica)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.cboItemsCaracteristicas)
        Me.PanelControl1.Controls.Add(Me.cboCaracteristicas)
        Me.PanelControl1.Location = New System.Drawing.Point(8, 13)
        Me.PanelControl1.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(937, 33)
        Me.PanelControl1.TabIndex = 1
        '
        'btnAgregarCaracteristica
        '
        Me.btnAgregarCaracteristica.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregarCaracteristica.Appearance.Options.UseFont = True
        Me.btnAgregarCaracteristica.Image = Global.Mantenimientos.Win.My.Resources.Resources.accept
        Me.btnAgregarCaracteristica.Location = New System.Drawing.Point(771, 6)
        Me.btnAgregarCaracteristica.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregarCaracteristica.Name = "btnAgregarCaracteristica"
        Me.btnAgregarCaracteristica.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregarCaracteristica.TabIndex = 4
        Me.btnAgregarCaracteristica.Text = "Agregar"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl14.Location = New System.Drawing.Point(12, 9)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(85, 15)
        Me.LabelControl14.TabIndex = 3
        Me.LabelControl14.Text = "Caracteristica : "
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl13.Location = New System.Drawing.Point(431, 9)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(30, 15)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "Item :"
        '
        'cboItemsCaracteristicas
        '
        Me.cboItemsCaracteristicas.Agregar = False
        Me.cboItemsCaracteristicas.CargarTodo = True
        Me.cboItemsCaracteristicas.Codigo = Nothing
        Me.cboItemsCaracteristicas.Descripcion = Nothing
        Me.cboItemsCaracteristicas.Editar = False
        Me.cboItemsCaracteristicas.Filtro = Nothing
        Me.cboItemsCaracteristicas.Flag_Masivo = False
        Me.cboItemsCaracteristicas.Flag_Sede_Central = False
        Me.cboItemsCaracteristicas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboItemsCaracteristicas.Location = New System.Drawing.Point(464, 6)
        Me.cboItemsCaracteristicas.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboItemsCaracteristicas.Mostrar_Codigo = False
        Me.cboItemsCaracteristicas.Name = "cboItemsCaracteristicas"
        Me.cboItemsCaracteristicas.Siguiente_Control = True
        Me.cboItemsCaracteristicas.Size = New System.Drawing.Size(300, 23)
        Me.cboItemsCaracteristicas.TabIndex = 1
        Me.cboItemsCaracteristicas.Tabla = Nothing
        Me.cboItemsCaracteristicas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Maestro_Sistema
        Me.cboItemsCaracteristicas.VerRegistro = False
        '
        'cboCaracteristicas
        '
        Me.cboCaracteristicas.Agregar = False
        Me.cboCaracteristicas.CargarTodo = True
        Me.cboCaracteristicas.Codigo = Nothing
        Me.cboCaracteristicas.Descripcion = Nothing
        Me.cboCaracteristicas.Editar = False
        Me.cboCaracteristicas.Filtro = Nothing
        Me.cboCaracteristicas.Flag_Masivo = False
        Me.cboCaracteristicas.Flag_Sede_Central = False
        Me.cboCaracteristicas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCaracteristicas.Location = New System.Drawing.Point(100, 6)
        Me.cboCaracteristicas.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboCaracteristicas.Mostrar_Codigo = False
        Me.cboCaracteristicas.Name = "cboCaracteristicas"
        Me.cboCaracteristicas.Siguiente_Control = True
        Me.cboCaracteristicas.Size = New System.Drawing.Size(300, 23)
        Me.cboCaracteristicas.TabIndex = 0
        Me.cboCaracteristicas.Tabla = Nothing
        Me.cboCaracteristicas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Boton
        Me.cboCaracteristicas.VerRegistro = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl17.Location = New System.Drawing.Point(8, 320)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl17.TabIndex = 234
        Me.LabelControl17.Text = "Hijos :"
        '
        'gcHijos
        '
        Me.gcHijos.Location = New System.Drawing.Point(51, 316)
        Me.gcHijos.MainView = Me.gvHijos
        Me.gcHijos.MenuManager = Me.BarManager1
        Me.gcHijos.Name = "gcHijos"
        Me.gcHijos.Size = New System.Drawing.Size(883, 172)
        Me.gcHijos.TabIndex = 225
        Me.gcHijos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHijos})
        '
        'gvHijos
        '
        Me.gvHijos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvHijos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvHijos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvHijos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvHijos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn6, Me.GridColumn7, Me.GridColumn17, Me.GridColumn8, Me.GridColumn18, Me.GridColumn19})
        Me.gvHijos.GridControl = Me.gcHijos
        Me.gvHijos.Name = "gvHijos"
        Me.gvHijos.OptionsView.ColumnAutoWidth = False
        Me.gvHijos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Código Padre"
        Me.GridColumn3.FieldName = "codigo_padre"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Código"
        Me.GridColumn6.FieldName = "codigo"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Descripción"
        Me.GridColumn7.FieldName = "descripcion"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Color"
        Me.GridColumn17.FieldName = "color"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 3
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Talla"
        Me.GridColumn8.FieldName = "talla"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "iditem_color"
        Me.GridColumn18.Name = "GridColumn18"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "iditem_talla"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'ProductoEdit_PT_Welribex
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(961, 526)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.gcHijos)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProductoEdit_PT_Welribex"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Producto"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPadre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.txtCodDiseno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenerico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMaquinaria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlanificacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodBarras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chPercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chNoKardex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chInafecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSubLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUnidadMedida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.gcColores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvColores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOKColores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOKTallas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.gcHijos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHijos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
