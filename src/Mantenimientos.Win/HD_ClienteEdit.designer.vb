Partial Class HD_ClienteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HD_ClienteEdit))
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
        Me.btnUbigeo = New DevExpress.XtraBars.BarCheckItem()
        Me.btnPerJuridica = New DevExpress.XtraBars.BarCheckItem()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.xtabPrincipal = New DevExpress.XtraTab.XtraTabControl()
        Me.tabDatosGenerales = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.chClienteProveedor = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCentroCosto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.btnBuscarRuc = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoPrecio = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboListaPrecios = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboClienteCanalCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccionEntrega = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboVendedores = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCiudad = New DevExpress.XtraEditors.TextEdit()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtContacto = New DevExpress.XtraEditors.TextEdit()
        Me.txtCelular = New DevExpress.XtraEditors.TextEdit()
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit()
        Me.cbTipoDoc = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtNroDoc = New DevExpress.XtraEditors.TextEdit()
        Me.busPais = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.chActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.lbRazonSocial = New DevExpress.XtraEditors.LabelControl()
        Me.lbApeMaterno = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.txtApeMaterno = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.txtApePaterno = New DevExpress.XtraEditors.TextEdit()
        Me.lbApePaterno = New DevExpress.XtraEditors.LabelControl()
        Me.chProveedoresVarios = New DevExpress.XtraEditors.CheckEdit()
        Me.lbPais = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lbNombre = New DevExpress.XtraEditors.LabelControl()
        Me.rgExtranjero = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdPerJuridica = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPerNatural = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPerNatural = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem()
        Me.GrupoCumple = New DevExpress.XtraEditors.GroupControl()
        Me.cbMes = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDia = New DevExpress.XtraEditors.TextEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtabPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtabPrincipal.SuspendLayout()
        Me.tabDatosGenerales.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.chClienteProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccionEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCiudad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContacto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNroDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApeMaterno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApePaterno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chProveedoresVarios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgExtranjero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GrupoCumple, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrupoCumple.SuspendLayout()
        CType(Me.cbMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbReferencia, Me.btnSalir, Me.btnGrabar, Me.btnUbigeo, Me.btnPerJuridica})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 51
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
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
        Me.lbReferencia.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.lbReferencia.Caption = "Cliente"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(961, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 594)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(961, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 564)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(961, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 564)
        '
        'btnUbigeo
        '
        Me.btnUbigeo.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnUbigeo.Caption = "Ubigeo"
        Me.btnUbigeo.Enabled = False
        Me.btnUbigeo.Id = 49
        Me.btnUbigeo.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnUbigeo.ItemAppearance.Normal.Options.UseFont = True
        Me.btnUbigeo.Name = "btnUbigeo"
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
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0!)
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
        'BarCheckItem1
        '
        Me.BarCheckItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarCheckItem1.Caption = "Per. Natural"
        Me.BarCheckItem1.Id = 48
        Me.BarCheckItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BarCheckItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'xtabPrincipal
        '
        Me.xtabPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.xtabPrincipal.Location = New System.Drawing.Point(0, 30)
        Me.xtabPrincipal.Name = "xtabPrincipal"
        Me.xtabPrincipal.SelectedTabPage = Me.tabDatosGenerales
        Me.xtabPrincipal.Size = New System.Drawing.Size(958, 564)
        Me.xtabPrincipal.TabIndex = 220
        Me.xtabPrincipal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDatosGenerales})
        '
        'tabDatosGenerales
        '
        Me.tabDatosGenerales.Controls.Add(Me.PanelControl2)
        Me.tabDatosGenerales.Controls.Add(Me.PanelControl1)
        Me.tabDatosGenerales.Name = "tabDatosGenerales"
        Me.tabDatosGenerales.Size = New System.Drawing.Size(953, 538)
        Me.tabDatosGenerales.Text = "Datos Generales"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GrupoCumple)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.chClienteProveedor)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.cboCentroCosto)
        Me.PanelControl2.Controls.Add(Me.btnBuscarRuc)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Controls.Add(Me.cboTipoPrecio)
        Me.PanelControl2.Controls.Add(Me.cboListaPrecios)
        Me.PanelControl2.Controls.Add(Me.cboClienteCanalCliente)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.txtDireccionEntrega)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.cboVendedores)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.txtEmail)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.txtCiudad)
        Me.PanelControl2.Controls.Add(Me.txtFax)
        Me.PanelControl2.Controls.Add(Me.txtContacto)
        Me.PanelControl2.Controls.Add(Me.txtCelular)
        Me.PanelControl2.Controls.Add(Me.txtTelefono)
        Me.PanelControl2.Controls.Add(Me.txtNombreComercial)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.txtRazonSocial)
        Me.PanelControl2.Controls.Add(Me.cbTipoDoc)
        Me.PanelControl2.Controls.Add(Me.txtNroDoc)
        Me.PanelControl2.Controls.Add(Me.busPais)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.chActivo)
        Me.PanelControl2.Controls.Add(Me.lbRazonSocial)
        Me.PanelControl2.Controls.Add(Me.lbApeMaterno)
        Me.PanelControl2.Controls.Add(Me.txtDireccion)
        Me.PanelControl2.Controls.Add(Me.txtApeMaterno)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.txtNombre)
        Me.PanelControl2.Controls.Add(Me.txtApePaterno)
        Me.PanelControl2.Controls.Add(Me.lbApePaterno)
        Me.PanelControl2.Controls.Add(Me.chProveedoresVarios)
        Me.PanelControl2.Controls.Add(Me.lbPais)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.lbNombre)
        Me.PanelControl2.Controls.Add(Me.rgExtranjero)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(953, 505)
        Me.PanelControl2.TabIndex = 1
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl17.Location = New System.Drawing.Point(533, 369)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl17.TabIndex = 314
        Me.LabelControl17.Text = "Cumpleaños :"
        '
        'chClienteProveedor
        '
        Me.chClienteProveedor.EditValue = "N"
        Me.chClienteProveedor.Enabled = False
        Me.chClienteProveedor.Location = New System.Drawing.Point(769, 42)
        Me.chClienteProveedor.Margin = New System.Windows.Forms.Padding(4)
        Me.chClienteProveedor.Name = "chClienteProveedor"
        Me.chClienteProveedor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chClienteProveedor.Properties.Appearance.Options.UseFont = True
        Me.chClienteProveedor.Properties.Caption = "Cliente / Proveedor"
        Me.chClienteProveedor.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chClienteProveedor.Properties.LookAndFeel.SkinName = "Black"
        Me.chClienteProveedor.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chClienteProveedor.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chClienteProveedor.Properties.ValueChecked = "S"
        Me.chClienteProveedor.Properties.ValueUnchecked = "N"
        Me.chClienteProveedor.Size = New System.Drawing.Size(167, 22)
        Me.chClienteProveedor.TabIndex = 312
        Me.chClienteProveedor.TabStop = False
        Me.chClienteProveedor.Visible = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl16.Location = New System.Drawing.Point(36, 455)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl16.TabIndex = 309
        Me.LabelControl16.Text = "Centro de Costo:"
        '
        'cboCentroCosto
        '
        Me.cboCentroCosto.ActivaLimpiarSinBusqueda = False
        Me.cboCentroCosto.Agregar = False
        Me.cboCentroCosto.CargarTodo = True
        Me.cboCentroCosto.Codigo = Nothing
        Me.cboCentroCosto.Descripcion = Nothing
        Me.cboCentroCosto.Editar = False
        Me.cboCentroCosto.Enabled = False
        Me.cboCentroCosto.Filtro = Nothing
        Me.cboCentroCosto.Flag_Masivo = False
        Me.cboCentroCosto.Flag_Sede_Central = False
        Me.cboCentroCosto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCentroCosto.Location = New System.Drawing.Point(152, 451)
        Me.cboCentroCosto.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboCentroCosto.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboCentroCosto.Mostrar_Codigo = False
        Me.cboCentroCosto.Name = "cboCentroCosto"
        Me.cboCentroCosto.Siguiente_Control = True
        Me.cboCentroCosto.Size = New System.Drawing.Size(367, 22)
        Me.cboCentroCosto.TabIndex = 308
        Me.cboCentroCosto.Tabla = Nothing
        Me.cboCentroCosto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Centro_Costo
        Me.cboCentroCosto.VerRegistro = False
        '
        'btnBuscarRuc
        '
        Me.btnBuscarRuc.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.btnBuscarRuc.Appearance.Options.UseFont = True
        Me.btnBuscarRuc.Image = My.Resources.Resources.Logotipo_SUNAT_png_11
        Me.btnBuscarRuc.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnBuscarRuc.Location = New System.Drawing.Point(570, 5)
        Me.btnBuscarRuc.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBuscarRuc.Name = "btnBuscarRuc"
        Me.btnBuscarRuc.Size = New System.Drawing.Size(155, 42)
        Me.btnBuscarRuc.TabIndex = 307
        Me.btnBuscarRuc.Text = "Buscar en Sunat"
        Me.btnBuscarRuc.Visible = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl15.Location = New System.Drawing.Point(540, 416)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl15.TabIndex = 306
        Me.LabelControl15.Text = "Tipo Precio :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl14.Location = New System.Drawing.Point(24, 347)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl14.TabIndex = 305
        Me.LabelControl14.Text = "Canal de Negocio :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl13.Location = New System.Drawing.Point(34, 413)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl13.TabIndex = 304
        Me.LabelControl13.Text = "Lista de precios :"
        '
        'cboTipoPrecio
        '
        Me.cboTipoPrecio.ActivaLimpiarSinBusqueda = False
        Me.cboTipoPrecio.Agregar = False
        Me.cboTipoPrecio.CargarTodo = True
        Me.cboTipoPrecio.Codigo = Nothing
        Me.cboTipoPrecio.Descripcion = Nothing
        Me.cboTipoPrecio.Editar = False
        Me.cboTipoPrecio.Enabled = False
        Me.cboTipoPrecio.Filtro = Nothing
        Me.cboTipoPrecio.Flag_Masivo = False
        Me.cboTipoPrecio.Flag_Sede_Central = False
        Me.cboTipoPrecio.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoPrecio.Location = New System.Drawing.Point(633, 412)
        Me.cboTipoPrecio.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(214, 22)
        Me.cboTipoPrecio.TabIndex = 303
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Tipo_Precio_Venta
        Me.cboTipoPrecio.VerRegistro = False
        '
        'cboListaPrecios
        '
        Me.cboListaPrecios.ActivaLimpiarSinBusqueda = False
        Me.cboListaPrecios.Agregar = False
        Me.cboListaPrecios.CargarTodo = True
        Me.cboListaPrecios.Codigo = Nothing
        Me.cboListaPrecios.Descripcion = Nothing
        Me.cboListaPrecios.Editar = False
        Me.cboListaPrecios.Enabled = False
        Me.cboListaPrecios.Filtro = Nothing
        Me.cboListaPrecios.Flag_Masivo = False
        Me.cboListaPrecios.Flag_Sede_Central = False
        Me.cboListaPrecios.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboListaPrecios.Location = New System.Drawing.Point(152, 409)
        Me.cboListaPrecios.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboListaPrecios.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboListaPrecios.Mostrar_Codigo = False
        Me.cboListaPrecios.Name = "cboListaPrecios"
        Me.cboListaPrecios.Siguiente_Control = True
        Me.cboListaPrecios.Size = New System.Drawing.Size(367, 22)
        Me.cboListaPrecios.TabIndex = 302
        Me.cboListaPrecios.Tabla = Nothing
        Me.cboListaPrecios.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaPreciosVenta
        Me.cboListaPrecios.VerRegistro = False
        '
        'cboClienteCanalCliente
        '
        Me.cboClienteCanalCliente.ActivaLimpiarSinBusqueda = False
        Me.cboClienteCanalCliente.Agregar = False
        Me.cboClienteCanalCliente.CargarTodo = True
        Me.cboClienteCanalCliente.Codigo = Nothing
        Me.cboClienteCanalCliente.Descripcion = Nothing
        Me.cboClienteCanalCliente.Editar = False
        Me.cboClienteCanalCliente.Enabled = False
        Me.cboClienteCanalCliente.Filtro = Nothing
        Me.cboClienteCanalCliente.Flag_Masivo = False
        Me.cboClienteCanalCliente.Flag_Sede_Central = False
        Me.cboClienteCanalCliente.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboClienteCanalCliente.Location = New System.Drawing.Point(152, 345)
        Me.cboClienteCanalCliente.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboClienteCanalCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboClienteCanalCliente.Mostrar_Codigo = False
        Me.cboClienteCanalCliente.Name = "cboClienteCanalCliente"
        Me.cboClienteCanalCliente.Siguiente_Control = True
        Me.cboClienteCanalCliente.Size = New System.Drawing.Size(367, 22)
        Me.cboClienteCanalCliente.TabIndex = 301
        Me.cboClienteCanalCliente.Tabla = Nothing
        Me.cboClienteCanalCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ClienteCanalCliente
        Me.cboClienteCanalCliente.VerRegistro = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(25, 229)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl12.TabIndex = 300
        Me.LabelControl12.Text = "Dirección entrega :"
        '
        'txtDireccionEntrega
        '
        Me.txtDireccionEntrega.EditValue = ""
        Me.txtDireccionEntrega.Enabled = False
        Me.txtDireccionEntrega.EnterMoveNextControl = True
        Me.txtDireccionEntrega.Location = New System.Drawing.Point(152, 226)
        Me.txtDireccionEntrega.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDireccionEntrega.Name = "txtDireccionEntrega"
        Me.txtDireccionEntrega.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccionEntrega.Properties.Appearance.Options.UseFont = True
        Me.txtDireccionEntrega.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDireccionEntrega.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDireccionEntrega.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccionEntrega.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDireccionEntrega.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDireccionEntrega.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDireccionEntrega.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccionEntrega.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDireccionEntrega.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDireccionEntrega.Properties.MaxLength = 150
        Me.txtDireccionEntrega.Size = New System.Drawing.Size(785, 22)
        Me.txtDireccionEntrega.TabIndex = 299
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl11.Location = New System.Drawing.Point(72, 379)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl11.TabIndex = 298
        Me.LabelControl11.Text = "Vendedor :"
        '
        'cboVendedores
        '
        Me.cboVendedores.ActivaLimpiarSinBusqueda = False
        Me.cboVendedores.Agregar = False
        Me.cboVendedores.CargarTodo = True
        Me.cboVendedores.Codigo = Nothing
        Me.cboVendedores.Descripcion = Nothing
        Me.cboVendedores.Editar = False
        Me.cboVendedores.Enabled = False
        Me.cboVendedores.Filtro = Nothing
        Me.cboVendedores.Flag_Masivo = False
        Me.cboVendedores.Flag_Sede_Central = False
        Me.cboVendedores.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedores.Location = New System.Drawing.Point(152, 377)
        Me.cboVendedores.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboVendedores.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboVendedores.Mostrar_Codigo = False
        Me.cboVendedores.Name = "cboVendedores"
        Me.cboVendedores.Siguiente_Control = True
        Me.cboVendedores.Size = New System.Drawing.Size(367, 22)
        Me.cboVendedores.TabIndex = 280
        Me.cboVendedores.Tabla = Nothing
        Me.cboVendedores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor_Venta
        Me.cboVendedores.VerRegistro = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl10.Location = New System.Drawing.Point(89, 320)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl10.TabIndex = 297
        Me.LabelControl10.Text = "E-mail :"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(151, 316)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmail.MenuManager = Me.BarManager1
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmail.Size = New System.Drawing.Size(367, 20)
        Me.txtEmail.TabIndex = 279
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl9.Location = New System.Drawing.Point(684, 290)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl9.TabIndex = 296
        Me.LabelControl9.Text = "Fax :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl8.Location = New System.Drawing.Point(663, 260)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl8.TabIndex = 295
        Me.LabelControl8.Text = "Ciudad :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl7.Location = New System.Drawing.Point(74, 261)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl7.TabIndex = 294
        Me.LabelControl7.Text = "Contacto :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl5.Location = New System.Drawing.Point(378, 288)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl5.TabIndex = 293
        Me.LabelControl5.Text = "Celular :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl2.Location = New System.Drawing.Point(54, 289)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl2.TabIndex = 292
        Me.LabelControl2.Text = "No. Telefono :"
        '
        'txtCiudad
        '
        Me.txtCiudad.Enabled = False
        Me.txtCiudad.Location = New System.Drawing.Point(728, 258)
        Me.txtCiudad.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCiudad.MenuManager = Me.BarManager1
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCiudad.Size = New System.Drawing.Size(150, 20)
        Me.txtCiudad.TabIndex = 275
        '
        'txtFax
        '
        Me.txtFax.Enabled = False
        Me.txtFax.Location = New System.Drawing.Point(728, 288)
        Me.txtFax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFax.MenuManager = Me.BarManager1
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFax.Size = New System.Drawing.Size(150, 20)
        Me.txtFax.TabIndex = 278
        '
        'txtContacto
        '
        Me.txtContacto.Enabled = False
        Me.txtContacto.Location = New System.Drawing.Point(152, 257)
        Me.txtContacto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtContacto.MenuManager = Me.BarManager1
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContacto.Size = New System.Drawing.Size(497, 20)
        Me.txtContacto.TabIndex = 274
        '
        'txtCelular
        '
        Me.txtCelular.Location = New System.Drawing.Point(444, 287)
        Me.txtCelular.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCelular.MenuManager = Me.BarManager1
        Me.txtCelular.Name = "txtCelular"
        Me.txtCelular.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCelular.Size = New System.Drawing.Size(204, 20)
        Me.txtCelular.TabIndex = 277
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New System.Drawing.Point(152, 287)
        Me.txtTelefono.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTelefono.MenuManager = Me.BarManager1
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTelefono.Size = New System.Drawing.Size(204, 20)
        Me.txtTelefono.TabIndex = 276
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.EditValue = ""
        Me.txtNombreComercial.EnterMoveNextControl = True
        Me.txtNombreComercial.Location = New System.Drawing.Point(152, 164)
        Me.txtNombreComercial.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtNombreComercial.Size = New System.Drawing.Size(500, 22)
        Me.txtNombreComercial.TabIndex = 272
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(19, 168)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl1.TabIndex = 291
        Me.LabelControl1.Text = "Nombre Comercial :"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.EditValue = ""
        Me.txtRazonSocial.EnterMoveNextControl = True
        Me.txtRazonSocial.Location = New System.Drawing.Point(152, 80)
        Me.txtRazonSocial.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtRazonSocial.Size = New System.Drawing.Size(785, 22)
        Me.txtRazonSocial.TabIndex = 269
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.Enabled = False
        Me.cbTipoDoc.EnterMoveNextControl = True
        Me.cbTipoDoc.Location = New System.Drawing.Point(152, 12)
        Me.cbTipoDoc.Margin = New System.Windows.Forms.Padding(4)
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
        Me.cbTipoDoc.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_identidad", "tipo_identidad", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("identidad", "identidad")})
        Me.cbTipoDoc.Properties.DisplayMember = "identidad"
        Me.cbTipoDoc.Properties.LookAndFeel.SkinName = "Black"
        Me.cbTipoDoc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTipoDoc.Properties.NullText = ""
        Me.cbTipoDoc.Properties.ShowFooter = False
        Me.cbTipoDoc.Properties.ShowHeader = False
        Me.cbTipoDoc.Properties.ValueMember = "tipo_identidad"
        Me.cbTipoDoc.Size = New System.Drawing.Size(126, 22)
        Me.cbTipoDoc.TabIndex = 264
        '
        'txtNroDoc
        '
        Me.txtNroDoc.EditValue = ""
        Me.txtNroDoc.Enabled = False
        Me.txtNroDoc.EnterMoveNextControl = True
        Me.txtNroDoc.Location = New System.Drawing.Point(404, 12)
        Me.txtNroDoc.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtNroDoc.Properties.MaxLength = 15
        Me.txtNroDoc.Size = New System.Drawing.Size(159, 22)
        Me.txtNroDoc.TabIndex = 265
        '
        'busPais
        '
        Me.busPais.ActivaLimpiarSinBusqueda = False
        Me.busPais.Agregar = False
        Me.busPais.CargarTodo = True
        Me.busPais.Codigo = Nothing
        Me.busPais.Descripcion = Nothing
        Me.busPais.Editar = False
        Me.busPais.Enabled = False
        Me.busPais.Filtro = "tipo_ubigeo=0"
        Me.busPais.Flag_Masivo = False
        Me.busPais.Flag_Sede_Central = False
        Me.busPais.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busPais.Location = New System.Drawing.Point(729, 120)
        Me.busPais.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.busPais.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.busPais.Mostrar_Codigo = False
        Me.busPais.Name = "busPais"
        Me.busPais.Siguiente_Control = True
        Me.busPais.Size = New System.Drawing.Size(208, 22)
        Me.busPais.TabIndex = 271
        Me.busPais.Tabla = Nothing
        Me.busPais.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Pais
        Me.busPais.VerRegistro = False
        Me.busPais.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(72, 200)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl6.TabIndex = 288
        Me.LabelControl6.Text = "Dirección :"
        '
        'chActivo
        '
        Me.chActivo.EditValue = "01"
        Me.chActivo.Location = New System.Drawing.Point(866, 451)
        Me.chActivo.Margin = New System.Windows.Forms.Padding(4)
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
        Me.chActivo.Size = New System.Drawing.Size(75, 22)
        Me.chActivo.TabIndex = 281
        Me.chActivo.TabStop = False
        '
        'lbRazonSocial
        '
        Me.lbRazonSocial.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRazonSocial.Location = New System.Drawing.Point(49, 83)
        Me.lbRazonSocial.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbRazonSocial.Name = "lbRazonSocial"
        Me.lbRazonSocial.Size = New System.Drawing.Size(85, 16)
        Me.lbRazonSocial.TabIndex = 287
        Me.lbRazonSocial.Text = "Razon Social :"
        '
        'lbApeMaterno
        '
        Me.lbApeMaterno.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbApeMaterno.Location = New System.Drawing.Point(404, 55)
        Me.lbApeMaterno.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbApeMaterno.Name = "lbApeMaterno"
        Me.lbApeMaterno.Size = New System.Drawing.Size(105, 16)
        Me.lbApeMaterno.TabIndex = 283
        Me.lbApeMaterno.Text = "Apellido Materno :"
        Me.lbApeMaterno.Visible = False
        '
        'txtDireccion
        '
        Me.txtDireccion.EditValue = ""
        Me.txtDireccion.EnterMoveNextControl = True
        Me.txtDireccion.Location = New System.Drawing.Point(152, 196)
        Me.txtDireccion.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtDireccion.Size = New System.Drawing.Size(785, 22)
        Me.txtDireccion.TabIndex = 273
        '
        'txtApeMaterno
        '
        Me.txtApeMaterno.EditValue = ""
        Me.txtApeMaterno.EnterMoveNextControl = True
        Me.txtApeMaterno.Location = New System.Drawing.Point(404, 80)
        Me.txtApeMaterno.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtApeMaterno.Size = New System.Drawing.Size(244, 22)
        Me.txtApeMaterno.TabIndex = 267
        Me.txtApeMaterno.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(331, 16)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl4.TabIndex = 286
        Me.LabelControl4.Text = "Nº Doc. :"
        '
        'txtNombre
        '
        Me.txtNombre.EditValue = ""
        Me.txtNombre.EnterMoveNextControl = True
        Me.txtNombre.Location = New System.Drawing.Point(656, 80)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtNombre.Size = New System.Drawing.Size(281, 22)
        Me.txtNombre.TabIndex = 268
        Me.txtNombre.Visible = False
        '
        'txtApePaterno
        '
        Me.txtApePaterno.EditValue = ""
        Me.txtApePaterno.EnterMoveNextControl = True
        Me.txtApePaterno.Location = New System.Drawing.Point(152, 80)
        Me.txtApePaterno.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtApePaterno.Size = New System.Drawing.Size(244, 22)
        Me.txtApePaterno.TabIndex = 266
        Me.txtApePaterno.Visible = False
        '
        'lbApePaterno
        '
        Me.lbApePaterno.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbApePaterno.Location = New System.Drawing.Point(152, 55)
        Me.lbApePaterno.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbApePaterno.Name = "lbApePaterno"
        Me.lbApePaterno.Size = New System.Drawing.Size(103, 16)
        Me.lbApePaterno.TabIndex = 282
        Me.lbApePaterno.Text = "Apellido Paterno :"
        Me.lbApePaterno.Visible = False
        '
        'chProveedoresVarios
        '
        Me.chProveedoresVarios.EditValue = "N"
        Me.chProveedoresVarios.Enabled = False
        Me.chProveedoresVarios.Location = New System.Drawing.Point(769, 12)
        Me.chProveedoresVarios.Margin = New System.Windows.Forms.Padding(4)
        Me.chProveedoresVarios.Name = "chProveedoresVarios"
        Me.chProveedoresVarios.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chProveedoresVarios.Properties.Appearance.Options.UseFont = True
        Me.chProveedoresVarios.Properties.Caption = "Clientes Varios"
        Me.chProveedoresVarios.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chProveedoresVarios.Properties.LookAndFeel.SkinName = "Black"
        Me.chProveedoresVarios.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chProveedoresVarios.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chProveedoresVarios.Properties.ValueChecked = "S"
        Me.chProveedoresVarios.Properties.ValueUnchecked = "N"
        Me.chProveedoresVarios.Size = New System.Drawing.Size(167, 22)
        Me.chProveedoresVarios.TabIndex = 289
        Me.chProveedoresVarios.TabStop = False
        '
        'lbPais
        '
        Me.lbPais.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPais.Location = New System.Drawing.Point(684, 124)
        Me.lbPais.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbPais.Name = "lbPais"
        Me.lbPais.Size = New System.Drawing.Size(34, 16)
        Me.lbPais.TabIndex = 290
        Me.lbPais.Text = "Pais :"
        Me.lbPais.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(88, 16)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl3.TabIndex = 285
        Me.LabelControl3.Text = "T. Doc :"
        '
        'lbNombre
        '
        Me.lbNombre.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNombre.Location = New System.Drawing.Point(656, 55)
        Me.lbNombre.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbNombre.Name = "lbNombre"
        Me.lbNombre.Size = New System.Drawing.Size(60, 16)
        Me.lbNombre.TabIndex = 284
        Me.lbNombre.Text = "Nombres :"
        Me.lbNombre.Visible = False
        '
        'rgExtranjero
        '
        Me.rgExtranjero.EditValue = "N"
        Me.rgExtranjero.Enabled = False
        Me.rgExtranjero.Location = New System.Drawing.Point(152, 120)
        Me.rgExtranjero.Margin = New System.Windows.Forms.Padding(4)
        Me.rgExtranjero.MenuManager = Me.BarManager1
        Me.rgExtranjero.Name = "rgExtranjero"
        Me.rgExtranjero.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgExtranjero.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgExtranjero.Properties.Appearance.Options.UseBackColor = True
        Me.rgExtranjero.Properties.Appearance.Options.UseFont = True
        Me.rgExtranjero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.rgExtranjero.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Cliente Nacional"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Cliente Extranjero")})
        Me.rgExtranjero.Size = New System.Drawing.Size(669, 32)
        Me.rgExtranjero.TabIndex = 270
        Me.rgExtranjero.TabStop = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdPerJuridica)
        Me.PanelControl1.Controls.Add(Me.cmdPerNatural)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(953, 33)
        Me.PanelControl1.TabIndex = 0
        '
        'cmdPerJuridica
        '
        Me.cmdPerJuridica.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPerJuridica.Appearance.Options.UseFont = True
        Me.cmdPerJuridica.Location = New System.Drawing.Point(845, 6)
        Me.cmdPerJuridica.Name = "cmdPerJuridica"
        Me.cmdPerJuridica.Size = New System.Drawing.Size(103, 23)
        Me.cmdPerJuridica.TabIndex = 1
        Me.cmdPerJuridica.Text = "Per. Juridica"
        '
        'cmdPerNatural
        '
        Me.cmdPerNatural.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPerNatural.Appearance.Options.UseFont = True
        Me.cmdPerNatural.Location = New System.Drawing.Point(743, 6)
        Me.cmdPerNatural.Name = "cmdPerNatural"
        Me.cmdPerNatural.Size = New System.Drawing.Size(99, 23)
        Me.cmdPerNatural.TabIndex = 0
        Me.cmdPerNatural.Text = "Per. Natural"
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
        'BarCheckItem2
        '
        Me.BarCheckItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarCheckItem2.Caption = "Per. Natural"
        Me.BarCheckItem2.Id = 48
        Me.BarCheckItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BarCheckItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarCheckItem2.Name = "BarCheckItem2"
        '
        'GrupoCumple
        '
        Me.GrupoCumple.Controls.Add(Me.cbMes)
        Me.GrupoCumple.Controls.Add(Me.LabelControl18)
        Me.GrupoCumple.Controls.Add(Me.LabelControl19)
        Me.GrupoCumple.Controls.Add(Me.txtDia)
        Me.GrupoCumple.Location = New System.Drawing.Point(633, 335)
        Me.GrupoCumple.Margin = New System.Windows.Forms.Padding(4)
        Me.GrupoCumple.Name = "GrupoCumple"
        Me.GrupoCumple.Size = New System.Drawing.Size(208, 64)
        Me.GrupoCumple.TabIndex = 315
        '
        'cbMes
        '
        Me.cbMes.EnterMoveNextControl = True
        Me.cbMes.Location = New System.Drawing.Point(67, 31)
        Me.cbMes.Margin = New System.Windows.Forms.Padding(4)
        Me.cbMes.Name = "cbMes"
        Me.cbMes.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMes.Properties.Appearance.Options.UseFont = True
        Me.cbMes.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMes.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMes.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMes.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbMes.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMes.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMes.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMes.Properties.NullText = ""
        Me.cbMes.Properties.ShowFooter = False
        Me.cbMes.Properties.ShowHeader = False
        Me.cbMes.Size = New System.Drawing.Size(126, 22)
        Me.cbMes.TabIndex = 1
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(70, 3)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl18.TabIndex = 145
        Me.LabelControl18.Text = "Mes"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(20, 3)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(21, 16)
        Me.LabelControl19.TabIndex = 142
        Me.LabelControl19.Text = "Dia"
        '
        'txtDia
        '
        Me.txtDia.EditValue = 0
        Me.txtDia.EnterMoveNextControl = True
        Me.txtDia.Location = New System.Drawing.Point(16, 31)
        Me.txtDia.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDia.Name = "txtDia"
        Me.txtDia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDia.Properties.Appearance.Options.UseFont = True
        Me.txtDia.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDia.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDia.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDia.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDia.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDia.Properties.DisplayFormat.FormatString = "00"
        Me.txtDia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDia.Properties.EditFormat.FormatString = "00"
        Me.txtDia.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDia.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDia.Properties.Mask.EditMask = "00"
        Me.txtDia.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDia.Properties.MaxLength = 2
        Me.txtDia.Size = New System.Drawing.Size(37, 22)
        Me.txtDia.TabIndex = 0
        '
        'HD_ClienteEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(961, 628)
        Me.Controls.Add(Me.xtabPrincipal)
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
        Me.Name = "HD_ClienteEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cliente"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtabPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtabPrincipal.ResumeLayout(False)
        Me.tabDatosGenerales.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.chClienteProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccionEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCiudad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContacto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNroDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApeMaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApePaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chProveedoresVarios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgExtranjero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GrupoCumple, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrupoCumple.ResumeLayout(False)
        Me.GrupoCumple.PerformLayout()
        CType(Me.cbMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
