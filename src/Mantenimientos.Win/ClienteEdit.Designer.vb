Partial Class ClienteEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClienteEdit))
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
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.chkMayorista = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdPerJuridica = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPerNatural = New DevExpress.XtraEditors.SimpleButton()
        Me.tabUbigeo = New DevExpress.XtraTab.XtraTabPage()
        Me.pnUbigeo = New System.Windows.Forms.Panel()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAgencia = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.cbModulo = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cbArea = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.cbZona = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDepartamento = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDistrito = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProvincia = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPais = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtUbigeo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccion2 = New DevExpress.XtraEditors.TextEdit()
        Me.btnEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAgencia2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion2 = New DevExpress.XtraEditors.TextEdit()
        Me.cbModulo2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.cbArea2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.cbZona2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDepartamento2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDistrito2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProvincia2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPais2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtUbigeo2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPerNatural = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem()
        Me.rgSexo = New DevExpress.XtraEditors.RadioGroup()
        Me.lblSexo = New DevExpress.XtraEditors.LabelControl()
        Me.chkNoCumple = New DevExpress.XtraEditors.CheckEdit()
        Me.GrupoCumple = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaNacimiento = New DevExpress.XtraEditors.DateEdit()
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
        CType(Me.chkMayorista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.tabUbigeo.SuspendLayout()
        Me.pnUbigeo.SuspendLayout()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbModulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbZona.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbigeo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtDireccion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbModulo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbArea2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbZona2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbigeo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoCumple.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoCumple, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrupoCumple.SuspendLayout()
        CType(Me.deFechaNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaNacimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.xtabPrincipal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDatosGenerales, Me.tabUbigeo, Me.XtraTabPage1})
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
        Me.PanelControl2.Controls.Add(Me.chkNoCumple)
        Me.PanelControl2.Controls.Add(Me.rgSexo)
        Me.PanelControl2.Controls.Add(Me.lblSexo)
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
        Me.PanelControl2.Controls.Add(Me.LabelControl28)
        Me.PanelControl2.Controls.Add(Me.chkMayorista)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(953, 505)
        Me.PanelControl2.TabIndex = 1
        '
        'chClienteProveedor
        '
        Me.chClienteProveedor.EditValue = "N"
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
        Me.cboCentroCosto.Filtro = Nothing
        Me.cboCentroCosto.Flag_Masivo = False
        Me.cboCentroCosto.Flag_Sede_Central = False
        Me.cboCentroCosto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCentroCosto.Location = New System.Drawing.Point(152, 451)
        Me.cboCentroCosto.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboCentroCosto.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboCentroCosto.Mostrar_Codigo = False
        Me.cboCentroCosto.Name = "cboCentroCosto"
        Me.cboCentroCosto.Siguiente_Control = True
        Me.cboCentroCosto.Size = New System.Drawing.Size(367, 22)
        Me.cboCentroCosto.TabIndex = 308
        Me.cboCentroCosto.Tabla = Nothing
        Me.cboCentroCosto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaCentroCosto
        Me.cboCentroCosto.VerRegistro = False
        '
        'btnBuscarRuc
        '
        Me.btnBuscarRuc.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.btnBuscarRuc.Appearance.Options.UseFont = True
        Me.btnBuscarRuc.Image = My.Resources.Resources.Logotipo_SUNAT_png_11
        Me.btnBuscarRuc.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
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
        Me.LabelControl15.Location = New System.Drawing.Point(530, 427)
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
        Me.LabelControl13.Location = New System.Drawing.Point(34, 424)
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
        Me.cboTipoPrecio.Filtro = Nothing
        Me.cboTipoPrecio.Flag_Masivo = False
        Me.cboTipoPrecio.Flag_Sede_Central = False
        Me.cboTipoPrecio.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoPrecio.Location = New System.Drawing.Point(623, 423)
        Me.cboTipoPrecio.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(214, 22)
        Me.cboTipoPrecio.TabIndex = 303
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.LsitaTipoPrecio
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
        Me.cboListaPrecios.Filtro = Nothing
        Me.cboListaPrecios.Flag_Masivo = False
        Me.cboListaPrecios.Flag_Sede_Central = False
        Me.cboListaPrecios.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboListaPrecios.Location = New System.Drawing.Point(152, 420)
        Me.cboListaPrecios.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboListaPrecios.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboListaPrecios.Mostrar_Codigo = False
        Me.cboListaPrecios.Name = "cboListaPrecios"
        Me.cboListaPrecios.Siguiente_Control = True
        Me.cboListaPrecios.Size = New System.Drawing.Size(367, 22)
        Me.cboListaPrecios.TabIndex = 302
        Me.cboListaPrecios.Tabla = Nothing
        Me.cboListaPrecios.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.CadenaPrecio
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
        Me.cboClienteCanalCliente.Filtro = Nothing
        Me.cboClienteCanalCliente.Flag_Masivo = False
        Me.cboClienteCanalCliente.Flag_Sede_Central = False
        Me.cboClienteCanalCliente.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboClienteCanalCliente.Location = New System.Drawing.Point(152, 345)
        Me.cboClienteCanalCliente.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboClienteCanalCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboClienteCanalCliente.Mostrar_Codigo = False
        Me.cboClienteCanalCliente.Name = "cboClienteCanalCliente"
        Me.cboClienteCanalCliente.Siguiente_Control = True
        Me.cboClienteCanalCliente.Size = New System.Drawing.Size(367, 22)
        Me.cboClienteCanalCliente.TabIndex = 301
        Me.cboClienteCanalCliente.Tabla = Nothing
        Me.cboClienteCanalCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaCanalCliente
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
        Me.LabelControl11.Location = New System.Drawing.Point(72, 392)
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
        Me.cboVendedores.Filtro = Nothing
        Me.cboVendedores.Flag_Masivo = False
        Me.cboVendedores.Flag_Sede_Central = False
        Me.cboVendedores.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedores.Location = New System.Drawing.Point(152, 390)
        Me.cboVendedores.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboVendedores.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboVendedores.Mostrar_Codigo = False
        Me.cboVendedores.Name = "cboVendedores"
        Me.cboVendedores.Siguiente_Control = True
        Me.cboVendedores.Size = New System.Drawing.Size(367, 22)
        Me.cboVendedores.TabIndex = 280
        Me.cboVendedores.Tabla = Nothing
        Me.cboVendedores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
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
        Me.cbTipoDoc.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_identidad", "tipo_identidad", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("identidad", "identidad")})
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
        Me.busPais.Filtro = "tipo_ubigeo=0"
        Me.busPais.Flag_Masivo = False
        Me.busPais.Flag_Sede_Central = False
        Me.busPais.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busPais.Location = New System.Drawing.Point(729, 120)
        Me.busPais.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.busPais.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.busPais.Mostrar_Codigo = False
        Me.busPais.Name = "busPais"
        Me.busPais.Siguiente_Control = True
        Me.busPais.Size = New System.Drawing.Size(208, 22)
        Me.busPais.TabIndex = 271
        Me.busPais.Tabla = Nothing
        Me.busPais.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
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
        Me.chActivo.Location = New System.Drawing.Point(861, 451)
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
        Me.rgExtranjero.Location = New System.Drawing.Point(152, 120)
        Me.rgExtranjero.Margin = New System.Windows.Forms.Padding(4)
        Me.rgExtranjero.MenuManager = Me.BarManager1
        Me.rgExtranjero.Name = "rgExtranjero"
        Me.rgExtranjero.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgExtranjero.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgExtranjero.Properties.Appearance.Options.UseBackColor = True
        Me.rgExtranjero.Properties.Appearance.Options.UseFont = True
        Me.rgExtranjero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgExtranjero.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Cliente Nacional"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Cliente Extranjero")})
        Me.rgExtranjero.Size = New System.Drawing.Size(669, 32)
        Me.rgExtranjero.TabIndex = 270
        Me.rgExtranjero.TabStop = False
        '
        'LabelControl28
        '
        Me.LabelControl28.AllowDrop = True
        Me.LabelControl28.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Location = New System.Drawing.Point(530, 447)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(86, 24)
        Me.LabelControl28.TabIndex = 310
        Me.LabelControl28.Text = "Mayorista  :"
        Me.LabelControl28.Visible = False
        '
        'chkMayorista
        '
        Me.chkMayorista.EditValue = "S"
        Me.chkMayorista.Location = New System.Drawing.Point(623, 453)
        Me.chkMayorista.Margin = New System.Windows.Forms.Padding(4)
        Me.chkMayorista.MenuManager = Me.BarManager1
        Me.chkMayorista.Name = "chkMayorista"
        Me.chkMayorista.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkMayorista.Properties.Appearance.Options.UseFont = True
        Me.chkMayorista.Properties.Caption = ""
        Me.chkMayorista.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMayorista.Properties.ValueChecked = "S"
        Me.chkMayorista.Properties.ValueUnchecked = "N"
        Me.chkMayorista.Size = New System.Drawing.Size(87, 22)
        Me.chkMayorista.TabIndex = 311
        Me.chkMayorista.Visible = False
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
        'tabUbigeo
        '
        Me.tabUbigeo.Controls.Add(Me.pnUbigeo)
        Me.tabUbigeo.Name = "tabUbigeo"
        Me.tabUbigeo.Size = New System.Drawing.Size(953, 538)
        Me.tabUbigeo.Text = "Ubigeo Fiscal"
        '
        'pnUbigeo
        '
        Me.pnUbigeo.Controls.Add(Me.LabelControl30)
        Me.pnUbigeo.Controls.Add(Me.cboAgencia)
        Me.pnUbigeo.Controls.Add(Me.LabelControl29)
        Me.pnUbigeo.Controls.Add(Me.LabelControl27)
        Me.pnUbigeo.Controls.Add(Me.txtObservacion)
        Me.pnUbigeo.Controls.Add(Me.cbModulo)
        Me.pnUbigeo.Controls.Add(Me.LabelControl21)
        Me.pnUbigeo.Controls.Add(Me.cbArea)
        Me.pnUbigeo.Controls.Add(Me.LabelControl24)
        Me.pnUbigeo.Controls.Add(Me.cbZona)
        Me.pnUbigeo.Controls.Add(Me.LabelControl25)
        Me.pnUbigeo.Controls.Add(Me.LabelControl20)
        Me.pnUbigeo.Controls.Add(Me.LabelControl18)
        Me.pnUbigeo.Controls.Add(Me.cboDepartamento)
        Me.pnUbigeo.Controls.Add(Me.LabelControl22)
        Me.pnUbigeo.Controls.Add(Me.cboDistrito)
        Me.pnUbigeo.Controls.Add(Me.LabelControl26)
        Me.pnUbigeo.Controls.Add(Me.LabelControl23)
        Me.pnUbigeo.Controls.Add(Me.cboProvincia)
        Me.pnUbigeo.Controls.Add(Me.LabelControl17)
        Me.pnUbigeo.Controls.Add(Me.cboPais)
        Me.pnUbigeo.Controls.Add(Me.txtUbigeo)
        Me.pnUbigeo.Controls.Add(Me.LabelControl19)
        Me.pnUbigeo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnUbigeo.Location = New System.Drawing.Point(0, 0)
        Me.pnUbigeo.Name = "pnUbigeo"
        Me.pnUbigeo.Size = New System.Drawing.Size(953, 538)
        Me.pnUbigeo.TabIndex = 210
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl30.Location = New System.Drawing.Point(502, 204)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(50, 15)
        Me.LabelControl30.TabIndex = 2283
        Me.LabelControl30.Text = "Agencia :"
        Me.LabelControl30.Visible = False
        '
        'cboAgencia
        '
        Me.cboAgencia.ActivaLimpiarSinBusqueda = False
        Me.cboAgencia.Agregar = False
        Me.cboAgencia.CargarTodo = True
        Me.cboAgencia.Codigo = Nothing
        Me.cboAgencia.Descripcion = Nothing
        Me.cboAgencia.Editar = False
        Me.cboAgencia.Filtro = ""
        Me.cboAgencia.Flag_Masivo = False
        Me.cboAgencia.Flag_Sede_Central = False
        Me.cboAgencia.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAgencia.Location = New System.Drawing.Point(565, 204)
        Me.cboAgencia.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboAgencia.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboAgencia.Mostrar_Codigo = False
        Me.cboAgencia.Name = "cboAgencia"
        Me.cboAgencia.Siguiente_Control = True
        Me.cboAgencia.Size = New System.Drawing.Size(359, 22)
        Me.cboAgencia.TabIndex = 2282
        Me.cboAgencia.Tabla = Nothing
        Me.cboAgencia.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.listaAgencias
        Me.cboAgencia.VerRegistro = False
        Me.cboAgencia.Visible = False
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Location = New System.Drawing.Point(700, 175)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl29.TabIndex = 2281
        Me.LabelControl29.Text = "Agencia"
        Me.LabelControl29.Visible = False
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl27.Location = New System.Drawing.Point(29, 252)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl27.TabIndex = 2280
        Me.LabelControl27.Text = "Observación"
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(145, 249)
        Me.txtObservacion.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtObservacion.MenuManager = Me.BarManager1
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservacion.Size = New System.Drawing.Size(779, 20)
        Me.txtObservacion.TabIndex = 274
        '
        'cbModulo
        '
        Me.cbModulo.EnterMoveNextControl = True
        Me.cbModulo.Location = New System.Drawing.Point(565, 148)
        Me.cbModulo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbModulo.Name = "cbModulo"
        Me.cbModulo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo.Properties.Appearance.Options.UseFont = True
        Me.cbModulo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbModulo.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbModulo.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbModulo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbModulo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbModulo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbModulo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cbModulo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbModulo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDMODULO", "IDMODULO", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MODULO", "MODULO")})
        Me.cbModulo.Properties.DisplayMember = "MODULO"
        Me.cbModulo.Properties.LookAndFeel.SkinName = "Black"
        Me.cbModulo.Properties.NullText = ""
        Me.cbModulo.Properties.ShowFooter = False
        Me.cbModulo.Properties.ShowHeader = False
        Me.cbModulo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbModulo.Properties.ValidateOnEnterKey = True
        Me.cbModulo.Properties.ValueMember = "IDMODULO"
        Me.cbModulo.Size = New System.Drawing.Size(359, 22)
        Me.cbModulo.TabIndex = 273
        Me.cbModulo.Visible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Location = New System.Drawing.Point(502, 154)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl21.TabIndex = 2278
        Me.LabelControl21.Text = "Modulo:"
        Me.LabelControl21.Visible = False
        '
        'cbArea
        '
        Me.cbArea.EnterMoveNextControl = True
        Me.cbArea.Location = New System.Drawing.Point(565, 118)
        Me.cbArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbArea.Name = "cbArea"
        Me.cbArea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.Appearance.Options.UseFont = True
        Me.cbArea.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbArea.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbArea.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbArea.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbArea.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbArea.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbArea.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cbArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbArea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDAREA", "IDAREA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AREA", "AREA")})
        Me.cbArea.Properties.DisplayMember = "AREA"
        Me.cbArea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbArea.Properties.NullText = ""
        Me.cbArea.Properties.ShowFooter = False
        Me.cbArea.Properties.ShowHeader = False
        Me.cbArea.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbArea.Properties.ValueMember = "IDAREA"
        Me.cbArea.Size = New System.Drawing.Size(359, 22)
        Me.cbArea.TabIndex = 272
        Me.cbArea.Visible = False
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Location = New System.Drawing.Point(502, 121)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl24.TabIndex = 2277
        Me.LabelControl24.Text = "Area :"
        Me.LabelControl24.Visible = False
        '
        'cbZona
        '
        Me.cbZona.EnterMoveNextControl = True
        Me.cbZona.Location = New System.Drawing.Point(565, 89)
        Me.cbZona.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbZona.Name = "cbZona"
        Me.cbZona.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.Appearance.Options.UseFont = True
        Me.cbZona.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbZona.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbZona.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbZona.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbZona.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbZona.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbZona.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cbZona.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbZona.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idzona", "idzona", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("zona", "zona")})
        Me.cbZona.Properties.DisplayMember = "zona"
        Me.cbZona.Properties.LookAndFeel.SkinName = "Black"
        Me.cbZona.Properties.NullText = ""
        Me.cbZona.Properties.ShowFooter = False
        Me.cbZona.Properties.ShowHeader = False
        Me.cbZona.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbZona.Properties.ValueMember = "idzona"
        Me.cbZona.Size = New System.Drawing.Size(359, 22)
        Me.cbZona.TabIndex = 271
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Location = New System.Drawing.Point(502, 92)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl25.TabIndex = 2276
        Me.LabelControl25.Text = "Zona :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Location = New System.Drawing.Point(700, 48)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl20.TabIndex = 273
        Me.LabelControl20.Text = "Comercial"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(217, 48)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl18.TabIndex = 272
        Me.LabelControl18.Text = "Estándar"
        '
        'cboDepartamento
        '
        Me.cboDepartamento.ActivaLimpiarSinBusqueda = False
        Me.cboDepartamento.Agregar = False
        Me.cboDepartamento.CargarTodo = True
        Me.cboDepartamento.Codigo = Nothing
        Me.cboDepartamento.Descripcion = Nothing
        Me.cboDepartamento.Editar = False
        Me.cboDepartamento.Filtro = "tipo_ubigeo=1"
        Me.cboDepartamento.Flag_Masivo = False
        Me.cboDepartamento.Flag_Sede_Central = False
        Me.cboDepartamento.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDepartamento.Location = New System.Drawing.Point(145, 119)
        Me.cboDepartamento.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboDepartamento.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboDepartamento.Mostrar_Codigo = False
        Me.cboDepartamento.Name = "cboDepartamento"
        Me.cboDepartamento.Siguiente_Control = True
        Me.cboDepartamento.Size = New System.Drawing.Size(324, 22)
        Me.cboDepartamento.TabIndex = 265
        Me.cboDepartamento.Tabla = Nothing
        Me.cboDepartamento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
        Me.cboDepartamento.VerRegistro = False
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl22.Location = New System.Drawing.Point(29, 175)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl22.TabIndex = 270
        Me.LabelControl22.Text = "Distrito :"
        '
        'cboDistrito
        '
        Me.cboDistrito.ActivaLimpiarSinBusqueda = False
        Me.cboDistrito.Agregar = False
        Me.cboDistrito.CargarTodo = True
        Me.cboDistrito.Codigo = Nothing
        Me.cboDistrito.Descripcion = Nothing
        Me.cboDistrito.Editar = False
        Me.cboDistrito.Filtro = "tipo_ubigeo=3"
        Me.cboDistrito.Flag_Masivo = False
        Me.cboDistrito.Flag_Sede_Central = False
        Me.cboDistrito.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDistrito.Location = New System.Drawing.Point(145, 174)
        Me.cboDistrito.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboDistrito.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboDistrito.Mostrar_Codigo = False
        Me.cboDistrito.Name = "cboDistrito"
        Me.cboDistrito.Siguiente_Control = True
        Me.cboDistrito.Size = New System.Drawing.Size(324, 22)
        Me.cboDistrito.TabIndex = 269
        Me.cboDistrito.Tabla = Nothing
        Me.cboDistrito.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
        Me.cboDistrito.VerRegistro = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl26.Location = New System.Drawing.Point(29, 122)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(85, 15)
        Me.LabelControl26.TabIndex = 268
        Me.LabelControl26.Text = "Departamento :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl23.Location = New System.Drawing.Point(29, 153)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(56, 15)
        Me.LabelControl23.TabIndex = 267
        Me.LabelControl23.Text = "Provincia :"
        '
        'cboProvincia
        '
        Me.cboProvincia.ActivaLimpiarSinBusqueda = False
        Me.cboProvincia.Agregar = False
        Me.cboProvincia.CargarTodo = True
        Me.cboProvincia.Codigo = Nothing
        Me.cboProvincia.Descripcion = Nothing
        Me.cboProvincia.Editar = False
        Me.cboProvincia.Filtro = "tipo_ubigeo=2"
        Me.cboProvincia.Flag_Masivo = False
        Me.cboProvincia.Flag_Sede_Central = False
        Me.cboProvincia.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProvincia.Location = New System.Drawing.Point(145, 148)
        Me.cboProvincia.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboProvincia.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboProvincia.Mostrar_Codigo = False
        Me.cboProvincia.Name = "cboProvincia"
        Me.cboProvincia.Siguiente_Control = True
        Me.cboProvincia.Size = New System.Drawing.Size(324, 22)
        Me.cboProvincia.TabIndex = 266
        Me.cboProvincia.Tabla = Nothing
        Me.cboProvincia.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
        Me.cboProvincia.VerRegistro = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Location = New System.Drawing.Point(29, 96)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(31, 15)
        Me.LabelControl17.TabIndex = 265
        Me.LabelControl17.Text = "Pais :"
        '
        'cboPais
        '
        Me.cboPais.ActivaLimpiarSinBusqueda = False
        Me.cboPais.Agregar = False
        Me.cboPais.CargarTodo = True
        Me.cboPais.Codigo = Nothing
        Me.cboPais.Descripcion = Nothing
        Me.cboPais.Editar = False
        Me.cboPais.Filtro = "tipo_ubigeo=0"
        Me.cboPais.Flag_Masivo = False
        Me.cboPais.Flag_Sede_Central = False
        Me.cboPais.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPais.Location = New System.Drawing.Point(145, 89)
        Me.cboPais.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboPais.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboPais.Mostrar_Codigo = False
        Me.cboPais.Name = "cboPais"
        Me.cboPais.Siguiente_Control = True
        Me.cboPais.Size = New System.Drawing.Size(208, 22)
        Me.cboPais.TabIndex = 264
        Me.cboPais.Tabla = Nothing
        Me.cboPais.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
        Me.cboPais.VerRegistro = False
        '
        'txtUbigeo
        '
        Me.txtUbigeo.Enabled = False
        Me.txtUbigeo.Location = New System.Drawing.Point(145, 207)
        Me.txtUbigeo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUbigeo.MenuManager = Me.BarManager1
        Me.txtUbigeo.Name = "txtUbigeo"
        Me.txtUbigeo.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtUbigeo.Properties.Appearance.Options.UseBackColor = True
        Me.txtUbigeo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUbigeo.Size = New System.Drawing.Size(210, 20)
        Me.txtUbigeo.TabIndex = 270
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl19.Location = New System.Drawing.Point(29, 208)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl19.TabIndex = 263
        Me.LabelControl19.Text = "Ubigeo :"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl44)
        Me.XtraTabPage1.Controls.Add(Me.txtDireccion2)
        Me.XtraTabPage1.Controls.Add(Me.btnEliminar)
        Me.XtraTabPage1.Controls.Add(Me.btnAgregar)
        Me.XtraTabPage1.Controls.Add(Me.gcPrincipal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage1.Controls.Add(Me.cboAgencia2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl33)
        Me.XtraTabPage1.Controls.Add(Me.txtObservacion2)
        Me.XtraTabPage1.Controls.Add(Me.cbModulo2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl34)
        Me.XtraTabPage1.Controls.Add(Me.cbArea2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl35)
        Me.XtraTabPage1.Controls.Add(Me.cbZona2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl36)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl37)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl38)
        Me.XtraTabPage1.Controls.Add(Me.cboDepartamento2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl39)
        Me.XtraTabPage1.Controls.Add(Me.cboDistrito2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl40)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl41)
        Me.XtraTabPage1.Controls.Add(Me.cboProvincia2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl42)
        Me.XtraTabPage1.Controls.Add(Me.cboPais2)
        Me.XtraTabPage1.Controls.Add(Me.txtUbigeo2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl43)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(953, 538)
        Me.XtraTabPage1.Text = "Ubigeo Locales"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl44.Location = New System.Drawing.Point(33, 193)
        Me.LabelControl44.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(49, 14)
        Me.LabelControl44.TabIndex = 2311
        Me.LabelControl44.Text = "Dirección"
        '
        'txtDireccion2
        '
        Me.txtDireccion2.Location = New System.Drawing.Point(149, 190)
        Me.txtDireccion2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDireccion2.MenuManager = Me.BarManager1
        Me.txtDireccion2.Name = "txtDireccion2"
        Me.txtDireccion2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccion2.Size = New System.Drawing.Size(671, 20)
        Me.txtDireccion2.TabIndex = 2310
        '
        'btnEliminar
        '
        Me.btnEliminar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnEliminar.Appearance.Options.UseFont = True
        Me.btnEliminar.Image = My.Resources.Resources.delete
        Me.btnEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnEliminar.Location = New System.Drawing.Point(889, 220)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(39, 23)
        Me.btnEliminar.TabIndex = 2309
        '
        'btnAgregar
        '
        Me.btnAgregar.Image = My.Resources.Resources.add3
        Me.btnAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAgregar.Location = New System.Drawing.Point(844, 220)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(39, 23)
        Me.btnAgregar.TabIndex = 2308
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 249)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.Size = New System.Drawing.Size(954, 281)
        Me.gcPrincipal.TabIndex = 2307
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Numero Identidad"
        Me.GridColumn1.FieldName = "NUMERO_IDENTIDAD"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 112
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Agencia"
        Me.GridColumn2.FieldName = "AGENCIA"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Dirección"
        Me.GridColumn3.FieldName = "DIRECCION"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Departamento"
        Me.GridColumn4.FieldName = "DEPARTAMENTO"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 93
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Provincia"
        Me.GridColumn5.FieldName = "PROVINCIA"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Distrito"
        Me.GridColumn6.FieldName = "DISTRITO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Zona"
        Me.GridColumn7.FieldName = "ZONA"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "idagencia"
        Me.GridColumn8.FieldName = "IDAGENCIA"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "idzona"
        Me.GridColumn9.FieldName = "IDZONA"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "ubigeo"
        Me.GridColumn10.FieldName = "UBIGEO"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "idpersona"
        Me.GridColumn11.FieldName = "IDPERSONA"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "secuencia"
        Me.GridColumn12.FieldName = "secuencia"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl31.Location = New System.Drawing.Point(506, 161)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(50, 15)
        Me.LabelControl31.TabIndex = 2306
        Me.LabelControl31.Text = "Agencia :"
        '
        'cboAgencia2
        '
        Me.cboAgencia2.ActivaLimpiarSinBusqueda = False
        Me.cboAgencia2.Agregar = False
        Me.cboAgencia2.CargarTodo = True
        Me.cboAgencia2.Codigo = Nothing
        Me.cboAgencia2.Descripcion = Nothing
        Me.cboAgencia2.Editar = False
        Me.cboAgencia2.Filtro = ""
        Me.cboAgencia2.Flag_Masivo = False
        Me.cboAgencia2.Flag_Sede_Central = False
        Me.cboAgencia2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAgencia2.Location = New System.Drawing.Point(569, 158)
        Me.cboAgencia2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboAgencia2.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboAgencia2.Mostrar_Codigo = False
        Me.cboAgencia2.Name = "cboAgencia2"
        Me.cboAgencia2.Siguiente_Control = True
        Me.cboAgencia2.Size = New System.Drawing.Size(359, 22)
        Me.cboAgencia2.TabIndex = 2305
        Me.cboAgencia2.Tabla = Nothing
        Me.cboAgencia2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.listaAgencias
        Me.cboAgencia2.VerRegistro = False
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Location = New System.Drawing.Point(704, 131)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl32.TabIndex = 2304
        Me.LabelControl32.Text = "Agencia"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl33.Location = New System.Drawing.Point(33, 221)
        Me.LabelControl33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl33.TabIndex = 2303
        Me.LabelControl33.Text = "Observación"
        Me.LabelControl33.Visible = False
        '
        'txtObservacion2
        '
        Me.txtObservacion2.Location = New System.Drawing.Point(149, 218)
        Me.txtObservacion2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtObservacion2.MenuManager = Me.BarManager1
        Me.txtObservacion2.Name = "txtObservacion2"
        Me.txtObservacion2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservacion2.Size = New System.Drawing.Size(671, 20)
        Me.txtObservacion2.TabIndex = 2299
        Me.txtObservacion2.Visible = False
        '
        'cbModulo2
        '
        Me.cbModulo2.EnterMoveNextControl = True
        Me.cbModulo2.Location = New System.Drawing.Point(569, 105)
        Me.cbModulo2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbModulo2.Name = "cbModulo2"
        Me.cbModulo2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo2.Properties.Appearance.Options.UseFont = True
        Me.cbModulo2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbModulo2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbModulo2.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo2.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbModulo2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo2.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbModulo2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbModulo2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbModulo2.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbModulo2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cbModulo2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbModulo2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDMODULO", "IDMODULO", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MODULO", "MODULO")})
        Me.cbModulo2.Properties.DisplayMember = "MODULO"
        Me.cbModulo2.Properties.LookAndFeel.SkinName = "Black"
        Me.cbModulo2.Properties.NullText = ""
        Me.cbModulo2.Properties.ShowFooter = False
        Me.cbModulo2.Properties.ShowHeader = False
        Me.cbModulo2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbModulo2.Properties.ValidateOnEnterKey = True
        Me.cbModulo2.Properties.ValueMember = "IDMODULO"
        Me.cbModulo2.Size = New System.Drawing.Size(359, 22)
        Me.cbModulo2.TabIndex = 2298
        Me.cbModulo2.Visible = False
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Location = New System.Drawing.Point(506, 111)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl34.TabIndex = 2302
        Me.LabelControl34.Text = "Modulo:"
        Me.LabelControl34.Visible = False
        '
        'cbArea2
        '
        Me.cbArea2.EnterMoveNextControl = True
        Me.cbArea2.Location = New System.Drawing.Point(569, 78)
        Me.cbArea2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbArea2.Name = "cbArea2"
        Me.cbArea2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea2.Properties.Appearance.Options.UseFont = True
        Me.cbArea2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbArea2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbArea2.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea2.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbArea2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea2.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbArea2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbArea2.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbArea2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cbArea2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbArea2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDAREA", "IDAREA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AREA", "AREA")})
        Me.cbArea2.Properties.DisplayMember = "AREA"
        Me.cbArea2.Properties.LookAndFeel.SkinName = "Black"
        Me.cbArea2.Properties.NullText = ""
        Me.cbArea2.Properties.ShowFooter = False
        Me.cbArea2.Properties.ShowHeader = False
        Me.cbArea2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbArea2.Properties.ValueMember = "IDAREA"
        Me.cbArea2.Size = New System.Drawing.Size(359, 22)
        Me.cbArea2.TabIndex = 2295
        Me.cbArea2.Visible = False
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Location = New System.Drawing.Point(506, 81)
        Me.LabelControl35.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl35.TabIndex = 2301
        Me.LabelControl35.Text = "Area :"
        Me.LabelControl35.Visible = False
        '
        'cbZona2
        '
        Me.cbZona2.EnterMoveNextControl = True
        Me.cbZona2.Location = New System.Drawing.Point(569, 51)
        Me.cbZona2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbZona2.Name = "cbZona2"
        Me.cbZona2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona2.Properties.Appearance.Options.UseFont = True
        Me.cbZona2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbZona2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbZona2.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona2.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbZona2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona2.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbZona2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbZona2.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbZona2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cbZona2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbZona2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idzona", "idzona", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("zona", "zona")})
        Me.cbZona2.Properties.DisplayMember = "zona"
        Me.cbZona2.Properties.LookAndFeel.SkinName = "Black"
        Me.cbZona2.Properties.NullText = ""
        Me.cbZona2.Properties.ShowFooter = False
        Me.cbZona2.Properties.ShowHeader = False
        Me.cbZona2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbZona2.Properties.ValueMember = "idzona"
        Me.cbZona2.Size = New System.Drawing.Size(359, 22)
        Me.cbZona2.TabIndex = 2294
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Location = New System.Drawing.Point(506, 54)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl36.TabIndex = 2300
        Me.LabelControl36.Text = "Zona :"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Location = New System.Drawing.Point(704, 19)
        Me.LabelControl37.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl37.TabIndex = 2297
        Me.LabelControl37.Text = "Comercial"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Location = New System.Drawing.Point(221, 19)
        Me.LabelControl38.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl38.TabIndex = 2296
        Me.LabelControl38.Text = "Estándar"
        '
        'cboDepartamento2
        '
        Me.cboDepartamento2.ActivaLimpiarSinBusqueda = False
        Me.cboDepartamento2.Agregar = False
        Me.cboDepartamento2.CargarTodo = True
        Me.cboDepartamento2.Codigo = Nothing
        Me.cboDepartamento2.Descripcion = Nothing
        Me.cboDepartamento2.Editar = False
        Me.cboDepartamento2.Filtro = "tipo_ubigeo=1"
        Me.cboDepartamento2.Flag_Masivo = False
        Me.cboDepartamento2.Flag_Sede_Central = False
        Me.cboDepartamento2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDepartamento2.Location = New System.Drawing.Point(149, 79)
        Me.cboDepartamento2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboDepartamento2.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboDepartamento2.Mostrar_Codigo = False
        Me.cboDepartamento2.Name = "cboDepartamento2"
        Me.cboDepartamento2.Siguiente_Control = True
        Me.cboDepartamento2.Size = New System.Drawing.Size(324, 22)
        Me.cboDepartamento2.TabIndex = 2287
        Me.cboDepartamento2.Tabla = Nothing
        Me.cboDepartamento2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
        Me.cboDepartamento2.VerRegistro = False
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl39.Location = New System.Drawing.Point(33, 132)
        Me.LabelControl39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl39.TabIndex = 2292
        Me.LabelControl39.Text = "Distrito :"
        '
        'cboDistrito2
        '
        Me.cboDistrito2.ActivaLimpiarSinBusqueda = False
        Me.cboDistrito2.Agregar = False
        Me.cboDistrito2.CargarTodo = True
        Me.cboDistrito2.Codigo = Nothing
        Me.cboDistrito2.Descripcion = Nothing
        Me.cboDistrito2.Editar = False
        Me.cboDistrito2.Filtro = "tipo_ubigeo=3"
        Me.cboDistrito2.Flag_Masivo = False
        Me.cboDistrito2.Flag_Sede_Central = False
        Me.cboDistrito2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDistrito2.Location = New System.Drawing.Point(149, 131)
        Me.cboDistrito2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboDistrito2.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboDistrito2.Mostrar_Codigo = False
        Me.cboDistrito2.Name = "cboDistrito2"
        Me.cboDistrito2.Siguiente_Control = True
        Me.cboDistrito2.Size = New System.Drawing.Size(324, 22)
        Me.cboDistrito2.TabIndex = 2291
        Me.cboDistrito2.Tabla = Nothing
        Me.cboDistrito2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
        Me.cboDistrito2.VerRegistro = False
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl40.Location = New System.Drawing.Point(33, 82)
        Me.LabelControl40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(85, 15)
        Me.LabelControl40.TabIndex = 2290
        Me.LabelControl40.Text = "Departamento :"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl41.Location = New System.Drawing.Point(33, 110)
        Me.LabelControl41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(56, 15)
        Me.LabelControl41.TabIndex = 2289
        Me.LabelControl41.Text = "Provincia :"
        '
        'cboProvincia2
        '
        Me.cboProvincia2.ActivaLimpiarSinBusqueda = False
        Me.cboProvincia2.Agregar = False
        Me.cboProvincia2.CargarTodo = True
        Me.cboProvincia2.Codigo = Nothing
        Me.cboProvincia2.Descripcion = Nothing
        Me.cboProvincia2.Editar = False
        Me.cboProvincia2.Filtro = "tipo_ubigeo=2"
        Me.cboProvincia2.Flag_Masivo = False
        Me.cboProvincia2.Flag_Sede_Central = False
        Me.cboProvincia2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProvincia2.Location = New System.Drawing.Point(149, 105)
        Me.cboProvincia2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboProvincia2.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboProvincia2.Mostrar_Codigo = False
        Me.cboProvincia2.Name = "cboProvincia2"
        Me.cboProvincia2.Siguiente_Control = True
        Me.cboProvincia2.Size = New System.Drawing.Size(324, 22)
        Me.cboProvincia2.TabIndex = 2288
        Me.cboProvincia2.Tabla = Nothing
        Me.cboProvincia2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
        Me.cboProvincia2.VerRegistro = False
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Location = New System.Drawing.Point(33, 58)
        Me.LabelControl42.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(31, 15)
        Me.LabelControl42.TabIndex = 2286
        Me.LabelControl42.Text = "Pais :"
        '
        'cboPais2
        '
        Me.cboPais2.ActivaLimpiarSinBusqueda = False
        Me.cboPais2.Agregar = False
        Me.cboPais2.CargarTodo = True
        Me.cboPais2.Codigo = Nothing
        Me.cboPais2.Descripcion = Nothing
        Me.cboPais2.Editar = False
        Me.cboPais2.Filtro = "tipo_ubigeo=0"
        Me.cboPais2.Flag_Masivo = False
        Me.cboPais2.Flag_Sede_Central = False
        Me.cboPais2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPais2.Location = New System.Drawing.Point(149, 51)
        Me.cboPais2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboPais2.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboPais2.Mostrar_Codigo = False
        Me.cboPais2.Name = "cboPais2"
        Me.cboPais2.Siguiente_Control = True
        Me.cboPais2.Size = New System.Drawing.Size(208, 22)
        Me.cboPais2.TabIndex = 2285
        Me.cboPais2.Tabla = Nothing
        Me.cboPais2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ListaUbigeo
        Me.cboPais2.VerRegistro = False
        '
        'txtUbigeo2
        '
        Me.txtUbigeo2.Enabled = False
        Me.txtUbigeo2.Location = New System.Drawing.Point(149, 157)
        Me.txtUbigeo2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUbigeo2.MenuManager = Me.BarManager1
        Me.txtUbigeo2.Name = "txtUbigeo2"
        Me.txtUbigeo2.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtUbigeo2.Properties.Appearance.Options.UseBackColor = True
        Me.txtUbigeo2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUbigeo2.Size = New System.Drawing.Size(210, 20)
        Me.txtUbigeo2.TabIndex = 2293
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl43.Location = New System.Drawing.Point(33, 158)
        Me.LabelControl43.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl43.TabIndex = 2284
        Me.LabelControl43.Text = "Ubigeo :"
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
        'rgSexo
        '
        Me.rgSexo.EditValue = ""
        Me.rgSexo.Location = New System.Drawing.Point(618, 395)
        Me.rgSexo.Margin = New System.Windows.Forms.Padding(4)
        Me.rgSexo.MenuManager = Me.BarManager1
        Me.rgSexo.Name = "rgSexo"
        Me.rgSexo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSexo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgSexo.Properties.Appearance.Options.UseBackColor = True
        Me.rgSexo.Properties.Appearance.Options.UseFont = True
        Me.rgSexo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgSexo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("M", "Femenino"), New DevExpress.XtraEditors.Controls.RadioGroupItem("H", "Masculino")})
        Me.rgSexo.Size = New System.Drawing.Size(194, 25)
        Me.rgSexo.TabIndex = 314
        Me.rgSexo.TabStop = False
        '
        'lblSexo
        '
        Me.lblSexo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexo.Location = New System.Drawing.Point(531, 398)
        Me.lblSexo.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblSexo.Name = "lblSexo"
        Me.lblSexo.Size = New System.Drawing.Size(47, 15)
        Me.lblSexo.TabIndex = 313
        Me.lblSexo.Text = "Genero :"
        '
        'chkNoCumple
        '
        Me.chkNoCumple.EditValue = "S"
        Me.chkNoCumple.Location = New System.Drawing.Point(623, 369)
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
        Me.chkNoCumple.TabIndex = 315
        Me.chkNoCumple.TabStop = False
        '
        'GrupoCumple
        '
        Me.GrupoCumple.Controls.Add(Me.LabelControl45)
        Me.GrupoCumple.Controls.Add(Me.deFechaNacimiento)
        Me.GrupoCumple.Location = New System.Drawing.Point(623, 313)
        Me.GrupoCumple.Margin = New System.Windows.Forms.Padding(4)
        Me.GrupoCumple.Name = "GrupoCumple"
        Me.GrupoCumple.Size = New System.Drawing.Size(208, 56)
        Me.GrupoCumple.TabIndex = 316
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Location = New System.Drawing.Point(8, 1)
        Me.LabelControl45.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(189, 19)
        Me.LabelControl45.TabIndex = 226
        Me.LabelControl45.Text = "Descto por Cumpleaños"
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
        Me.deFechaNacimiento.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaNacimiento.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaNacimiento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaNacimiento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaNacimiento.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaNacimiento.Size = New System.Drawing.Size(130, 24)
        Me.deFechaNacimiento.TabIndex = 225
        '
        'ClienteEdit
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
        Me.Name = "ClienteEdit"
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
        CType(Me.chkMayorista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.tabUbigeo.ResumeLayout(False)
        Me.pnUbigeo.ResumeLayout(False)
        Me.pnUbigeo.PerformLayout()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbModulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbZona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbigeo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.txtDireccion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbModulo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbArea2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbZona2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbigeo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoCumple.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoCumple, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrupoCumple.ResumeLayout(False)
        Me.GrupoCumple.PerformLayout()
        CType(Me.deFechaNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaNacimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private TB_Dist As DataTable
End Class
