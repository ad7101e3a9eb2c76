Partial Class ProductoAviosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductoAviosEdit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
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
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.txtGenerico = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.txtCodCompra = New DevExpress.XtraEditors.TextEdit()
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.chNoKardex = New DevExpress.XtraEditors.CheckEdit()
        Me.cbTipoProducto = New DevExpress.XtraEditors.LookUpEdit()
        Me.chPercepcion = New DevExpress.XtraEditors.CheckEdit()
        Me.chInafecto = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCodBarras = New DevExpress.XtraEditors.TextEdit()
        Me.txtProducto2 = New DevExpress.XtraEditors.TextEdit()
        Me.chkPlanificacion = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMaquinaria = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.cboTipoProducto = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProducto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtOtros = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMedida = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoMedida = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.txtAbreviadoLineas = New DevExpress.XtraEditors.TextEdit()
        Me.cboCaracteristicasAviosColores = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboMateriales = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.gcHijos = New DevExpress.XtraGrid.GridControl()
        Me.gvHijos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcColores = New DevExpress.XtraGrid.GridControl()
        Me.gvColores = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbSubLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cbUnidadMedida = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.cbVigencia = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenerico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chNoKardex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chPercepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chInafecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodBarras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlanificacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMaquinaria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.cboTipoProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtros.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbreviadoLineas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcHijos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHijos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcColores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvColores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSubLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUnidadMedida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbReferencia.Caption = "Avios"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(912, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 574)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(912, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 544)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(912, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 544)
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
        'txtCodigo
        '
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.EnterMoveNextControl = True
        Me.txtCodigo.Location = New System.Drawing.Point(1431, 708)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCodigo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Properties.Appearance.Options.UseBackColor = True
        Me.txtCodigo.Properties.Appearance.Options.UseFont = True
        Me.txtCodigo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodigo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigo.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCodigo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodigo.Properties.MaxLength = 20
        Me.txtCodigo.Size = New System.Drawing.Size(200, 22)
        Me.txtCodigo.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el Codigo del Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtCodigo, ConditionValidationRule1)
        '
        'txtGenerico
        '
        Me.txtGenerico.EditValue = ""
        Me.txtGenerico.EnterMoveNextControl = True
        Me.txtGenerico.Location = New System.Drawing.Point(108, 140)
        Me.txtGenerico.Name = "txtGenerico"
        Me.txtGenerico.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGenerico.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGenerico.Properties.Appearance.Options.UseBackColor = True
        Me.txtGenerico.Properties.Appearance.Options.UseFont = True
        Me.txtGenerico.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGenerico.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGenerico.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGenerico.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtGenerico.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtGenerico.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGenerico.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGenerico.Properties.LookAndFeel.SkinName = "Black"
        Me.txtGenerico.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGenerico.Properties.MaxLength = 150
        Me.txtGenerico.Size = New System.Drawing.Size(186, 22)
        Me.txtGenerico.TabIndex = 300
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtGenerico, ConditionValidationRule2)
        '
        'txtDescripcion
        '
        Me.txtDescripcion.EditValue = ""
        Me.txtDescripcion.EnterMoveNextControl = True
        Me.txtDescripcion.Location = New System.Drawing.Point(108, 165)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescripcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescripcion.Properties.Appearance.Options.UseFont = True
        Me.txtDescripcion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDescripcion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDescripcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDescripcion.Properties.MaxLength = 150
        Me.txtDescripcion.Size = New System.Drawing.Size(372, 22)
        Me.txtDescripcion.TabIndex = 284
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDescripcion, ConditionValidationRule3)
        '
        'txtCodCompra
        '
        Me.txtCodCompra.EditValue = ""
        Me.txtCodCompra.EnterMoveNextControl = True
        Me.txtCodCompra.Location = New System.Drawing.Point(690, 689)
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
        Me.txtCodCompra.TabIndex = 10
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(544, 715)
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
        Me.chEstado.TabIndex = 13
        '
        'chNoKardex
        '
        Me.chNoKardex.EditValue = "N"
        Me.chNoKardex.Location = New System.Drawing.Point(360, 682)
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
        Me.chNoKardex.Size = New System.Drawing.Size(243, 36)
        Me.chNoKardex.TabIndex = 11
        '
        'cbTipoProducto
        '
        Me.cbTipoProducto.EnterMoveNextControl = True
        Me.cbTipoProducto.Location = New System.Drawing.Point(983, 692)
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
        Me.cbTipoProducto.Size = New System.Drawing.Size(200, 22)
        Me.cbTipoProducto.TabIndex = 8
        '
        'chPercepcion
        '
        Me.chPercepcion.EditValue = "N"
        Me.chPercepcion.Location = New System.Drawing.Point(134, 701)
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
        Me.chPercepcion.TabIndex = 13
        '
        'chInafecto
        '
        Me.chInafecto.EditValue = "N"
        Me.chInafecto.Location = New System.Drawing.Point(134, 682)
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
        Me.chInafecto.TabIndex = 12
        '
        'txtCodBarras
        '
        Me.txtCodBarras.EditValue = ""
        Me.txtCodBarras.EnterMoveNextControl = True
        Me.txtCodBarras.Location = New System.Drawing.Point(983, 720)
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
        Me.txtCodBarras.TabIndex = 9
        '
        'txtProducto2
        '
        Me.txtProducto2.EditValue = ""
        Me.txtProducto2.EnterMoveNextControl = True
        Me.txtProducto2.Location = New System.Drawing.Point(1431, 680)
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
        Me.txtProducto2.Size = New System.Drawing.Size(200, 22)
        Me.txtProducto2.TabIndex = 2
        '
        'chkPlanificacion
        '
        Me.chkPlanificacion.EditValue = "N"
        Me.chkPlanificacion.Location = New System.Drawing.Point(134, 720)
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
        Me.chkPlanificacion.TabIndex = 218
        '
        'chkMaquinaria
        '
        Me.chkMaquinaria.EditValue = "N"
        Me.chkMaquinaria.Location = New System.Drawing.Point(371, 720)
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
        Me.chkMaquinaria.TabIndex = 223
        Me.chkMaquinaria.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(1379, 711)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl9.TabIndex = 183
        Me.LabelControl9.Text = "Codigo :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(885, 695)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl1.TabIndex = 196
        Me.LabelControl1.Text = "Linea Contable :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(602, 692)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl4.TabIndex = 198
        Me.LabelControl4.Text = "Cod. Compra :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(1190, 711)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(164, 16)
        Me.LabelControl5.TabIndex = 199
        Me.LabelControl5.Text = "(Cod. Parte, Cod. Fabrica)"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(902, 723)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl11.TabIndex = 211
        Me.LabelControl11.Text = "Cod. Barras :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(1287, 683)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl12.TabIndex = 213
        Me.LabelControl12.Text = "Desc. Complementaria :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(912, 544)
        Me.XtraTabControl1.TabIndex = 288
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.cbVigencia)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl36)
        Me.XtraTabPage1.Controls.Add(Me.cboTipoProducto)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage1.Controls.Add(Me.cboProducto)
        Me.XtraTabPage1.Controls.Add(Me.txtOtros)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage1.Controls.Add(Me.cboMedida)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage1.Controls.Add(Me.cboTipoMedida)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage1.Controls.Add(Me.txtCodProveedor)
        Me.XtraTabPage1.Controls.Add(Me.txtAbreviadoLineas)
        Me.XtraTabPage1.Controls.Add(Me.cboCaracteristicasAviosColores)
        Me.XtraTabPage1.Controls.Add(Me.cboMateriales)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage1.Controls.Add(Me.gcHijos)
        Me.XtraTabPage1.Controls.Add(Me.gcColores)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage1.Controls.Add(Me.txtGenerico)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Controls.Add(Me.cboProveedor)
        Me.XtraTabPage1.Controls.Add(Me.cbMarca)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.cbCategoria)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.txtDescripcion)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.cbSubLinea)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.cbUnidadMedida)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.cbLinea)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(907, 518)
        Me.XtraTabPage1.Text = "GENERAL"
        '
        'cboTipoProducto
        '
        Me.cboTipoProducto.EnterMoveNextControl = True
        Me.cboTipoProducto.Location = New System.Drawing.Point(553, 40)
        Me.cboTipoProducto.Name = "cboTipoProducto"
        Me.cboTipoProducto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoProducto.Properties.Appearance.Options.UseFont = True
        Me.cboTipoProducto.Properties.Appearance.Options.UseTextOptions = True
        Me.cboTipoProducto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboTipoProducto.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoProducto.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboTipoProducto.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboTipoProducto.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboTipoProducto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoProducto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_producto", "tipo_producto", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion")})
        Me.cboTipoProducto.Properties.DisplayMember = "descripcion"
        Me.cboTipoProducto.Properties.LookAndFeel.SkinName = "Black"
        Me.cboTipoProducto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboTipoProducto.Properties.NullText = ""
        Me.cboTipoProducto.Properties.ShowFooter = False
        Me.cboTipoProducto.Properties.ShowHeader = False
        Me.cboTipoProducto.Properties.ValueMember = "tipo_producto"
        Me.cboTipoProducto.Size = New System.Drawing.Size(300, 22)
        Me.cboTipoProducto.TabIndex = 336
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Location = New System.Drawing.Point(462, 43)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl25.TabIndex = 335
        Me.LabelControl25.Text = "Línea Contable :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Location = New System.Drawing.Point(18, 9)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl21.TabIndex = 328
        Me.LabelControl21.Text = "Buscar Padre :"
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
        Me.cboProducto.Location = New System.Drawing.Point(108, 6)
        Me.cboProducto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboProducto.Modulo = TelviZo.BusinessEntities.General.eModulo.Especificos
        Me.cboProducto.Mostrar_Codigo = False
        Me.cboProducto.Name = "cboProducto"
        Me.cboProducto.Siguiente_Control = True
        Me.cboProducto.Size = New System.Drawing.Size(186, 22)
        Me.cboProducto.TabIndex = 327
        Me.cboProducto.Tabla = Nothing
        Me.cboProducto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Avios
        Me.cboProducto.VerRegistro = False
        '
        'txtOtros
        '
        Me.txtOtros.Location = New System.Drawing.Point(108, 290)
        Me.txtOtros.MenuManager = Me.BarManager1
        Me.txtOtros.Name = "txtOtros"
        Me.txtOtros.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtOtros.Properties.Appearance.Options.UseFont = True
        Me.txtOtros.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOtros.Size = New System.Drawing.Size(300, 22)
        Me.txtOtros.TabIndex = 315
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Location = New System.Drawing.Point(65, 293)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl20.TabIndex = 314
        Me.LabelControl20.Text = "Otros :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(499, 116)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl19.TabIndex = 313
        Me.LabelControl19.Text = "Colores :"
        '
        'cboMedida
        '
        Me.cboMedida.ActivaLimpiarSinBusqueda = False
        Me.cboMedida.Agregar = False
        Me.cboMedida.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboMedida.Appearance.Options.UseFont = True
        Me.cboMedida.CargarTodo = True
        Me.cboMedida.Codigo = Nothing
        Me.cboMedida.Descripcion = Nothing
        Me.cboMedida.Editar = False
        Me.cboMedida.Filtro = ""
        Me.cboMedida.Flag_Masivo = False
        Me.cboMedida.Flag_Sede_Central = False
        Me.cboMedida.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboMedida.Location = New System.Drawing.Point(553, 90)
        Me.cboMedida.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboMedida.Modulo = TelviZo.BusinessEntities.General.eModulo.Especificos
        Me.cboMedida.Mostrar_Codigo = False
        Me.cboMedida.Name = "cboMedida"
        Me.cboMedida.Siguiente_Control = True
        Me.cboMedida.Size = New System.Drawing.Size(300, 22)
        Me.cboMedida.TabIndex = 312
        Me.cboMedida.Tabla = Nothing
        Me.cboMedida.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.EspecificosMedidaAvios
        Me.cboMedida.VerRegistro = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(501, 93)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl18.TabIndex = 311
        Me.LabelControl18.Text = "Medida :"
        '
        'cboTipoMedida
        '
        Me.cboTipoMedida.ActivaLimpiarSinBusqueda = False
        Me.cboTipoMedida.Agregar = False
        Me.cboTipoMedida.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboTipoMedida.Appearance.Options.UseFont = True
        Me.cboTipoMedida.CargarTodo = True
        Me.cboTipoMedida.Codigo = Nothing
        Me.cboTipoMedida.Descripcion = Nothing
        Me.cboTipoMedida.Editar = False
        Me.cboTipoMedida.Filtro = "identificador='MEDIDA AVIOS'"
        Me.cboTipoMedida.Flag_Masivo = False
        Me.cboTipoMedida.Flag_Sede_Central = False
        Me.cboTipoMedida.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoMedida.Location = New System.Drawing.Point(553, 66)
        Me.cboTipoMedida.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTipoMedida.Modulo = TelviZo.BusinessEntities.General.eModulo.Especificos
        Me.cboTipoMedida.Mostrar_Codigo = False
        Me.cboTipoMedida.Name = "cboTipoMedida"
        Me.cboTipoMedida.Siguiente_Control = True
        Me.cboTipoMedida.Size = New System.Drawing.Size(300, 22)
        Me.cboTipoMedida.TabIndex = 310
        Me.cboTipoMedida.Tabla = Nothing
        Me.cboTipoMedida.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.EspecificosTipoMedidaAvios
        Me.cboTipoMedida.VerRegistro = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(472, 69)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl15.TabIndex = 309
        Me.LabelControl15.Text = "Tipo Medida :"
        '
        'txtCodProveedor
        '
        Me.txtCodProveedor.Location = New System.Drawing.Point(108, 265)
        Me.txtCodProveedor.MenuManager = Me.BarManager1
        Me.txtCodProveedor.Name = "txtCodProveedor"
        Me.txtCodProveedor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtCodProveedor.Properties.Appearance.Options.UseFont = True
        Me.txtCodProveedor.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodProveedor.Size = New System.Drawing.Size(300, 22)
        Me.txtCodProveedor.TabIndex = 308
        '
        'txtAbreviadoLineas
        '
        Me.txtAbreviadoLineas.Location = New System.Drawing.Point(412, 65)
        Me.txtAbreviadoLineas.MenuManager = Me.BarManager1
        Me.txtAbreviadoLineas.Name = "txtAbreviadoLineas"
        Me.txtAbreviadoLineas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtAbreviadoLineas.Properties.Appearance.Options.UseFont = True
        Me.txtAbreviadoLineas.Size = New System.Drawing.Size(43, 22)
        Me.txtAbreviadoLineas.TabIndex = 307
        '
        'cboCaracteristicasAviosColores
        '
        Me.cboCaracteristicasAviosColores.ActivaLimpiarSinBusqueda = False
        Me.cboCaracteristicasAviosColores.Agregar = False
        Me.cboCaracteristicasAviosColores.CargarTodo = True
        Me.cboCaracteristicasAviosColores.Codigo = Nothing
        Me.cboCaracteristicasAviosColores.Descripcion = Nothing
        Me.cboCaracteristicasAviosColores.Editar = False
        Me.cboCaracteristicasAviosColores.Filtro = "identificador LIKE 'COLORES AVIOS%'"
        Me.cboCaracteristicasAviosColores.Flag_Masivo = False
        Me.cboCaracteristicasAviosColores.Flag_Sede_Central = False
        Me.cboCaracteristicasAviosColores.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCaracteristicasAviosColores.Location = New System.Drawing.Point(553, 114)
        Me.cboCaracteristicasAviosColores.Modulo = TelviZo.BusinessEntities.General.eModulo.Especificos
        Me.cboCaracteristicasAviosColores.Mostrar_Codigo = False
        Me.cboCaracteristicasAviosColores.Name = "cboCaracteristicasAviosColores"
        Me.cboCaracteristicasAviosColores.Siguiente_Control = True
        Me.cboCaracteristicasAviosColores.Size = New System.Drawing.Size(344, 22)
        Me.cboCaracteristicasAviosColores.TabIndex = 306
        Me.cboCaracteristicasAviosColores.Tabla = Nothing
        Me.cboCaracteristicasAviosColores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.EspecificosTipoMedidaAvios
        Me.cboCaracteristicasAviosColores.VerRegistro = False
        '
        'cboMateriales
        '
        Me.cboMateriales.ActivaLimpiarSinBusqueda = False
        Me.cboMateriales.Agregar = False
        Me.cboMateriales.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboMateriales.Appearance.Options.UseFont = True
        Me.cboMateriales.CargarTodo = True
        Me.cboMateriales.Codigo = Nothing
        Me.cboMateriales.Descripcion = Nothing
        Me.cboMateriales.Editar = False
        Me.cboMateriales.Filtro = "identificador='MATERIALES'"
        Me.cboMateriales.Flag_Masivo = False
        Me.cboMateriales.Flag_Sede_Central = False
        Me.cboMateriales.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboMateriales.Location = New System.Drawing.Point(108, 115)
        Me.cboMateriales.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboMateriales.Modulo = TelviZo.BusinessEntities.General.eModulo.Especificos
        Me.cboMateriales.Mostrar_Codigo = False
        Me.cboMateriales.Name = "cboMateriales"
        Me.cboMateriales.Siguiente_Control = True
        Me.cboMateriales.Size = New System.Drawing.Size(300, 22)
        Me.cboMateriales.TabIndex = 305
        Me.cboMateriales.Tabla = Nothing
        Me.cboMateriales.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.EspecificosMedidaAvios
        Me.cboMateriales.VerRegistro = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Location = New System.Drawing.Point(36, 118)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl14.TabIndex = 304
        Me.LabelControl14.Text = "Materiales :"
        '
        'gcHijos
        '
        Me.gcHijos.Location = New System.Drawing.Point(108, 346)
        Me.gcHijos.MainView = Me.gvHijos
        Me.gcHijos.MenuManager = Me.BarManager1
        Me.gcHijos.Name = "gcHijos"
        Me.gcHijos.Size = New System.Drawing.Size(791, 169)
        Me.gcHijos.TabIndex = 303
        Me.gcHijos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHijos})
        '
        'gvHijos
        '
        Me.gvHijos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvHijos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvHijos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvHijos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvHijos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.gvHijos.GridControl = Me.gcHijos
        Me.gvHijos.Name = "gvHijos"
        Me.gvHijos.OptionsView.ColumnAutoWidth = False
        Me.gvHijos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Generico"
        Me.GridColumn5.FieldName = "generico"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Código"
        Me.GridColumn6.FieldName = "codigo_hijo"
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
        'gcColores
        '
        Me.gcColores.Location = New System.Drawing.Point(553, 138)
        Me.gcColores.MainView = Me.gvColores
        Me.gcColores.MenuManager = Me.BarManager1
        Me.gcColores.Name = "gcColores"
        Me.gcColores.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK})
        Me.gcColores.Size = New System.Drawing.Size(344, 178)
        Me.gcColores.TabIndex = 302
        Me.gcColores.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvColores})
        '
        'gvColores
        '
        Me.gvColores.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvColores.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvColores.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvColores.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvColores.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn2, Me.GridColumn1, Me.GridColumn4})
        Me.gvColores.GridControl = Me.gcColores
        Me.gvColores.Name = "gvColores"
        Me.gvColores.OptionsView.ColumnAutoWidth = False
        Me.gvColores.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "-"
        Me.GridColumn3.ColumnEdit = Me.chkOK
        Me.GridColumn3.FieldName = "ok"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'chkOK
        '
        Me.chkOK.AutoHeight = False
        Me.chkOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOK.Name = "chkOK"
        Me.chkOK.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Código"
        Me.GridColumn2.FieldName = "abreviado"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Color"
        Me.GridColumn1.FieldName = "item"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "iditem"
        Me.GridColumn4.FieldName = "iditem"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Location = New System.Drawing.Point(44, 143)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl17.TabIndex = 301
        Me.LabelControl17.Text = "Generico :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Location = New System.Drawing.Point(36, 267)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl16.TabIndex = 299
        Me.LabelControl16.Text = "Cod. Prov. :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Location = New System.Drawing.Point(39, 242)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl13.TabIndex = 297
        Me.LabelControl13.Text = "Proveedor :"
        '
        'cboProveedor
        '
        Me.cboProveedor.ActivaLimpiarSinBusqueda = False
        Me.cboProveedor.Agregar = False
        Me.cboProveedor.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboProveedor.Appearance.Options.UseFont = True
        Me.cboProveedor.CargarTodo = True
        Me.cboProveedor.Codigo = Nothing
        Me.cboProveedor.Descripcion = Nothing
        Me.cboProveedor.Editar = False
        Me.cboProveedor.Filtro = "a.tipo_persona=2"
        Me.cboProveedor.Flag_Masivo = False
        Me.cboProveedor.Flag_Sede_Central = False
        Me.cboProveedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedor.Location = New System.Drawing.Point(108, 240)
        Me.cboProveedor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Especificos
        Me.cboProveedor.Mostrar_Codigo = False
        Me.cboProveedor.Name = "cboProveedor"
        Me.cboProveedor.Siguiente_Control = True
        Me.cboProveedor.Size = New System.Drawing.Size(300, 22)
        Me.cboProveedor.TabIndex = 296
        Me.cboProveedor.Tabla = Nothing
        Me.cboProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
        Me.cboProveedor.VerRegistro = False
        '
        'cbMarca
        '
        Me.cbMarca.EnterMoveNextControl = True
        Me.cbMarca.Location = New System.Drawing.Point(108, 215)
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
        Me.cbMarca.TabIndex = 289
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(60, 218)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl8.TabIndex = 295
        Me.LabelControl8.Text = "Marca :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(28, 168)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl10.TabIndex = 290
        Me.LabelControl10.Text = "Descripción :"
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(108, 40)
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
        Me.cbCategoria.TabIndex = 286
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(41, 43)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl3.TabIndex = 292
        Me.LabelControl3.Text = "Categoria :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(10, 193)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl2.TabIndex = 291
        Me.LabelControl2.Text = "Unidad Medida :"
        '
        'cbSubLinea
        '
        Me.cbSubLinea.EnterMoveNextControl = True
        Me.cbSubLinea.Location = New System.Drawing.Point(108, 90)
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
        Me.cbSubLinea.TabIndex = 288
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(30, 94)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl7.TabIndex = 294
        Me.LabelControl7.Text = "Sub - Linea :"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.EnterMoveNextControl = True
        Me.cbUnidadMedida.Location = New System.Drawing.Point(108, 190)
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
        Me.cbUnidadMedida.TabIndex = 285
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(65, 69)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl6.TabIndex = 293
        Me.LabelControl6.Text = "Linea :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(108, 65)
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
        Me.cbLinea.TabIndex = 287
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(907, 489)
        Me.XtraTabPage2.Text = "IMAGENES"
        '
        'cbVigencia
        '
        Me.cbVigencia.Enabled = False
        Me.cbVigencia.EnterMoveNextControl = True
        Me.cbVigencia.Location = New System.Drawing.Point(108, 318)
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
        Me.cbVigencia.TabIndex = 350
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Location = New System.Drawing.Point(46, 321)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl36.TabIndex = 351
        Me.LabelControl36.Text = "Vigencia :"
        '
        'ProductoAviosEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(912, 608)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.chkPlanificacion)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.txtProducto2)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtCodBarras)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtCodCompra)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.chPercepcion)
        Me.Controls.Add(Me.cbTipoProducto)
        Me.Controls.Add(Me.chNoKardex)
        Me.Controls.Add(Me.txtCodigo)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.chInafecto)
        Me.Controls.Add(Me.chEstado)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.chkMaquinaria)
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
        Me.Name = "ProductoAviosEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Producto"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenerico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chNoKardex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chPercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chInafecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodBarras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlanificacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMaquinaria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.cboTipoProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtros.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbreviadoLineas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcHijos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHijos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcColores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvColores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSubLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUnidadMedida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
