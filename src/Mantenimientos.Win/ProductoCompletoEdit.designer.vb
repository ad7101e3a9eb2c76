Partial Public Class ProductoCompletoEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductoCompletoEdit))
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
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.txtProducto = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkGenerico = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMaquinaria = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPlanificacion = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtProducto2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodBarras = New DevExpress.XtraEditors.TextEdit()
        Me.cbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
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
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtToleranciaIngreso = New DevExpress.XtraEditors.TextEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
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
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtToleranciaIngreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Top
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
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'txtCodigo
        '
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.EnterMoveNextControl = True
        Me.txtCodigo.Location = New System.Drawing.Point(153, 10)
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
        Me.txtCodigo.TabIndex = 224
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el Codigo del Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtCodigo, ConditionValidationRule1)
        '
        'txtProducto
        '
        Me.txtProducto.EditValue = ""
        Me.txtProducto.EnterMoveNextControl = True
        Me.txtProducto.Location = New System.Drawing.Point(153, 38)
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
        Me.txtProducto.Size = New System.Drawing.Size(440, 22)
        Me.txtProducto.TabIndex = 225
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtProducto, ConditionValidationRule2)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(961, 462)
        Me.XtraTabControl1.TabIndex = 228
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.chkGenerico)
        Me.XtraTabPage1.Controls.Add(Me.chkMaquinaria)
        Me.XtraTabPage1.Controls.Add(Me.chkPlanificacion)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.txtProducto2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.txtCodBarras)
        Me.XtraTabPage1.Controls.Add(Me.cbMarca)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtCodCompra)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.chPercepcion)
        Me.XtraTabPage1.Controls.Add(Me.cbTipoProducto)
        Me.XtraTabPage1.Controls.Add(Me.chNoKardex)
        Me.XtraTabPage1.Controls.Add(Me.txtCodigo)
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
        Me.XtraTabPage1.Size = New System.Drawing.Size(956, 435)
        Me.XtraTabPage1.Text = "DATOS GENERALES"
        '
        'chkGenerico
        '
        Me.chkGenerico.EditValue = "N"
        Me.chkGenerico.Location = New System.Drawing.Point(151, 333)
        Me.chkGenerico.Name = "chkGenerico"
        Me.chkGenerico.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGenerico.Properties.Appearance.Options.UseFont = True
        Me.chkGenerico.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGenerico.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkGenerico.Properties.Caption = "Generico"
        Me.chkGenerico.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chkGenerico.Properties.LookAndFeel.SkinName = "Black"
        Me.chkGenerico.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkGenerico.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGenerico.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkGenerico.Properties.ValueChecked = "S"
        Me.chkGenerico.Properties.ValueUnchecked = "N"
        Me.chkGenerico.Size = New System.Drawing.Size(162, 22)
        Me.chkGenerico.TabIndex = 253
        '
        'chkMaquinaria
        '
        Me.chkMaquinaria.EditValue = "N"
        Me.chkMaquinaria.Location = New System.Drawing.Point(332, 370)
        Me.chkMaquinaria.MenuManager = Me.BarManager1
        Me.chkMaquinaria.Name = "chkMaquinaria"
        Me.chkMaquinaria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkMaquinaria.Properties.Appearance.Options.UseFont = True
        Me.chkMaquinaria.Properties.Caption = "Requiere Maquinaria"
        Me.chkMaquinaria.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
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
        Me.chkPlanificacion.Location = New System.Drawing.Point(332, 389)
        Me.chkPlanificacion.MenuManager = Me.BarManager1
        Me.chkPlanificacion.Name = "chkPlanificacion"
        Me.chkPlanificacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkPlanificacion.Properties.Appearance.Options.UseFont = True
        Me.chkPlanificacion.Properties.Caption = "Planificación"
        Me.chkPlanificacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chkPlanificacion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkPlanificacion.Properties.ValueChecked = "S"
        Me.chkPlanificacion.Properties.ValueUnchecked = "N"
        Me.chkPlanificacion.Size = New System.Drawing.Size(110, 22)
        Me.chkPlanificacion.TabIndex = 251
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(9, 69)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl12.TabIndex = 250
        Me.LabelControl12.Text = "Desc. Complementaria :"
        '
        'txtProducto2
        '
        Me.txtProducto2.EditValue = ""
        Me.txtProducto2.EnterMoveNextControl = True
        Me.txtProducto2.Location = New System.Drawing.Point(153, 66)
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
        Me.txtProducto2.Size = New System.Drawing.Size(440, 22)
        Me.txtProducto2.TabIndex = 226
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(72, 265)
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
        Me.txtCodBarras.Location = New System.Drawing.Point(153, 262)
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
        Me.cbMarca.Location = New System.Drawing.Point(153, 206)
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
        Me.LabelControl8.Location = New System.Drawing.Point(105, 209)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl8.TabIndex = 248
        Me.LabelControl8.Text = "Marca :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(360, 293)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(164, 16)
        Me.LabelControl5.TabIndex = 247
        Me.LabelControl5.Text = "(Cod. Parte, Cod. Fabrica)"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(65, 293)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl4.TabIndex = 246
        Me.LabelControl4.Text = "Cod. Compra :"
        '
        'txtCodCompra
        '
        Me.txtCodCompra.EditValue = ""
        Me.txtCodCompra.EnterMoveNextControl = True
        Me.txtCodCompra.Location = New System.Drawing.Point(153, 290)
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
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(55, 237)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl1.TabIndex = 245
        Me.LabelControl1.Text = "Linea Contable :"
        '
        'chPercepcion
        '
        Me.chPercepcion.EditValue = "N"
        Me.chPercepcion.Location = New System.Drawing.Point(151, 389)
        Me.chPercepcion.Name = "chPercepcion"
        Me.chPercepcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chPercepcion.Properties.Appearance.Options.UseFont = True
        Me.chPercepcion.Properties.Appearance.Options.UseTextOptions = True
        Me.chPercepcion.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chPercepcion.Properties.Caption = "Afecto a Percepcion"
        Me.chPercepcion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chPercepcion.Properties.LookAndFeel.SkinName = "Black"
        Me.chPercepcion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chPercepcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chPercepcion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chPercepcion.Properties.ValueChecked = "S"
        Me.chPercepcion.Properties.ValueUnchecked = "N"
        Me.chPercepcion.Size = New System.Drawing.Size(162, 22)
        Me.chPercepcion.TabIndex = 238
        '
        'cbTipoProducto
        '
        Me.cbTipoProducto.EnterMoveNextControl = True
        Me.cbTipoProducto.Location = New System.Drawing.Point(153, 234)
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
        Me.chNoKardex.Location = New System.Drawing.Point(151, 351)
        Me.chNoKardex.Name = "chNoKardex"
        Me.chNoKardex.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chNoKardex.Properties.Appearance.Options.UseFont = True
        Me.chNoKardex.Properties.Appearance.Options.UseTextOptions = True
        Me.chNoKardex.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chNoKardex.Properties.Caption = "Este producto No Afecta inventarios (No tiene existencias)"
        Me.chNoKardex.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chNoKardex.Properties.LookAndFeel.SkinName = "Black"
        Me.chNoKardex.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chNoKardex.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chNoKardex.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chNoKardex.Properties.ValueChecked = "S"
        Me.chNoKardex.Properties.ValueUnchecked = "N"
        Me.chNoKardex.Size = New System.Drawing.Size(442, 22)
        Me.chNoKardex.TabIndex = 235
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(101, 13)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl9.TabIndex = 239
        Me.LabelControl9.Text = "Codigo :"
        '
        'chInafecto
        '
        Me.chInafecto.EditValue = "N"
        Me.chInafecto.Location = New System.Drawing.Point(151, 370)
        Me.chInafecto.Name = "chInafecto"
        Me.chInafecto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chInafecto.Properties.Appearance.Options.UseFont = True
        Me.chInafecto.Properties.Appearance.Options.UseTextOptions = True
        Me.chInafecto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chInafecto.Properties.Caption = "No afecto a impuestos"
        Me.chInafecto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chInafecto.Properties.LookAndFeel.SkinName = "Black"
        Me.chInafecto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chInafecto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chInafecto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chInafecto.Properties.ValueChecked = "S"
        Me.chInafecto.Properties.ValueUnchecked = "N"
        Me.chInafecto.Size = New System.Drawing.Size(162, 22)
        Me.chInafecto.TabIndex = 236
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(73, 41)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl10.TabIndex = 240
        Me.LabelControl10.Text = "Descripcion :"
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(153, 122)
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
        Me.LabelControl3.Location = New System.Drawing.Point(86, 125)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl3.TabIndex = 242
        Me.LabelControl3.Text = "Categoria :"
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(151, 407)
        Me.chEstado.Name = "chEstado"
        Me.chEstado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chEstado.Properties.Appearance.Options.UseFont = True
        Me.chEstado.Properties.Caption = "Activo"
        Me.chEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chEstado.Properties.LookAndFeel.SkinName = "Black"
        Me.chEstado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chEstado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chEstado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chEstado.Properties.ValueChecked = "01"
        Me.chEstado.Properties.ValueUnchecked = "02"
        Me.chEstado.Size = New System.Drawing.Size(62, 22)
        Me.chEstado.TabIndex = 237
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(55, 97)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl2.TabIndex = 241
        Me.LabelControl2.Text = "Unidad Mínima :"
        '
        'cbSubLinea
        '
        Me.cbSubLinea.EnterMoveNextControl = True
        Me.cbSubLinea.Location = New System.Drawing.Point(153, 178)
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
        Me.LabelControl7.Location = New System.Drawing.Point(75, 181)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl7.TabIndex = 244
        Me.LabelControl7.Text = "Sub - Linea :"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.EnterMoveNextControl = True
        Me.cbUnidadMedida.Location = New System.Drawing.Point(153, 94)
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
        Me.LabelControl6.Location = New System.Drawing.Point(110, 153)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl6.TabIndex = 243
        Me.LabelControl6.Text = "Linea :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(153, 150)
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
        Me.XtraTabPage2.Size = New System.Drawing.Size(956, 435)
        Me.XtraTabPage2.Text = "CARACTERISTICAS"
        '
        'btnEliminaCaracteristica
        '
        Me.btnEliminaCaracteristica.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminaCaracteristica.Appearance.Options.UseFont = True
        Me.btnEliminaCaracteristica.Image = My.Resources.Resources.delete2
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
        Me.btnAgregarCaracteristica.Image = My.Resources.Resources.accept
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
        Me.cboItemsCaracteristicas.Modulo = TelviZo.BusinessEntities.General.eModulo.Producto
        Me.cboItemsCaracteristicas.Mostrar_Codigo = False
        Me.cboItemsCaracteristicas.Name = "cboItemsCaracteristicas"
        Me.cboItemsCaracteristicas.Siguiente_Control = True
        Me.cboItemsCaracteristicas.Size = New System.Drawing.Size(300, 23)
        Me.cboItemsCaracteristicas.TabIndex = 1
        Me.cboItemsCaracteristicas.Tabla = Nothing
        Me.cboItemsCaracteristicas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PRODUCTO_ITEM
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
        Me.cboCaracteristicas.Modulo = TelviZo.BusinessEntities.General.eModulo.Producto
        Me.cboCaracteristicas.Mostrar_Codigo = False
        Me.cboCaracteristicas.Name = "cboCaracteristicas"
        Me.cboCaracteristicas.Siguiente_Control = True
        Me.cboCaracteristicas.Size = New System.Drawing.Size(300, 23)
        Me.cboCaracteristicas.TabIndex = 0
        Me.cboCaracteristicas.Tabla = Nothing
        Me.cboCaracteristicas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PRODUCTO_CARACTERISTICAS
        Me.cboCaracteristicas.VerRegistro = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(956, 435)
        Me.XtraTabPage3.Text = "PARAMETROS"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.cboProveedor)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.txtToleranciaIngreso)
        Me.GroupControl1.Location = New System.Drawing.Point(11, 15)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(427, 100)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "COMPRAS"
        '
        'cboProveedor
        '
        Me.cboProveedor.Agregar = False
        Me.cboProveedor.CargarTodo = True
        Me.cboProveedor.Codigo = Nothing
        Me.cboProveedor.Descripcion = Nothing
        Me.cboProveedor.Editar = False
        Me.cboProveedor.Filtro = "tipo_persona=2"
        Me.cboProveedor.Flag_Masivo = False
        Me.cboProveedor.Flag_Sede_Central = False
        Me.cboProveedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedor.Location = New System.Drawing.Point(114, 53)
        Me.cboProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Producto
        Me.cboProveedor.Mostrar_Codigo = False
        Me.cboProveedor.Name = "cboProveedor"
        Me.cboProveedor.Siguiente_Control = True
        Me.cboProveedor.Size = New System.Drawing.Size(300, 23)
        Me.cboProveedor.TabIndex = 260
        Me.cboProveedor.Tabla = Nothing
        Me.cboProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PROVEEDOR
        Me.cboProveedor.VerRegistro = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(46, 56)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl15.TabIndex = 241
        Me.LabelControl15.Text = "Proveedor :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Location = New System.Drawing.Point(6, 31)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(105, 16)
        Me.LabelControl16.TabIndex = 240
        Me.LabelControl16.Text = "% de Tolerancia  :"
        '
        'txtToleranciaIngreso
        '
        Me.txtToleranciaIngreso.Location = New System.Drawing.Point(114, 28)
        Me.txtToleranciaIngreso.MenuManager = Me.BarManager1
        Me.txtToleranciaIngreso.Name = "txtToleranciaIngreso"
        Me.txtToleranciaIngreso.Properties.Mask.EditMask = "p"
        Me.txtToleranciaIngreso.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtToleranciaIngreso.Size = New System.Drawing.Size(60, 20)
        Me.txtToleranciaIngreso.TabIndex = 0
        '
        'ProductoCompletoEdit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(961, 526)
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
        Me.Name = "ProductoCompletoEdit"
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
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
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
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtToleranciaIngreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
