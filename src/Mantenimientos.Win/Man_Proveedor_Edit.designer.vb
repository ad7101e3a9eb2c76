Partial Class Man_Proveedor_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Proveedor_Edit))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem()
        Me.btnPerNatural = New DevExpress.XtraBars.BarCheckItem()
        Me.btnPerJuridica = New DevExpress.XtraBars.BarCheckItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.txtApePaterno = New DevExpress.XtraEditors.TextEdit()
        Me.lbApePaterno = New DevExpress.XtraEditors.LabelControl()
        Me.txtApeMaterno = New DevExpress.XtraEditors.TextEdit()
        Me.lbApeMaterno = New DevExpress.XtraEditors.LabelControl()
        Me.lbNombre = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipoDoc = New DevExpress.XtraEditors.LabelControl()
        Me.lblNroDoc = New DevExpress.XtraEditors.LabelControl()
        Me.txtNroDoc = New DevExpress.XtraEditors.TextEdit()
        Me.lbRazonSocial = New DevExpress.XtraEditors.LabelControl()
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit()
        Me.cbTipoDoc = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.chActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.chProveedoresVarios = New DevExpress.XtraEditors.CheckEdit()
        Me.rgExtranjero = New DevExpress.XtraEditors.RadioGroup()
        Me.lbPais = New DevExpress.XtraEditors.LabelControl()
        Me.busPais = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnBuscarRuc = New DevExpress.XtraEditors.SimpleButton()
        Me.rgFrecuencia = New DevExpress.XtraEditors.RadioGroup()
        Me.txtMiniCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFormaPago = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txt_Cont = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_Cont = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkFlagCompras = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcBancos = New DevExpress.XtraGrid.GridControl()
        Me.gvBancos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cb_Banco = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cb_Moneda = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txt_ctabco = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_ctabco = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ch_ctabco = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbTipoCuenta = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkComprasBanco = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.rgCalificacion = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApePaterno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApeMaterno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNroDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chProveedoresVarios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgExtranjero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.rgFrecuencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMiniCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Cont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_Cont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.gcBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_Banco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_Moneda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_ctabco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_ctabco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_ctabco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoCuenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkComprasBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.rgCalificacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbReferencia, Me.btnSalir, Me.btnGrabar, Me.btnPerNatural, Me.btnPerJuridica, Me.btnExportar, Me.btnNuevo, Me.btnEditar, Me.btnEliminar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 54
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "[F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnNuevo.Enabled = False
        Me.btnNuevo.Id = 51
        Me.btnNuevo.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.ItemAppearance.Normal.Options.UseFont = True
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "[F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEditar.Enabled = False
        Me.btnEditar.Id = 52
        Me.btnEditar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEditar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = CType(resources.GetObject("btnEditar.LargeGlyph"), System.Drawing.Image)
        Me.btnEditar.Name = "btnEditar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "[F3]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Enabled = False
        Me.btnEliminar.Id = 53
        Me.btnEliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "[F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Enabled = False
        Me.btnExportar.Id = 50
        Me.btnExportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbReferencia, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPerNatural), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPerJuridica)})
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
        Me.lbReferencia.Caption = "Proveedor"
        Me.lbReferencia.Glyph = CType(resources.GetObject("lbReferencia.Glyph"), System.Drawing.Image)
        Me.lbReferencia.Id = 19
        Me.lbReferencia.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReferencia.ItemAppearance.Normal.Options.UseFont = True
        Me.lbReferencia.Name = "lbReferencia"
        Me.lbReferencia.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'btnPerNatural
        '
        Me.btnPerNatural.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnPerNatural.Caption = "Per. Natural"
        Me.btnPerNatural.Id = 48
        Me.btnPerNatural.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPerNatural.ItemAppearance.Normal.Options.UseFont = True
        Me.btnPerNatural.Name = "btnPerNatural"
        '
        'btnPerJuridica
        '
        Me.btnPerJuridica.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnPerJuridica.BindableChecked = True
        Me.btnPerJuridica.Caption = "Per. Juridica"
        Me.btnPerJuridica.Checked = True
        Me.btnPerJuridica.Id = 49
        Me.btnPerJuridica.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPerJuridica.ItemAppearance.Normal.Options.UseFont = True
        Me.btnPerJuridica.Name = "btnPerJuridica"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(780, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 338)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(780, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 308)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(780, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 308)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.small_el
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
        'txtApePaterno
        '
        Me.txtApePaterno.EditValue = ""
        Me.txtApePaterno.EnterMoveNextControl = True
        Me.txtApePaterno.Location = New System.Drawing.Point(122, 70)
        Me.txtApePaterno.Name = "txtApePaterno"
        Me.txtApePaterno.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApePaterno.Properties.Appearance.Options.UseFont = True
        Me.txtApePaterno.Properties.Appearance.Options.UseTextOptions = True
        Me.txtApePaterno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtApePaterno.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApePaterno.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtApePaterno.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtApePaterno.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtApePaterno.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtApePaterno.Properties.LookAndFeel.SkinName = "Black"
        Me.txtApePaterno.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtApePaterno.Properties.MaxLength = 50
        Me.txtApePaterno.Size = New System.Drawing.Size(200, 22)
        Me.txtApePaterno.TabIndex = 2
        Me.txtApePaterno.Visible = False
        '
        'lbApePaterno
        '
        Me.lbApePaterno.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbApePaterno.Location = New System.Drawing.Point(122, 51)
        Me.lbApePaterno.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbApePaterno.Name = "lbApePaterno"
        Me.lbApePaterno.Size = New System.Drawing.Size(103, 16)
        Me.lbApePaterno.TabIndex = 98
        Me.lbApePaterno.Text = "Apellido Paterno :"
        Me.lbApePaterno.Visible = False
        '
        'txtApeMaterno
        '
        Me.txtApeMaterno.EditValue = ""
        Me.txtApeMaterno.EnterMoveNextControl = True
        Me.txtApeMaterno.Location = New System.Drawing.Point(328, 70)
        Me.txtApeMaterno.Name = "txtApeMaterno"
        Me.txtApeMaterno.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApeMaterno.Properties.Appearance.Options.UseFont = True
        Me.txtApeMaterno.Properties.Appearance.Options.UseTextOptions = True
        Me.txtApeMaterno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtApeMaterno.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApeMaterno.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtApeMaterno.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtApeMaterno.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtApeMaterno.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtApeMaterno.Properties.LookAndFeel.SkinName = "Black"
        Me.txtApeMaterno.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtApeMaterno.Properties.MaxLength = 50
        Me.txtApeMaterno.Size = New System.Drawing.Size(200, 22)
        Me.txtApeMaterno.TabIndex = 3
        Me.txtApeMaterno.Visible = False
        '
        'lbApeMaterno
        '
        Me.lbApeMaterno.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbApeMaterno.Location = New System.Drawing.Point(328, 51)
        Me.lbApeMaterno.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbApeMaterno.Name = "lbApeMaterno"
        Me.lbApeMaterno.Size = New System.Drawing.Size(105, 16)
        Me.lbApeMaterno.TabIndex = 100
        Me.lbApeMaterno.Text = "Apellido Materno :"
        Me.lbApeMaterno.Visible = False
        '
        'lbNombre
        '
        Me.lbNombre.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNombre.Location = New System.Drawing.Point(534, 51)
        Me.lbNombre.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbNombre.Name = "lbNombre"
        Me.lbNombre.Size = New System.Drawing.Size(60, 16)
        Me.lbNombre.TabIndex = 102
        Me.lbNombre.Text = "Nombres :"
        Me.lbNombre.Visible = False
        '
        'txtNombre
        '
        Me.txtNombre.EditValue = ""
        Me.txtNombre.EnterMoveNextControl = True
        Me.txtNombre.Location = New System.Drawing.Point(534, 70)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Properties.Appearance.Options.UseFont = True
        Me.txtNombre.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNombre.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombre.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNombre.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNombre.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombre.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNombre.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNombre.Properties.MaxLength = 50
        Me.txtNombre.Size = New System.Drawing.Size(230, 22)
        Me.txtNombre.TabIndex = 4
        Me.txtNombre.Visible = False
        '
        'lblTipoDoc
        '
        Me.lblTipoDoc.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoDoc.Location = New System.Drawing.Point(72, 20)
        Me.lblTipoDoc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTipoDoc.Name = "lblTipoDoc"
        Me.lblTipoDoc.Size = New System.Drawing.Size(46, 16)
        Me.lblTipoDoc.TabIndex = 103
        Me.lblTipoDoc.Text = "T. Doc :"
        '
        'lblNroDoc
        '
        Me.lblNroDoc.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNroDoc.Location = New System.Drawing.Point(268, 20)
        Me.lblNroDoc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblNroDoc.Name = "lblNroDoc"
        Me.lblNroDoc.Size = New System.Drawing.Size(53, 16)
        Me.lblNroDoc.TabIndex = 104
        Me.lblNroDoc.Text = "Nº Doc. :"
        '
        'txtNroDoc
        '
        Me.txtNroDoc.EditValue = ""
        Me.txtNroDoc.EnterMoveNextControl = True
        Me.txtNroDoc.Location = New System.Drawing.Point(328, 17)
        Me.txtNroDoc.Name = "txtNroDoc"
        Me.txtNroDoc.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNroDoc.Properties.Appearance.Options.UseFont = True
        Me.txtNroDoc.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNroDoc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNroDoc.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNroDoc.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNroDoc.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNroDoc.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNroDoc.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNroDoc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNroDoc.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNroDoc.Properties.MaxLength = 20
        Me.txtNroDoc.Size = New System.Drawing.Size(130, 22)
        Me.txtNroDoc.TabIndex = 1
        '
        'lbRazonSocial
        '
        Me.lbRazonSocial.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRazonSocial.Location = New System.Drawing.Point(34, 73)
        Me.lbRazonSocial.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbRazonSocial.Name = "lbRazonSocial"
        Me.lbRazonSocial.Size = New System.Drawing.Size(85, 16)
        Me.lbRazonSocial.TabIndex = 106
        Me.lbRazonSocial.Text = "Razon Social :"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.EditValue = ""
        Me.txtRazonSocial.EnterMoveNextControl = True
        Me.txtRazonSocial.Location = New System.Drawing.Point(122, 70)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRazonSocial.Properties.Appearance.Options.UseFont = True
        Me.txtRazonSocial.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRazonSocial.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtRazonSocial.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRazonSocial.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtRazonSocial.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRazonSocial.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtRazonSocial.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRazonSocial.Properties.LookAndFeel.SkinName = "Black"
        Me.txtRazonSocial.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRazonSocial.Properties.MaxLength = 150
        Me.txtRazonSocial.Size = New System.Drawing.Size(642, 22)
        Me.txtRazonSocial.TabIndex = 5
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.EnterMoveNextControl = True
        Me.cbTipoDoc.Location = New System.Drawing.Point(122, 17)
        Me.cbTipoDoc.Name = "cbTipoDoc"
        Me.cbTipoDoc.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDoc.Properties.Appearance.Options.UseFont = True
        Me.cbTipoDoc.Properties.Appearance.Options.UseTextOptions = True
        Me.cbTipoDoc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTipoDoc.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDoc.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbTipoDoc.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbTipoDoc.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTipoDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoDoc.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_identidad", "tipo_identidad", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("identidad", "identidad")})
        Me.cbTipoDoc.Properties.DisplayMember = "identidad"
        Me.cbTipoDoc.Properties.LookAndFeel.SkinName = "Black"
        Me.cbTipoDoc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTipoDoc.Properties.NullText = ""
        Me.cbTipoDoc.Properties.ShowFooter = False
        Me.cbTipoDoc.Properties.ShowHeader = False
        Me.cbTipoDoc.Properties.ValueMember = "tipo_identidad"
        Me.cbTipoDoc.Size = New System.Drawing.Size(103, 22)
        Me.cbTipoDoc.TabIndex = 0
        '
        'txtDireccion
        '
        Me.txtDireccion.EditValue = ""
        Me.txtDireccion.EnterMoveNextControl = True
        Me.txtDireccion.Location = New System.Drawing.Point(122, 168)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccion.Properties.Appearance.Options.UseFont = True
        Me.txtDireccion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDireccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDireccion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDireccion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDireccion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDireccion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDireccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDireccion.Properties.MaxLength = 150
        Me.txtDireccion.Size = New System.Drawing.Size(642, 22)
        Me.txtDireccion.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(57, 171)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl6.TabIndex = 108
        Me.LabelControl6.Text = "Direccion :"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'chActivo
        '
        Me.chActivo.EditValue = "01"
        Me.chActivo.Location = New System.Drawing.Point(706, 255)
        Me.chActivo.Name = "chActivo"
        Me.chActivo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chActivo.Properties.Appearance.Options.UseFont = True
        Me.chActivo.Properties.Caption = "Activo"
        Me.chActivo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chActivo.Properties.LookAndFeel.SkinName = "Black"
        Me.chActivo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chActivo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chActivo.Properties.ValueChecked = "01"
        Me.chActivo.Properties.ValueUnchecked = "02"
        Me.chActivo.Size = New System.Drawing.Size(61, 22)
        Me.chActivo.TabIndex = 15
        Me.chActivo.TabStop = False
        '
        'chProveedoresVarios
        '
        Me.chProveedoresVarios.EditValue = "N"
        Me.chProveedoresVarios.Location = New System.Drawing.Point(627, 14)
        Me.chProveedoresVarios.Name = "chProveedoresVarios"
        Me.chProveedoresVarios.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chProveedoresVarios.Properties.Appearance.Options.UseFont = True
        Me.chProveedoresVarios.Properties.Caption = "Proveedores Varios"
        Me.chProveedoresVarios.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chProveedoresVarios.Properties.LookAndFeel.SkinName = "Black"
        Me.chProveedoresVarios.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chProveedoresVarios.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chProveedoresVarios.Properties.ValueChecked = "S"
        Me.chProveedoresVarios.Properties.ValueUnchecked = "N"
        Me.chProveedoresVarios.Size = New System.Drawing.Size(137, 22)
        Me.chProveedoresVarios.TabIndex = 144
        Me.chProveedoresVarios.TabStop = False
        Me.chProveedoresVarios.Visible = False
        '
        'rgExtranjero
        '
        Me.rgExtranjero.EditValue = "N"
        Me.rgExtranjero.Location = New System.Drawing.Point(122, 102)
        Me.rgExtranjero.MenuManager = Me.BarManager1
        Me.rgExtranjero.Name = "rgExtranjero"
        Me.rgExtranjero.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgExtranjero.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgExtranjero.Properties.Appearance.Options.UseBackColor = True
        Me.rgExtranjero.Properties.Appearance.Options.UseFont = True
        Me.rgExtranjero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgExtranjero.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Proveedor Nacional"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Proveedor Extranjero")})
        Me.rgExtranjero.Size = New System.Drawing.Size(510, 25)
        Me.rgExtranjero.TabIndex = 6
        Me.rgExtranjero.TabStop = False
        '
        'lbPais
        '
        Me.lbPais.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPais.Location = New System.Drawing.Point(557, 107)
        Me.lbPais.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbPais.Name = "lbPais"
        Me.lbPais.Size = New System.Drawing.Size(34, 16)
        Me.lbPais.TabIndex = 152
        Me.lbPais.Text = "Pais :"
        Me.lbPais.Visible = False
        '
        'busPais
        '
        Me.busPais.ActivaLimpiarSinBusqueda = False
        Me.busPais.Agregar = False
        Me.busPais.CargarTodo = True
        Me.busPais.Codigo = Nothing
        Me.busPais.Descripcion = Nothing
        Me.busPais.Editar = False
        Me.busPais.Filtro = Nothing
        Me.busPais.Flag_Masivo = False
        Me.busPais.Flag_Sede_Central = False
        Me.busPais.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busPais.Location = New System.Drawing.Point(594, 104)
        Me.busPais.Modulo = TelviZo.BusinessEntities.General.eModulo.Transacciones_Almacen
        Me.busPais.Mostrar_Codigo = False
        Me.busPais.Name = "busPais"
        Me.busPais.Siguiente_Control = True
        Me.busPais.Size = New System.Drawing.Size(170, 22)
        Me.busPais.TabIndex = 7
        Me.busPais.Tabla = Nothing
        Me.busPais.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Busqueda_Datos
        Me.busPais.VerRegistro = False
        Me.busPais.Visible = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(780, 308)
        Me.XtraTabControl1.TabIndex = 162
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.btnBuscarRuc)
        Me.XtraTabPage1.Controls.Add(Me.rgFrecuencia)
        Me.XtraTabPage1.Controls.Add(Me.txtMiniCodigo)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.cboFormaPago)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.txtNombreComercial)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.txtRazonSocial)
        Me.XtraTabPage1.Controls.Add(Me.cbTipoDoc)
        Me.XtraTabPage1.Controls.Add(Me.busPais)
        Me.XtraTabPage1.Controls.Add(Me.chActivo)
        Me.XtraTabPage1.Controls.Add(Me.lbApeMaterno)
        Me.XtraTabPage1.Controls.Add(Me.txtApeMaterno)
        Me.XtraTabPage1.Controls.Add(Me.txtNombre)
        Me.XtraTabPage1.Controls.Add(Me.lbApePaterno)
        Me.XtraTabPage1.Controls.Add(Me.lbPais)
        Me.XtraTabPage1.Controls.Add(Me.lbNombre)
        Me.XtraTabPage1.Controls.Add(Me.rgExtranjero)
        Me.XtraTabPage1.Controls.Add(Me.lblTipoDoc)
        Me.XtraTabPage1.Controls.Add(Me.chProveedoresVarios)
        Me.XtraTabPage1.Controls.Add(Me.txtApePaterno)
        Me.XtraTabPage1.Controls.Add(Me.lblNroDoc)
        Me.XtraTabPage1.Controls.Add(Me.txtDireccion)
        Me.XtraTabPage1.Controls.Add(Me.lbRazonSocial)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.txtNroDoc)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(775, 279)
        Me.XtraTabPage1.Text = "General"
        '
        'btnBuscarRuc
        '
        Me.btnBuscarRuc.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.btnBuscarRuc.Appearance.Options.UseFont = True
        Me.btnBuscarRuc.Image = My.Resources.Resources.Logotipo_SUNAT_png_11
        Me.btnBuscarRuc.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscarRuc.Location = New System.Drawing.Point(464, 12)
        Me.btnBuscarRuc.Name = "btnBuscarRuc"
        Me.btnBuscarRuc.Size = New System.Drawing.Size(127, 33)
        Me.btnBuscarRuc.TabIndex = 166
        Me.btnBuscarRuc.Text = "Buscar en Sunat"
        '
        'rgFrecuencia
        '
        Me.rgFrecuencia.Location = New System.Drawing.Point(422, 225)
        Me.rgFrecuencia.MenuManager = Me.BarManager1
        Me.rgFrecuencia.Name = "rgFrecuencia"
        Me.rgFrecuencia.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFrecuencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.rgFrecuencia.Properties.Appearance.Options.UseBackColor = True
        Me.rgFrecuencia.Properties.Appearance.Options.UseFont = True
        Me.rgFrecuencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFrecuencia.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Eventual"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Frecuente")})
        Me.rgFrecuencia.Size = New System.Drawing.Size(259, 23)
        Me.rgFrecuencia.TabIndex = 165
        '
        'txtMiniCodigo
        '
        Me.txtMiniCodigo.EditValue = ""
        Me.txtMiniCodigo.EnterMoveNextControl = True
        Me.txtMiniCodigo.Location = New System.Drawing.Point(122, 225)
        Me.txtMiniCodigo.Name = "txtMiniCodigo"
        Me.txtMiniCodigo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMiniCodigo.Properties.Appearance.Options.UseFont = True
        Me.txtMiniCodigo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMiniCodigo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtMiniCodigo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMiniCodigo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtMiniCodigo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtMiniCodigo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtMiniCodigo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMiniCodigo.Properties.LookAndFeel.SkinName = "Black"
        Me.txtMiniCodigo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMiniCodigo.Properties.MaxLength = 80
        Me.txtMiniCodigo.Size = New System.Drawing.Size(272, 22)
        Me.txtMiniCodigo.TabIndex = 163
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(44, 228)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl3.TabIndex = 164
        Me.LabelControl3.Text = "Mini Código :"
        '
        'cboFormaPago
        '
        Me.cboFormaPago.ActivaLimpiarSinBusqueda = False
        Me.cboFormaPago.Agregar = False
        Me.cboFormaPago.CargarTodo = True
        Me.cboFormaPago.Codigo = Nothing
        Me.cboFormaPago.Descripcion = Nothing
        Me.cboFormaPago.Editar = False
        Me.cboFormaPago.Filtro = Nothing
        Me.cboFormaPago.Flag_Masivo = False
        Me.cboFormaPago.Flag_Sede_Central = False
        Me.cboFormaPago.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboFormaPago.Location = New System.Drawing.Point(122, 197)
        Me.cboFormaPago.Modulo = TelviZo.BusinessEntities.General.eModulo.Transacciones_Almacen
        Me.cboFormaPago.Mostrar_Codigo = False
        Me.cboFormaPago.Name = "cboFormaPago"
        Me.cboFormaPago.Siguiente_Control = True
        Me.cboFormaPago.Size = New System.Drawing.Size(409, 22)
        Me.cboFormaPago.TabIndex = 162
        Me.cboFormaPago.Tabla = Nothing
        Me.cboFormaPago.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Forma_Pago
        Me.cboFormaPago.VerRegistro = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(45, 201)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 15)
        Me.LabelControl2.TabIndex = 161
        Me.LabelControl2.Text = "Forma Pago :"
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.EditValue = ""
        Me.txtNombreComercial.EnterMoveNextControl = True
        Me.txtNombreComercial.Location = New System.Drawing.Point(122, 136)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreComercial.Properties.Appearance.Options.UseFont = True
        Me.txtNombreComercial.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNombreComercial.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombreComercial.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreComercial.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNombreComercial.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNombreComercial.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombreComercial.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreComercial.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNombreComercial.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNombreComercial.Properties.MaxLength = 100
        Me.txtNombreComercial.Size = New System.Drawing.Size(409, 22)
        Me.txtNombreComercial.TabIndex = 8
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(4, 139)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl1.TabIndex = 159
        Me.LabelControl1.Text = "Nombre Comercial :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(775, 279)
        Me.XtraTabPage2.Text = "Contactos"
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.LookAndFeel.SkinName = "Black"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check_Cont, Me.txt_Cont, Me.chkFlagCompras})
        Me.GridControl1.Size = New System.Drawing.Size(775, 279)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn5, Me.GridColumn6, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn4, Me.GridColumn7, Me.GridColumn19})
        Me.GridView1.FixedLineWidth = 1
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupFormat = "{2}  {1}"
        Me.GridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "secuencia"
        Me.GridColumn1.FieldName = "secuencia"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Width = 68
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Contacto"
        Me.GridColumn2.ColumnEdit = Me.txt_Cont
        Me.GridColumn2.FieldName = "contacto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 63
        '
        'txt_Cont
        '
        Me.txt_Cont.AutoHeight = False
        Me.txt_Cont.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Cont.Name = "txt_Cont"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "E-Mail"
        Me.GridColumn3.ColumnEdit = Me.txt_Cont
        Me.GridColumn3.FieldName = "email1"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 46
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Telefono"
        Me.GridColumn5.ColumnEdit = Me.txt_Cont
        Me.GridColumn5.FieldName = "telefono"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 61
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Celular"
        Me.GridColumn6.ColumnEdit = Me.txt_Cont
        Me.GridColumn6.FieldName = "celular"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 51
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Direccion"
        Me.GridColumn8.ColumnEdit = Me.txt_Cont
        Me.GridColumn8.FieldName = "direccion"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn8.Width = 64
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Cargo"
        Me.GridColumn9.ColumnEdit = Me.txt_Cont
        Me.GridColumn9.FieldName = "cargo"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 45
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Nextel"
        Me.GridColumn10.ColumnEdit = Me.txt_Cont
        Me.GridColumn10.FieldName = "nextel"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 4
        Me.GridColumn10.Width = 48
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Activo"
        Me.GridColumn11.ColumnEdit = Me.check_Cont
        Me.GridColumn11.FieldName = "codigo_estado"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 8
        Me.GridColumn11.Width = 48
        '
        'check_Cont
        '
        Me.check_Cont.AutoHeight = False
        Me.check_Cont.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check_Cont.Name = "check_Cont"
        Me.check_Cont.ValueChecked = "01"
        Me.check_Cont.ValueUnchecked = "02"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "email2"
        Me.GridColumn4.FieldName = "email2"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Width = 50
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "telefono2"
        Me.GridColumn7.FieldName = "telefono2"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Width = 66
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Compras"
        Me.GridColumn19.ColumnEdit = Me.chkFlagCompras
        Me.GridColumn19.FieldName = "flag_compras"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 7
        '
        'chkFlagCompras
        '
        Me.chkFlagCompras.AutoHeight = False
        Me.chkFlagCompras.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagCompras.Name = "chkFlagCompras"
        Me.chkFlagCompras.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkFlagCompras.ValueChecked = "S"
        Me.chkFlagCompras.ValueUnchecked = "N"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage3.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage3.Controls.Add(Me.gcBancos)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(775, 279)
        Me.XtraTabPage3.Text = "Cuentas"
        '
        'gcBancos
        '
        Me.gcBancos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcBancos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBancos.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcBancos.Location = New System.Drawing.Point(0, 0)
        Me.gcBancos.LookAndFeel.SkinName = "Black"
        Me.gcBancos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcBancos.MainView = Me.gvBancos
        Me.gcBancos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcBancos.Name = "gcBancos"
        Me.gcBancos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check_ctabco, Me.txt_ctabco, Me.cb_Banco, Me.cb_Moneda, Me.ch_ctabco, Me.cbTipoCuenta, Me.chkComprasBanco})
        Me.gcBancos.Size = New System.Drawing.Size(775, 279)
        Me.gcBancos.TabIndex = 4
        Me.gcBancos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBancos})
        '
        'gvBancos
        '
        Me.gvBancos.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvBancos.Appearance.FooterPanel.Options.UseFont = True
        Me.gvBancos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvBancos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvBancos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvBancos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvBancos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23})
        Me.gvBancos.FixedLineWidth = 1
        Me.gvBancos.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvBancos.GridControl = Me.gcBancos
        Me.gvBancos.GroupFormat = "{2}  {1}"
        Me.gvBancos.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvBancos.Name = "gvBancos"
        Me.gvBancos.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvBancos.OptionsPrint.AutoWidth = False
        Me.gvBancos.OptionsPrint.PrintDetails = True
        Me.gvBancos.OptionsPrint.PrintFilterInfo = True
        Me.gvBancos.OptionsSelection.MultiSelect = True
        Me.gvBancos.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvBancos.OptionsView.ColumnAutoWidth = False
        Me.gvBancos.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvBancos.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvBancos.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvBancos.OptionsView.ShowGroupPanel = False
        Me.gvBancos.PaintStyleName = "Skin"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "secuencia"
        Me.GridColumn12.FieldName = "secuencia"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Width = 68
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Banco"
        Me.GridColumn13.ColumnEdit = Me.cb_Banco
        Me.GridColumn13.FieldName = "codigo_banco"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        Me.GridColumn13.Width = 46
        '
        'cb_Banco
        '
        Me.cb_Banco.AutoHeight = False
        Me.cb_Banco.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cb_Banco.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cb_Banco.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_banco", "codigo_banco", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("caja_banco", "caja_banco")})
        Me.cb_Banco.DisplayMember = "caja_banco"
        Me.cb_Banco.Name = "cb_Banco"
        Me.cb_Banco.NullText = ""
        Me.cb_Banco.ShowFooter = False
        Me.cb_Banco.ShowHeader = False
        Me.cb_Banco.ShowLines = False
        Me.cb_Banco.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cb_Banco.ValueMember = "codigo_banco"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Moneda"
        Me.GridColumn14.ColumnEdit = Me.cb_Moneda
        Me.GridColumn14.FieldName = "codigo_moneda"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn14.Width = 57
        '
        'cb_Moneda
        '
        Me.cb_Moneda.AutoHeight = False
        Me.cb_Moneda.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cb_Moneda.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cb_Moneda.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
        Me.cb_Moneda.DisplayMember = "moneda"
        Me.cb_Moneda.Name = "cb_Moneda"
        Me.cb_Moneda.NullText = ""
        Me.cb_Moneda.ShowFooter = False
        Me.cb_Moneda.ShowHeader = False
        Me.cb_Moneda.ShowLines = False
        Me.cb_Moneda.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cb_Moneda.ValueMember = "codigo_moneda"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Cuenta"
        Me.GridColumn15.ColumnEdit = Me.txt_ctabco
        Me.GridColumn15.FieldName = "numero_cuenta"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        Me.GridColumn15.Width = 52
        '
        'txt_ctabco
        '
        Me.txt_ctabco.AutoHeight = False
        Me.txt_ctabco.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_ctabco.Name = "txt_ctabco"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Activo"
        Me.GridColumn16.ColumnEdit = Me.check_ctabco
        Me.GridColumn16.FieldName = "codigo_estado"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 9
        Me.GridColumn16.Width = 48
        '
        'check_ctabco
        '
        Me.check_ctabco.AutoHeight = False
        Me.check_ctabco.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check_ctabco.Name = "check_ctabco"
        Me.check_ctabco.ValueChecked = "01"
        Me.check_ctabco.ValueUnchecked = "02"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Detracción"
        Me.GridColumn17.ColumnEdit = Me.ch_ctabco
        Me.GridColumn17.FieldName = "flag_detraccion"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn17.Width = 73
        '
        'ch_ctabco
        '
        Me.ch_ctabco.AutoHeight = False
        Me.ch_ctabco.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch_ctabco.Name = "ch_ctabco"
        Me.ch_ctabco.ValueChecked = "S"
        Me.ch_ctabco.ValueUnchecked = "N"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "T. Cuenta"
        Me.GridColumn18.ColumnEdit = Me.cbTipoCuenta
        Me.GridColumn18.FieldName = "tipo_cuenta"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        Me.GridColumn18.Width = 65
        '
        'cbTipoCuenta
        '
        Me.cbTipoCuenta.AutoHeight = False
        Me.cbTipoCuenta.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbTipoCuenta.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoCuenta.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_cuenta", "tipo_cuenta", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion")})
        Me.cbTipoCuenta.DisplayMember = "descripcion"
        Me.cbTipoCuenta.Name = "cbTipoCuenta"
        Me.cbTipoCuenta.NullText = ""
        Me.cbTipoCuenta.ShowFooter = False
        Me.cbTipoCuenta.ShowHeader = False
        Me.cbTipoCuenta.ShowLines = False
        Me.cbTipoCuenta.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbTipoCuenta.ValueMember = "tipo_cuenta"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Compras"
        Me.GridColumn20.ColumnEdit = Me.chkComprasBanco
        Me.GridColumn20.FieldName = "flag_compras"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 7
        '
        'chkComprasBanco
        '
        Me.chkComprasBanco.AutoHeight = False
        Me.chkComprasBanco.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkComprasBanco.Name = "chkComprasBanco"
        Me.chkComprasBanco.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkComprasBanco.ValueChecked = "S"
        Me.chkComprasBanco.ValueUnchecked = "N"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "CCI"
        Me.GridColumn21.FieldName = "cci"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 2
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "CTS"
        Me.GridColumn22.ColumnEdit = Me.chkComprasBanco
        Me.GridColumn22.FieldName = "flag_cts"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 8
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Proveedor"
        Me.GridColumn23.ColumnEdit = Me.chkComprasBanco
        Me.GridColumn23.FieldName = "flag_proveedores"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 6
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage4.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage4.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage4.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage4.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage4.Controls.Add(Me.rgCalificacion)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(775, 279)
        Me.XtraTabPage4.Text = "Clasificación"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl5.Location = New System.Drawing.Point(31, 155)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(83, 17)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "ZONA ROJA"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(21, 27)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(93, 17)
        Me.LabelControl4.TabIndex = 16
        Me.LabelControl4.Text = "ZONA VERDE"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Red
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl13.Location = New System.Drawing.Point(263, 214)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(371, 22)
        Me.LabelControl13.TabIndex = 15
        Me.LabelControl13.Text = " DESCALIFICADO, DOLO, FRAUDE O SANCIONADO POR EL GOBIERNO"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl14.Location = New System.Drawing.Point(263, 175)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(226, 16)
        Me.LabelControl14.TabIndex = 14
        Me.LabelControl14.Text = " CAJAS CHICAS RENDICIONES"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.YellowGreen
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.Location = New System.Drawing.Point(263, 88)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(226, 18)
        Me.LabelControl11.TabIndex = 13
        Me.LabelControl11.Text = " BIENES, INSUMOS Y OTROS PUNTUALES"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.Location = New System.Drawing.Point(263, 130)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(226, 19)
        Me.LabelControl12.TabIndex = 12
        Me.LabelControl12.Text = " CALIFICA CON RIESGO NO ADELANTOS"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.Location = New System.Drawing.Point(263, 42)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(289, 21)
        Me.LabelControl10.TabIndex = 11
        Me.LabelControl10.Text = " SERVICIOS, CRÍTICOS, FRECUENTES, LICITACIONES"
        '
        'rgCalificacion
        '
        Me.rgCalificacion.EditValue = CType(1, Short)
        Me.rgCalificacion.Location = New System.Drawing.Point(96, 27)
        Me.rgCalificacion.MenuManager = Me.BarManager1
        Me.rgCalificacion.Name = "rgCalificacion"
        Me.rgCalificacion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgCalificacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.rgCalificacion.Properties.Appearance.Options.UseBackColor = True
        Me.rgCalificacion.Properties.Appearance.Options.UseFont = True
        Me.rgCalificacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgCalificacion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "A3 - APTO DESTACADO"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "A2 - APTO NORMAL"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "A1 - APTO OBSERVADO"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "NAP - NO APTO"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "INHAB - INHABILITADO")})
        Me.rgCalificacion.Size = New System.Drawing.Size(161, 225)
        Me.rgCalificacion.TabIndex = 10
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.GridControl1
        '
        'XtraGridBlending2
        '
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending2.GridControl = Me.gcBancos
        '
        'Man_Proveedor_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(780, 372)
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
        Me.Name = "Man_Proveedor_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Proveedor"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApePaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApeMaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNroDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chProveedoresVarios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgExtranjero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.rgFrecuencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMiniCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Cont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_Cont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagCompras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.gcBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cb_Banco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cb_Moneda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_ctabco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_ctabco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ch_ctabco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoCuenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkComprasBanco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.rgCalificacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
