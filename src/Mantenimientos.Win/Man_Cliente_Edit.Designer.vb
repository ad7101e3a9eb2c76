Partial Class Man_Cliente_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el Editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Cliente_Edit))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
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
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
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
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.txtCelular = New DevExpress.XtraEditors.TextEdit()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtCiudad = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.busDistrito = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblDistrito = New DevExpress.XtraEditors.LabelControl()
        Me.GrupoCumple = New DevExpress.XtraEditors.GroupControl()
        Me.cbMes = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDia = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.gcDatosReferenciales = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboVendedores = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtContacto = New DevExpress.XtraEditors.TextEdit()
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.busCiudad = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoPrecio = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboListaPrecios = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboClienteCanalCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.chkNoMailing = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.busDpto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.deFechaNacimiento = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.chkNoCumple = New DevExpress.XtraEditors.CheckEdit()
        Me.rgSexo = New DevExpress.XtraEditors.RadioGroup()
        Me.lblSexo = New DevExpress.XtraEditors.LabelControl()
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
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCiudad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoCumple, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrupoCumple.SuspendLayout()
        CType(Me.cbMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDatosReferenciales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcDatosReferenciales.SuspendLayout()
        CType(Me.txtContacto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoMailing.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaNacimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoCumple.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbReferencia, Me.btnSalir, Me.btnGrabar, Me.btnPerNatural, Me.btnPerJuridica, Me.btnEditar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 52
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
        Me.lbReferencia.Caption = "Cliente"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(970, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 531)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(970, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 501)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(970, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 501)
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEditar.Id = 51
        Me.btnEditar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        Me.cmdSalir.Location = New System.Drawing.Point(-166, 318)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(92, 29)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'txtApePaterno
        '
        Me.txtApePaterno.EditValue = ""
        Me.txtApePaterno.EnterMoveNextControl = True
        Me.txtApePaterno.Location = New System.Drawing.Point(414, 112)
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
        Me.txtApePaterno.TabIndex = 2
        Me.txtApePaterno.Visible = False
        '
        'lbApePaterno
        '
        Me.lbApePaterno.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbApePaterno.Location = New System.Drawing.Point(414, 88)
        Me.lbApePaterno.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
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
        Me.txtApeMaterno.Location = New System.Drawing.Point(666, 112)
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
        Me.txtApeMaterno.Size = New System.Drawing.Size(282, 22)
        Me.txtApeMaterno.TabIndex = 3
        Me.txtApeMaterno.Visible = False
        '
        'lbApeMaterno
        '
        Me.lbApeMaterno.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbApeMaterno.Location = New System.Drawing.Point(666, 88)
        Me.lbApeMaterno.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbApeMaterno.Name = "lbApeMaterno"
        Me.lbApeMaterno.Size = New System.Drawing.Size(105, 16)
        Me.lbApeMaterno.TabIndex = 100
        Me.lbApeMaterno.Text = "Apellido Materno :"
        Me.lbApeMaterno.Visible = False
        '
        'lbNombre
        '
        Me.lbNombre.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNombre.Location = New System.Drawing.Point(163, 88)
        Me.lbNombre.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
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
        Me.txtNombre.Location = New System.Drawing.Point(163, 112)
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
        Me.txtNombre.Size = New System.Drawing.Size(243, 22)
        Me.txtNombre.TabIndex = 4
        Me.txtNombre.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(101, 55)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl3.TabIndex = 103
        Me.LabelControl3.Text = "T. Doc :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(430, 55)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl4.TabIndex = 104
        Me.LabelControl4.Text = "Nº Doc. :"
        '
        'txtNroDoc
        '
        Me.txtNroDoc.EditValue = ""
        Me.txtNroDoc.EnterMoveNextControl = True
        Me.txtNroDoc.Location = New System.Drawing.Point(504, 51)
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
        Me.txtNroDoc.TabIndex = 1
        '
        'lbRazonSocial
        '
        Me.lbRazonSocial.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRazonSocial.Location = New System.Drawing.Point(62, 115)
        Me.lbRazonSocial.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbRazonSocial.Name = "lbRazonSocial"
        Me.lbRazonSocial.Size = New System.Drawing.Size(85, 16)
        Me.lbRazonSocial.TabIndex = 106
        Me.lbRazonSocial.Text = "Razon Social :"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.EditValue = ""
        Me.txtRazonSocial.EnterMoveNextControl = True
        Me.txtRazonSocial.Location = New System.Drawing.Point(163, 112)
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
        Me.txtRazonSocial.TabIndex = 5
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.EnterMoveNextControl = True
        Me.cbTipoDoc.Location = New System.Drawing.Point(163, 51)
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
        Me.cbTipoDoc.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_identidad", "tipo_identidad", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("identidad", "identidad")})
        Me.cbTipoDoc.Properties.DisplayMember = "identidad"
        Me.cbTipoDoc.Properties.LookAndFeel.SkinName = "Black"
        Me.cbTipoDoc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTipoDoc.Properties.NullText = ""
        Me.cbTipoDoc.Properties.ShowFooter = False
        Me.cbTipoDoc.Properties.ShowHeader = False
        Me.cbTipoDoc.Properties.ValueMember = "tipo_identidad"
        Me.cbTipoDoc.Size = New System.Drawing.Size(126, 22)
        Me.cbTipoDoc.TabIndex = 0
        '
        'txtDireccion
        '
        Me.txtDireccion.EditValue = ""
        Me.txtDireccion.EnterMoveNextControl = True
        Me.txtDireccion.Location = New System.Drawing.Point(163, 143)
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
        Me.txtDireccion.TabIndex = 6
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(85, 146)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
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
        Me.chActivo.Enabled = False
        Me.chActivo.Location = New System.Drawing.Point(881, 488)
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
        Me.chActivo.TabIndex = 20
        Me.chActivo.TabStop = False
        '
        'chProveedoresVarios
        '
        Me.chProveedoresVarios.EditValue = "N"
        Me.chProveedoresVarios.Location = New System.Drawing.Point(788, 55)
        Me.chProveedoresVarios.Margin = New System.Windows.Forms.Padding(4)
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
        Me.chProveedoresVarios.Size = New System.Drawing.Size(167, 22)
        Me.chProveedoresVarios.TabIndex = 144
        Me.chProveedoresVarios.TabStop = False
        '
        'rgExtranjero
        '
        Me.rgExtranjero.EditValue = "N"
        Me.rgExtranjero.Location = New System.Drawing.Point(163, 174)
        Me.rgExtranjero.Margin = New System.Windows.Forms.Padding(4)
        Me.rgExtranjero.MenuManager = Me.BarManager1
        Me.rgExtranjero.Name = "rgExtranjero"
        Me.rgExtranjero.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgExtranjero.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgExtranjero.Properties.Appearance.Options.UseBackColor = True
        Me.rgExtranjero.Properties.Appearance.Options.UseFont = True
        Me.rgExtranjero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgExtranjero.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Cliente Nacional"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Cliente Extranjero", False)})
        Me.rgExtranjero.Size = New System.Drawing.Size(361, 25)
        Me.rgExtranjero.TabIndex = 7
        Me.rgExtranjero.TabStop = False
        '
        'lbPais
        '
        Me.lbPais.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPais.Location = New System.Drawing.Point(496, 177)
        Me.lbPais.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbPais.Name = "lbPais"
        Me.lbPais.Size = New System.Drawing.Size(34, 16)
        Me.lbPais.TabIndex = 152
        Me.lbPais.Text = "Pais :"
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
        Me.busPais.Filtro = Nothing
        Me.busPais.Flag_Masivo = False
        Me.busPais.Flag_Sede_Central = False
        Me.busPais.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busPais.Location = New System.Drawing.Point(544, 174)
        Me.busPais.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.busPais.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.busPais.Mostrar_Codigo = False
        Me.busPais.Name = "busPais"
        Me.busPais.Siguiente_Control = True
        Me.busPais.Size = New System.Drawing.Size(204, 22)
        Me.busPais.TabIndex = 8
        Me.busPais.Tabla = Nothing
        Me.busPais.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Lugar
        Me.busPais.VerRegistro = False
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New System.Drawing.Point(164, 235)
        Me.txtTelefono.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTelefono.MenuManager = Me.BarManager1
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTelefono.Size = New System.Drawing.Size(204, 20)
        Me.txtTelefono.TabIndex = 10
        '
        'txtCelular
        '
        Me.txtCelular.Location = New System.Drawing.Point(456, 235)
        Me.txtCelular.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCelular.MenuManager = Me.BarManager1
        Me.txtCelular.Name = "txtCelular"
        Me.txtCelular.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCelular.Size = New System.Drawing.Size(208, 20)
        Me.txtCelular.TabIndex = 11
        '
        'txtFax
        '
        Me.txtFax.Enabled = False
        Me.txtFax.Location = New System.Drawing.Point(556, 92)
        Me.txtFax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFax.MenuManager = Me.BarManager1
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFax.Size = New System.Drawing.Size(150, 20)
        Me.txtFax.TabIndex = 3
        '
        'txtCiudad
        '
        Me.txtCiudad.Location = New System.Drawing.Point(721, 390)
        Me.txtCiudad.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCiudad.MenuManager = Me.BarManager1
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCiudad.Size = New System.Drawing.Size(150, 20)
        Me.txtCiudad.TabIndex = 16
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl2.Location = New System.Drawing.Point(67, 236)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl2.TabIndex = 169
        Me.LabelControl2.Text = "No. Telefono :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl5.Location = New System.Drawing.Point(392, 238)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl5.TabIndex = 170
        Me.LabelControl5.Text = "Celular :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl8.Location = New System.Drawing.Point(677, 394)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl8.TabIndex = 172
        Me.LabelControl8.Text = "Ciudad :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl9.Location = New System.Drawing.Point(513, 95)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl9.TabIndex = 173
        Me.LabelControl9.Text = "Fax :"
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtEmail.Location = New System.Drawing.Point(165, 265)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmail.MenuManager = Me.BarManager1
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmail.Size = New System.Drawing.Size(464, 20)
        Me.txtEmail.TabIndex = 12
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl10.Location = New System.Drawing.Point(102, 266)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl10.TabIndex = 175
        Me.LabelControl10.Text = "E-mail :"
        '
        'busDistrito
        '
        Me.busDistrito.ActivaLimpiarSinBusqueda = False
        Me.busDistrito.Agregar = False
        Me.busDistrito.CargarTodo = True
        Me.busDistrito.Codigo = Nothing
        Me.busDistrito.Descripcion = Nothing
        Me.busDistrito.Editar = False
        Me.busDistrito.Filtro = "tipo_ubigeo=3"
        Me.busDistrito.Flag_Masivo = False
        Me.busDistrito.Flag_Sede_Central = False
        Me.busDistrito.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busDistrito.Location = New System.Drawing.Point(741, 204)
        Me.busDistrito.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.busDistrito.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.busDistrito.Mostrar_Codigo = False
        Me.busDistrito.Name = "busDistrito"
        Me.busDistrito.Siguiente_Control = True
        Me.busDistrito.Size = New System.Drawing.Size(208, 22)
        Me.busDistrito.TabIndex = 9
        Me.busDistrito.Tabla = Nothing
        Me.busDistrito.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Lugar
        Me.busDistrito.VerRegistro = False
        '
        'lblDistrito
        '
        Me.lblDistrito.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistrito.Location = New System.Drawing.Point(676, 207)
        Me.lblDistrito.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblDistrito.Name = "lblDistrito"
        Me.lblDistrito.Size = New System.Drawing.Size(49, 16)
        Me.lblDistrito.TabIndex = 183
        Me.lblDistrito.Text = "Distrito :"
        '
        'GrupoCumple
        '
        Me.GrupoCumple.Controls.Add(Me.LabelControl13)
        Me.GrupoCumple.Controls.Add(Me.deFechaNacimiento)
        Me.GrupoCumple.Controls.Add(Me.cbMes)
        Me.GrupoCumple.Controls.Add(Me.LabelControl12)
        Me.GrupoCumple.Controls.Add(Me.txtDia)
        Me.GrupoCumple.Location = New System.Drawing.Point(741, 242)
        Me.GrupoCumple.Margin = New System.Windows.Forms.Padding(4)
        Me.GrupoCumple.Name = "GrupoCumple"
        Me.GrupoCumple.Size = New System.Drawing.Size(208, 64)
        Me.GrupoCumple.TabIndex = 184
        '
        'cbMes
        '
        Me.cbMes.EnterMoveNextControl = True
        Me.cbMes.Location = New System.Drawing.Point(194, 27)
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
        Me.cbMes.Size = New System.Drawing.Size(10, 22)
        Me.cbMes.TabIndex = 1
        Me.cbMes.Visible = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(178, 42)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl12.TabIndex = 145
        Me.LabelControl12.Text = "Mes"
        Me.LabelControl12.Visible = False
        '
        'txtDia
        '
        Me.txtDia.EditValue = 0
        Me.txtDia.EnterMoveNextControl = True
        Me.txtDia.Location = New System.Drawing.Point(178, 28)
        Me.txtDia.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDia.Name = "txtDia"
        Me.txtDia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDia.Properties.Appearance.Options.UseFont = True
        Me.txtDia.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDia.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDia.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDia.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDia.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDia.Properties.DisplayFormat.FormatString = "00"
        Me.txtDia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDia.Properties.EditFormat.FormatString = "00"
        Me.txtDia.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDia.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDia.Properties.Mask.EditMask = "00"
        Me.txtDia.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDia.Properties.MaxLength = 2
        Me.txtDia.Size = New System.Drawing.Size(14, 22)
        Me.txtDia.TabIndex = 0
        Me.txtDia.Visible = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Location = New System.Drawing.Point(741, 225)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl14.TabIndex = 185
        Me.LabelControl14.Text = "Cumpleaños :"
        Me.LabelControl14.Visible = False
        '
        'gcDatosReferenciales
        '
        Me.gcDatosReferenciales.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.gcDatosReferenciales.AppearanceCaption.Options.UseFont = True
        Me.gcDatosReferenciales.Controls.Add(Me.LabelControl11)
        Me.gcDatosReferenciales.Controls.Add(Me.cboVendedores)
        Me.gcDatosReferenciales.Controls.Add(Me.LabelControl7)
        Me.gcDatosReferenciales.Controls.Add(Me.txtContacto)
        Me.gcDatosReferenciales.Controls.Add(Me.txtNombreComercial)
        Me.gcDatosReferenciales.Controls.Add(Me.LabelControl1)
        Me.gcDatosReferenciales.Controls.Add(Me.txtFax)
        Me.gcDatosReferenciales.Controls.Add(Me.LabelControl9)
        Me.gcDatosReferenciales.Location = New System.Drawing.Point(164, 390)
        Me.gcDatosReferenciales.Margin = New System.Windows.Forms.Padding(4)
        Me.gcDatosReferenciales.Name = "gcDatosReferenciales"
        Me.gcDatosReferenciales.Size = New System.Drawing.Size(714, 127)
        Me.gcDatosReferenciales.TabIndex = 186
        Me.gcDatosReferenciales.Text = "Datos referenciales"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl11.Location = New System.Drawing.Point(87, 95)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl11.TabIndex = 183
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
        Me.cboVendedores.Location = New System.Drawing.Point(169, 92)
        Me.cboVendedores.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboVendedores.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboVendedores.Mostrar_Codigo = False
        Me.cboVendedores.Name = "cboVendedores"
        Me.cboVendedores.Siguiente_Control = True
        Me.cboVendedores.Size = New System.Drawing.Size(315, 22)
        Me.cboVendedores.TabIndex = 2
        Me.cboVendedores.Tabla = Nothing
        Me.cboVendedores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.VENDEDOR
        Me.cboVendedores.VerRegistro = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl7.Location = New System.Drawing.Point(17, 65)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl7.TabIndex = 182
        Me.LabelControl7.Text = "Contacto referencia :"
        '
        'txtContacto
        '
        Me.txtContacto.Enabled = False
        Me.txtContacto.Location = New System.Drawing.Point(169, 64)
        Me.txtContacto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtContacto.MenuManager = Me.BarManager1
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContacto.Size = New System.Drawing.Size(538, 20)
        Me.txtContacto.TabIndex = 1
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.EditValue = ""
        Me.txtNombreComercial.Enabled = False
        Me.txtNombreComercial.EnterMoveNextControl = True
        Me.txtNombreComercial.Location = New System.Drawing.Point(169, 33)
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
        Me.txtNombreComercial.Size = New System.Drawing.Size(538, 22)
        Me.txtNombreComercial.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(22, 36)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl1.TabIndex = 181
        Me.LabelControl1.Text = "Nombre Comercial :"
        '
        'busCiudad
        '
        Me.busCiudad.ActivaLimpiarSinBusqueda = False
        Me.busCiudad.Agregar = False
        Me.busCiudad.CargarTodo = True
        Me.busCiudad.Codigo = Nothing
        Me.busCiudad.Descripcion = Nothing
        Me.busCiudad.Editar = False
        Me.busCiudad.Filtro = "tipo_ubigeo=2"
        Me.busCiudad.Flag_Masivo = False
        Me.busCiudad.Flag_Sede_Central = False
        Me.busCiudad.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busCiudad.Location = New System.Drawing.Point(456, 203)
        Me.busCiudad.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.busCiudad.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.busCiudad.Mostrar_Codigo = False
        Me.busCiudad.Name = "busCiudad"
        Me.busCiudad.Siguiente_Control = True
        Me.busCiudad.Size = New System.Drawing.Size(208, 22)
        Me.busCiudad.TabIndex = 8
        Me.busCiudad.Tabla = Nothing
        Me.busCiudad.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Lugar
        Me.busCiudad.VerRegistro = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(392, 207)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl15.TabIndex = 192
        Me.LabelControl15.Text = "Provincia :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl16.Location = New System.Drawing.Point(571, 362)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl16.TabIndex = 202
        Me.LabelControl16.Text = "Tipo Precio :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl17.Location = New System.Drawing.Point(37, 331)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl17.TabIndex = 201
        Me.LabelControl17.Text = "Canal de Negocio :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.5!)
        Me.LabelControl18.Location = New System.Drawing.Point(47, 362)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl18.TabIndex = 200
        Me.LabelControl18.Text = "Lista de precios :"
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
        Me.cboTipoPrecio.Location = New System.Drawing.Point(664, 358)
        Me.cboTipoPrecio.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(214, 22)
        Me.cboTipoPrecio.TabIndex = 16
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TIPO_PRECIO_CLIENTE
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
        Me.cboListaPrecios.Location = New System.Drawing.Point(165, 357)
        Me.cboListaPrecios.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboListaPrecios.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboListaPrecios.Mostrar_Codigo = False
        Me.cboListaPrecios.Name = "cboListaPrecios"
        Me.cboListaPrecios.Siguiente_Control = True
        Me.cboListaPrecios.Size = New System.Drawing.Size(367, 22)
        Me.cboListaPrecios.TabIndex = 15
        Me.cboListaPrecios.Tabla = Nothing
        Me.cboListaPrecios.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Lista_PreciosCliente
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
        Me.cboClienteCanalCliente.Location = New System.Drawing.Point(165, 325)
        Me.cboClienteCanalCliente.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboClienteCanalCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboClienteCanalCliente.Mostrar_Codigo = False
        Me.cboClienteCanalCliente.Name = "cboClienteCanalCliente"
        Me.cboClienteCanalCliente.Siguiente_Control = True
        Me.cboClienteCanalCliente.Size = New System.Drawing.Size(367, 22)
        Me.cboClienteCanalCliente.TabIndex = 14
        Me.cboClienteCanalCliente.Tabla = Nothing
        Me.cboClienteCanalCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ClienteCanalCliente
        Me.cboClienteCanalCliente.VerRegistro = False
        '
        'chkNoMailing
        '
        Me.chkNoMailing.EditValue = "S"
        Me.chkNoMailing.Location = New System.Drawing.Point(165, 294)
        Me.chkNoMailing.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoMailing.Name = "chkNoMailing"
        Me.chkNoMailing.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoMailing.Properties.Appearance.Options.UseFont = True
        Me.chkNoMailing.Properties.Caption = "No desea envío de Mailing"
        Me.chkNoMailing.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkNoMailing.Properties.LookAndFeel.SkinName = "Black"
        Me.chkNoMailing.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkNoMailing.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkNoMailing.Properties.ValueChecked = "N"
        Me.chkNoMailing.Properties.ValueUnchecked = "S"
        Me.chkNoMailing.Size = New System.Drawing.Size(242, 22)
        Me.chkNoMailing.TabIndex = 13
        Me.chkNoMailing.TabStop = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(58, 207)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl19.TabIndex = 212
        Me.LabelControl19.Text = "Departamento :"
        '
        'busDpto
        '
        Me.busDpto.ActivaLimpiarSinBusqueda = False
        Me.busDpto.Agregar = False
        Me.busDpto.CargarTodo = True
        Me.busDpto.Codigo = Nothing
        Me.busDpto.Descripcion = Nothing
        Me.busDpto.Editar = False
        Me.busDpto.Filtro = "tipo_ubigeo=1"
        Me.busDpto.Flag_Masivo = False
        Me.busDpto.Flag_Sede_Central = False
        Me.busDpto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.busDpto.Location = New System.Drawing.Point(165, 207)
        Me.busDpto.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.busDpto.Mostrar_Codigo = False
        Me.busDpto.Name = "busDpto"
        Me.busDpto.Siguiente_Control = True
        Me.busDpto.Size = New System.Drawing.Size(203, 22)
        Me.busDpto.TabIndex = 7
        Me.busDpto.Tabla = Nothing
        Me.busDpto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Lugar
        Me.busDpto.VerRegistro = False
        '
        'deFechaNacimiento
        '
        Me.deFechaNacimiento.EditValue = Nothing
        Me.deFechaNacimiento.EnterMoveNextControl = True
        Me.deFechaNacimiento.Location = New System.Drawing.Point(29, 26)
        Me.deFechaNacimiento.Name = "deFechaNacimiento"
        Me.deFechaNacimiento.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaNacimiento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaNacimiento.Properties.Appearance.Options.UseFont = True
        Me.deFechaNacimiento.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deFechaNacimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaNacimiento.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.deFechaNacimiento.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaNacimiento.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaNacimiento.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaNacimiento.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaNacimiento.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaNacimiento.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaNacimiento.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaNacimiento.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaNacimiento.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaNacimiento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaNacimiento.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaNacimiento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaNacimiento.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaNacimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaNacimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaNacimiento.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.deFechaNacimiento.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaNacimiento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaNacimiento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaNacimiento.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaNacimiento.Size = New System.Drawing.Size(130, 24)
        Me.deFechaNacimiento.TabIndex = 225
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Location = New System.Drawing.Point(7, 1)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(189, 19)
        Me.LabelControl13.TabIndex = 226
        Me.LabelControl13.Text = "Descto por Cumpleaños"
        '
        'chkNoCumple
        '
        Me.chkNoCumple.EditValue = "S"
        Me.chkNoCumple.Location = New System.Drawing.Point(540, 304)
        Me.chkNoCumple.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoCumple.Name = "chkNoCumple"
        Me.chkNoCumple.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoCumple.Properties.Appearance.Options.UseFont = True
        Me.chkNoCumple.Properties.Caption = "No desea registrar cumpleaños"
        Me.chkNoCumple.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkNoCumple.Properties.LookAndFeel.SkinName = "Black"
        Me.chkNoCumple.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkNoCumple.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkNoCumple.Properties.ValueChecked = "N"
        Me.chkNoCumple.Properties.ValueUnchecked = "S"
        Me.chkNoCumple.Size = New System.Drawing.Size(231, 22)
        Me.chkNoCumple.TabIndex = 226
        Me.chkNoCumple.TabStop = False
        '
        'rgSexo
        '
        Me.rgSexo.EditValue = ""
        Me.rgSexo.Location = New System.Drawing.Point(601, 324)
        Me.rgSexo.Margin = New System.Windows.Forms.Padding(4)
        Me.rgSexo.MenuManager = Me.BarManager1
        Me.rgSexo.Name = "rgSexo"
        Me.rgSexo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSexo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgSexo.Properties.Appearance.Options.UseBackColor = True
        Me.rgSexo.Properties.Appearance.Options.UseFont = True
        Me.rgSexo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgSexo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("M", "Femenino"), New DevExpress.XtraEditors.Controls.RadioGroupItem("H", "Masculino")})
        Me.rgSexo.Size = New System.Drawing.Size(194, 25)
        Me.rgSexo.TabIndex = 225
        Me.rgSexo.TabStop = False
        '
        'lblSexo
        '
        Me.lblSexo.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexo.Location = New System.Drawing.Point(541, 327)
        Me.lblSexo.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblSexo.Name = "lblSexo"
        Me.lblSexo.Size = New System.Drawing.Size(60, 18)
        Me.lblSexo.TabIndex = 224
        Me.lblSexo.Text = "Genero :"
        '
        'Man_Cliente_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(970, 565)
        Me.Controls.Add(Me.chkNoCumple)
        Me.Controls.Add(Me.rgSexo)
        Me.Controls.Add(Me.lblSexo)
        Me.Controls.Add(Me.busDpto)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.chkNoMailing)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.cboTipoPrecio)
        Me.Controls.Add(Me.cboListaPrecios)
        Me.Controls.Add(Me.cboClienteCanalCliente)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.busCiudad)
        Me.Controls.Add(Me.gcDatosReferenciales)
        Me.Controls.Add(Me.GrupoCumple)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.lblDistrito)
        Me.Controls.Add(Me.busDistrito)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtCiudad)
        Me.Controls.Add(Me.txtCelular)
        Me.Controls.Add(Me.txtTelefono)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.txtRazonSocial)
        Me.Controls.Add(Me.cbTipoDoc)
        Me.Controls.Add(Me.txtNroDoc)
        Me.Controls.Add(Me.busPais)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.chActivo)
        Me.Controls.Add(Me.lbRazonSocial)
        Me.Controls.Add(Me.lbApeMaterno)
        Me.Controls.Add(Me.txtDireccion)
        Me.Controls.Add(Me.txtApeMaterno)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.txtApePaterno)
        Me.Controls.Add(Me.lbApePaterno)
        Me.Controls.Add(Me.chProveedoresVarios)
        Me.Controls.Add(Me.lbPais)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.lbNombre)
        Me.Controls.Add(Me.rgExtranjero)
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
        Me.Name = "Man_Cliente_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cliente"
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
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCiudad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoCumple, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrupoCumple.ResumeLayout(False)
        Me.GrupoCumple.PerformLayout()
        CType(Me.cbMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDatosReferenciales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcDatosReferenciales.ResumeLayout(False)
        Me.gcDatosReferenciales.PerformLayout()
        CType(Me.txtContacto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoMailing.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaNacimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoCumple.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
End Class
