Partial Class ProductoTerminadoPlumasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductoTerminadoPlumasEdit))
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.txtProducto = New DevExpress.XtraEditors.TextEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.txtAbreviadoSublinea = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.rgAplicaciones = New DevExpress.XtraEditors.RadioGroup
        Me.cboColor2 = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.cboColor1 = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.cboAplicaciones = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.cboMedida = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.cboColor = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.cboTalla = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.cboTipoTela = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.cboTemporada = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.chkGenerico = New DevExpress.XtraEditors.CheckEdit
        Me.chkMaquinaria = New DevExpress.XtraEditors.CheckEdit
        Me.chkPlanificacion = New DevExpress.XtraEditors.CheckEdit
        Me.cboMarca = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtCodCompra = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.chPercepcion = New DevExpress.XtraEditors.CheckEdit
        Me.cbTipoProducto = New DevExpress.XtraEditors.LookUpEdit
        Me.chNoKardex = New DevExpress.XtraEditors.CheckEdit
        Me.chInafecto = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.cbSubLinea = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.cbUnidadMedida = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.btnEliminaCaracteristica = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.btnAgregarCaracteristica = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.cboItemsCaracteristicas = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.cboCaracteristicas = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.cboTipoProducto = New DevExpress.XtraEditors.LookUpEdit
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbreviadoSublinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.rgAplicaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenerico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMaquinaria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlanificacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboTipoProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Near
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.lbReferencia.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Near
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
        Me.barDockControlTop.Size = New System.Drawing.Size(844, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 343)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(844, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 313)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(844, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 313)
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
        'txtProducto
        '
        Me.txtProducto.EditValue = ""
        Me.txtProducto.EnterMoveNextControl = True
        Me.txtProducto.Location = New System.Drawing.Point(95, 33)
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtProducto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto.Properties.Appearance.Options.UseBackColor = True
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
        Me.txtProducto.Size = New System.Drawing.Size(456, 22)
        Me.txtProducto.TabIndex = 225
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtProducto, ConditionValidationRule6)
        '
        'txtCodigo
        '
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.EnterMoveNextControl = True
        Me.txtCodigo.Location = New System.Drawing.Point(95, 8)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCodigo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Properties.Appearance.Options.UseBackColor = True
        Me.txtCodigo.Properties.Appearance.Options.UseFont = True
        Me.txtCodigo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodigo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodigo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodigo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigo.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCodigo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodigo.Properties.MaxLength = 150
        Me.txtCodigo.Size = New System.Drawing.Size(300, 22)
        Me.txtCodigo.TabIndex = 316
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtCodigo, ConditionValidationRule7)
        '
        'txtAbreviadoSublinea
        '
        Me.txtAbreviadoSublinea.EditValue = ""
        Me.txtAbreviadoSublinea.EnterMoveNextControl = True
        Me.txtAbreviadoSublinea.Location = New System.Drawing.Point(396, 109)
        Me.txtAbreviadoSublinea.Name = "txtAbreviadoSublinea"
        Me.txtAbreviadoSublinea.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtAbreviadoSublinea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbreviadoSublinea.Properties.Appearance.Options.UseBackColor = True
        Me.txtAbreviadoSublinea.Properties.Appearance.Options.UseFont = True
        Me.txtAbreviadoSublinea.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAbreviadoSublinea.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbreviadoSublinea.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbreviadoSublinea.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAbreviadoSublinea.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAbreviadoSublinea.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbreviadoSublinea.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbreviadoSublinea.Properties.LookAndFeel.SkinName = "Black"
        Me.txtAbreviadoSublinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAbreviadoSublinea.Properties.MaxLength = 150
        Me.txtAbreviadoSublinea.Size = New System.Drawing.Size(63, 22)
        Me.txtAbreviadoSublinea.TabIndex = 318
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtAbreviadoSublinea, ConditionValidationRule8)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(838, 312)
        Me.XtraTabControl1.TabIndex = 228
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.cboTipoProducto)
        Me.XtraTabPage1.Controls.Add(Me.txtAbreviadoSublinea)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage1.Controls.Add(Me.txtCodigo)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.cboMedida)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage1.Controls.Add(Me.cboColor)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage1.Controls.Add(Me.cboTalla)
        Me.XtraTabPage1.Controls.Add(Me.cboTipoTela)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage1.Controls.Add(Me.cboTemporada)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage1.Controls.Add(Me.chkGenerico)
        Me.XtraTabPage1.Controls.Add(Me.chkMaquinaria)
        Me.XtraTabPage1.Controls.Add(Me.chkPlanificacion)
        Me.XtraTabPage1.Controls.Add(Me.cboMarca)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtCodCompra)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.chPercepcion)
        Me.XtraTabPage1.Controls.Add(Me.cbTipoProducto)
        Me.XtraTabPage1.Controls.Add(Me.chNoKardex)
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
        Me.XtraTabPage1.Size = New System.Drawing.Size(833, 285)
        Me.XtraTabPage1.Text = "DATOS GENERALES"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(43, 11)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl15.TabIndex = 317
        Me.LabelControl15.Text = "Código :"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.rgAplicaciones)
        Me.GroupControl1.Controls.Add(Me.cboColor2)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.cboColor1)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.cboAplicaciones)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Location = New System.Drawing.Point(428, 137)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(388, 139)
        Me.GroupControl1.TabIndex = 315
        Me.GroupControl1.Text = "Aplicaciones"
        '
        'rgAplicaciones
        '
        Me.rgAplicaciones.EditValue = CType(0, Long)
        Me.rgAplicaciones.Location = New System.Drawing.Point(23, 24)
        Me.rgAplicaciones.MenuManager = Me.BarManager1
        Me.rgAplicaciones.Name = "rgAplicaciones"
        Me.rgAplicaciones.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgAplicaciones.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.rgAplicaciones.Properties.Appearance.Options.UseBackColor = True
        Me.rgAplicaciones.Properties.Appearance.Options.UseFont = True
        Me.rgAplicaciones.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgAplicaciones.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Long), "Bordado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Long), "Calado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(16, Long), "Aplicaciones"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Long), "Ninguno")})
        Me.rgAplicaciones.Size = New System.Drawing.Size(386, 28)
        Me.rgAplicaciones.TabIndex = 319
        '
        'cboColor2
        '
        Me.cboColor2.Agregar = False
        Me.cboColor2.CargarTodo = True
        Me.cboColor2.Codigo = Nothing
        Me.cboColor2.Descripcion = Nothing
        Me.cboColor2.Editar = False
        Me.cboColor2.Filtro = "identificador='COLOR'"
        Me.cboColor2.Flag_Masivo = False
        Me.cboColor2.Flag_Sede_Central = False
        Me.cboColor2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboColor2.Location = New System.Drawing.Point(96, 107)
        Me.cboColor2.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboColor2.Mostrar_Codigo = False
        Me.cboColor2.Name = "cboColor2"
        Me.cboColor2.Siguiente_Control = True
        Me.cboColor2.Size = New System.Drawing.Size(275, 22)
        Me.cboColor2.TabIndex = 317
        Me.cboColor2.Tabla = Nothing
        Me.cboColor2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
        Me.cboColor2.VerRegistro = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(43, 110)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl12.TabIndex = 318
        Me.LabelControl12.Text = "Color 2 :"
        '
        'cboColor1
        '
        Me.cboColor1.Agregar = False
        Me.cboColor1.CargarTodo = True
        Me.cboColor1.Codigo = Nothing
        Me.cboColor1.Descripcion = Nothing
        Me.cboColor1.Editar = False
        Me.cboColor1.Filtro = "identificador='COLOR'"
        Me.cboColor1.Flag_Masivo = False
        Me.cboColor1.Flag_Sede_Central = False
        Me.cboColor1.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboColor1.Location = New System.Drawing.Point(96, 82)
        Me.cboColor1.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboColor1.Mostrar_Codigo = False
        Me.cboColor1.Name = "cboColor1"
        Me.cboColor1.Siguiente_Control = True
        Me.cboColor1.Size = New System.Drawing.Size(275, 22)
        Me.cboColor1.TabIndex = 315
        Me.cboColor1.Tabla = Nothing
        Me.cboColor1.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
        Me.cboColor1.VerRegistro = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(43, 86)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl11.TabIndex = 316
        Me.LabelControl11.Text = "Color 1 :"
        '
        'cboAplicaciones
        '
        Me.cboAplicaciones.Agregar = False
        Me.cboAplicaciones.CargarTodo = True
        Me.cboAplicaciones.Codigo = Nothing
        Me.cboAplicaciones.Descripcion = Nothing
        Me.cboAplicaciones.Editar = False
        Me.cboAplicaciones.Filtro = "identificador='TIPO PRODUCTO'"
        Me.cboAplicaciones.Flag_Masivo = False
        Me.cboAplicaciones.Flag_Sede_Central = False
        Me.cboAplicaciones.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAplicaciones.Location = New System.Drawing.Point(96, 58)
        Me.cboAplicaciones.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboAplicaciones.Mostrar_Codigo = False
        Me.cboAplicaciones.Name = "cboAplicaciones"
        Me.cboAplicaciones.Siguiente_Control = True
        Me.cboAplicaciones.Size = New System.Drawing.Size(275, 22)
        Me.cboAplicaciones.TabIndex = 313
        Me.cboAplicaciones.Tabla = Nothing
        Me.cboAplicaciones.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
        Me.cboAplicaciones.VerRegistro = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(60, 62)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl9.TabIndex = 314
        Me.LabelControl9.Text = "Tipo :"
        '
        'cboMedida
        '
        Me.cboMedida.Agregar = False
        Me.cboMedida.CargarTodo = True
        Me.cboMedida.Codigo = Nothing
        Me.cboMedida.Descripcion = Nothing
        Me.cboMedida.Editar = False
        Me.cboMedida.Filtro = "identificador='MEDIDAS'"
        Me.cboMedida.Flag_Masivo = False
        Me.cboMedida.Flag_Sede_Central = False
        Me.cboMedida.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboMedida.Location = New System.Drawing.Point(95, 206)
        Me.cboMedida.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboMedida.Mostrar_Codigo = False
        Me.cboMedida.Name = "cboMedida"
        Me.cboMedida.Siguiente_Control = True
        Me.cboMedida.Size = New System.Drawing.Size(300, 23)
        Me.cboMedida.TabIndex = 313
        Me.cboMedida.Tabla = Nothing
        Me.cboMedida.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
        Me.cboMedida.VerRegistro = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(42, 209)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl5.TabIndex = 314
        Me.LabelControl5.Text = "Medida :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Location = New System.Drawing.Point(465, 88)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl24.TabIndex = 312
        Me.LabelControl24.Text = "Tipo producto :"
        '
        'cboColor
        '
        Me.cboColor.Agregar = False
        Me.cboColor.CargarTodo = True
        Me.cboColor.Codigo = Nothing
        Me.cboColor.Descripcion = Nothing
        Me.cboColor.Editar = False
        Me.cboColor.Filtro = "identificador='COLORES'"
        Me.cboColor.Flag_Masivo = False
        Me.cboColor.Flag_Sede_Central = False
        Me.cboColor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboColor.Location = New System.Drawing.Point(95, 182)
        Me.cboColor.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboColor.Mostrar_Codigo = False
        Me.cboColor.Name = "cboColor"
        Me.cboColor.Siguiente_Control = True
        Me.cboColor.Size = New System.Drawing.Size(300, 23)
        Me.cboColor.TabIndex = 304
        Me.cboColor.Tabla = Nothing
        Me.cboColor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
        Me.cboColor.VerRegistro = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Location = New System.Drawing.Point(54, 185)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl21.TabIndex = 305
        Me.LabelControl21.Text = "Color :"
        '
        'cboTalla
        '
        Me.cboTalla.Agregar = False
        Me.cboTalla.CargarTodo = True
        Me.cboTalla.Codigo = Nothing
        Me.cboTalla.Descripcion = Nothing
        Me.cboTalla.Editar = False
        Me.cboTalla.Filtro = "IDENTIFICADOR='TALLAS'"
        Me.cboTalla.Flag_Masivo = False
        Me.cboTalla.Flag_Sede_Central = False
        Me.cboTalla.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTalla.Location = New System.Drawing.Point(95, 134)
        Me.cboTalla.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboTalla.Mostrar_Codigo = False
        Me.cboTalla.Name = "cboTalla"
        Me.cboTalla.Siguiente_Control = True
        Me.cboTalla.Size = New System.Drawing.Size(300, 23)
        Me.cboTalla.TabIndex = 300
        Me.cboTalla.Tabla = Nothing
        Me.cboTalla.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
        Me.cboTalla.VerRegistro = False
        '
        'cboTipoTela
        '
        Me.cboTipoTela.Agregar = False
        Me.cboTipoTela.CargarTodo = True
        Me.cboTipoTela.Codigo = Nothing
        Me.cboTipoTela.Descripcion = Nothing
        Me.cboTipoTela.Editar = False
        Me.cboTipoTela.Filtro = "identificador='TIPTELA'"
        Me.cboTipoTela.Flag_Masivo = False
        Me.cboTipoTela.Flag_Sede_Central = False
        Me.cboTipoTela.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoTela.Location = New System.Drawing.Point(95, 158)
        Me.cboTipoTela.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboTipoTela.Mostrar_Codigo = False
        Me.cboTipoTela.Name = "cboTipoTela"
        Me.cboTipoTela.Siguiente_Control = True
        Me.cboTipoTela.Size = New System.Drawing.Size(300, 23)
        Me.cboTipoTela.TabIndex = 301
        Me.cboTipoTela.Tabla = Nothing
        Me.cboTipoTela.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
        Me.cboTipoTela.VerRegistro = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(32, 161)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl19.TabIndex = 303
        Me.LabelControl19.Text = "Tipo Tela :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Location = New System.Drawing.Point(56, 138)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl20.TabIndex = 302
        Me.LabelControl20.Text = "Talla :"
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
        Me.cboTemporada.Location = New System.Drawing.Point(95, 230)
        Me.cboTemporada.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboTemporada.Mostrar_Codigo = False
        Me.cboTemporada.Name = "cboTemporada"
        Me.cboTemporada.Siguiente_Control = True
        Me.cboTemporada.Size = New System.Drawing.Size(300, 23)
        Me.cboTemporada.TabIndex = 288
        Me.cboTemporada.Tabla = Nothing
        Me.cboTemporada.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
        Me.cboTemporada.VerRegistro = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(19, 233)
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
        Me.chkGenerico.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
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
        Me.chkMaquinaria.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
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
        Me.chkPlanificacion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkPlanificacion.Properties.ValueChecked = "S"
        Me.chkPlanificacion.Properties.ValueUnchecked = "N"
        Me.chkPlanificacion.Size = New System.Drawing.Size(110, 22)
        Me.chkPlanificacion.TabIndex = 251
        Me.chkPlanificacion.Visible = False
        '
        'cboMarca
        '
        Me.cboMarca.EnterMoveNextControl = True
        Me.cboMarca.Location = New System.Drawing.Point(95, 254)
        Me.cboMarca.Name = "cboMarca"
        Me.cboMarca.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMarca.Properties.Appearance.Options.UseFont = True
        Me.cboMarca.Properties.Appearance.Options.UseTextOptions = True
        Me.cboMarca.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboMarca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMarca.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboMarca.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboMarca.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMarca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_marca", "codigo_marca", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("marca", "marca")})
        Me.cboMarca.Properties.DisplayMember = "marca"
        Me.cboMarca.Properties.LookAndFeel.SkinName = "Black"
        Me.cboMarca.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboMarca.Properties.NullText = ""
        Me.cboMarca.Properties.ShowFooter = False
        Me.cboMarca.Properties.ShowHeader = False
        Me.cboMarca.Properties.ValueMember = "codigo_marca"
        Me.cboMarca.Size = New System.Drawing.Size(300, 22)
        Me.cboMarca.TabIndex = 231
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(47, 257)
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
        Me.chPercepcion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chPercepcion.Properties.ValueChecked = "S"
        Me.chPercepcion.Properties.ValueUnchecked = "N"
        Me.chPercepcion.Size = New System.Drawing.Size(162, 22)
        Me.chPercepcion.TabIndex = 238
        Me.chPercepcion.Visible = False
        '
        'cbTipoProducto
        '
        Me.cbTipoProducto.EnterMoveNextControl = True
        Me.cbTipoProducto.Location = New System.Drawing.Point(424, 370)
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
        Me.cbTipoProducto.Size = New System.Drawing.Size(158, 22)
        Me.cbTipoProducto.TabIndex = 232
        Me.cbTipoProducto.Visible = False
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
        Me.chNoKardex.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chNoKardex.Properties.ValueChecked = "S"
        Me.chNoKardex.Properties.ValueUnchecked = "N"
        Me.chNoKardex.Size = New System.Drawing.Size(221, 37)
        Me.chNoKardex.TabIndex = 235
        Me.chNoKardex.Visible = False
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
        Me.chInafecto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chInafecto.Properties.ValueChecked = "S"
        Me.chInafecto.Properties.ValueUnchecked = "N"
        Me.chInafecto.Size = New System.Drawing.Size(162, 22)
        Me.chInafecto.TabIndex = 236
        Me.chInafecto.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(15, 36)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl10.TabIndex = 240
        Me.LabelControl10.Text = "Descripción :"
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(95, 61)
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
        Me.LabelControl3.Location = New System.Drawing.Point(28, 64)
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
        Me.chEstado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chEstado.Properties.ValueChecked = "01"
        Me.chEstado.Properties.ValueUnchecked = "02"
        Me.chEstado.Size = New System.Drawing.Size(62, 22)
        Me.chEstado.TabIndex = 237
        Me.chEstado.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(457, 64)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl2.TabIndex = 241
        Me.LabelControl2.Text = "Unidad Mínima :"
        '
        'cbSubLinea
        '
        Me.cbSubLinea.EnterMoveNextControl = True
        Me.cbSubLinea.Location = New System.Drawing.Point(95, 109)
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
        Me.LabelControl7.Location = New System.Drawing.Point(17, 112)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl7.TabIndex = 244
        Me.LabelControl7.Text = "Sub - Linea :"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.EnterMoveNextControl = True
        Me.cbUnidadMedida.Location = New System.Drawing.Point(554, 61)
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
        Me.cbUnidadMedida.Size = New System.Drawing.Size(262, 22)
        Me.cbUnidadMedida.TabIndex = 227
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(52, 86)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl6.TabIndex = 243
        Me.LabelControl6.Text = "Linea :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(95, 85)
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
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnEliminaCaracteristica)
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(833, 285)
        Me.XtraTabPage2.Text = "CARACTERISTICAS"
        '
        'btnEliminaCaracteristica
        '
        Me.btnEliminaCaracteristica.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminaCaracteristica.Appearance.Options.UseFont = True
        Me.btnEliminaCaracteristica.Image = My.Resources.Resources.delete2
        Me.btnEliminaCaracteristica.Location = New System.Drawing.Point(8, 258)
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
        Me.GridControl1.Size = New System.Drawing.Size(818, 199)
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
        Me.PanelControl1.Size = New System.Drawing.Size(818, 33)
        Me.PanelControl1.TabIndex = 1
        '
        'btnAgregarCaracteristica
        '
        Me.btnAgregarCaracteristica.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregarCaracteristica.Appearance.Options.UseFont = True
        Me.btnAgregarCaracteristica.Image = My.Resources.Resources.accept
        Me.btnAgregarCaracteristica.Location = New System.Drawing.Point(703, 5)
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
        Me.LabelControl13.Location = New System.Drawing.Point(382, 8)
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
        Me.cboItemsCaracteristicas.Location = New System.Drawing.Point(415, 5)
        Me.cboItemsCaracteristicas.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboItemsCaracteristicas.Mostrar_Codigo = False
        Me.cboItemsCaracteristicas.Name = "cboItemsCaracteristicas"
        Me.cboItemsCaracteristicas.Siguiente_Control = True
        Me.cboItemsCaracteristicas.Size = New System.Drawing.Size(266, 22)
        Me.cboItemsCaracteristicas.TabIndex = 1
        Me.cboItemsCaracteristicas.Tabla = Nothing
        Me.cboItemsCaracteristicas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Item_por_Identificador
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
        Me.cboCaracteristicas.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboCaracteristicas.Mostrar_Codigo = False
        Me.cboCaracteristicas.Name = "cboCaracteristicas"
        Me.cboCaracteristicas.Siguiente_Control = True
        Me.cboCaracteristicas.Size = New System.Drawing.Size(267, 22)
        Me.cboCaracteristicas.TabIndex = 0
        Me.cboCaracteristicas.Tabla = Nothing
        Me.cboCaracteristicas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Caracteristicas
        Me.cboCaracteristicas.VerRegistro = False
        '
        'cboTipoProducto
        '
        Me.cboTipoProducto.EnterMoveNextControl = True
        Me.cboTipoProducto.Location = New System.Drawing.Point(554, 85)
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
        Me.cboTipoProducto.Size = New System.Drawing.Size(262, 22)
        Me.cboTipoProducto.TabIndex = 319
        '
        'ProductoTerminadoPlumasEdit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(844, 377)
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
        Me.Name = "ProductoTerminadoPlumasEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Producto"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbreviadoSublinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.rgAplicaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenerico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMaquinaria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlanificacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cboTipoProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
