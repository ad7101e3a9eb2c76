Partial Class SucursalesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.pageGeneral = New System.Windows.Forms.TabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cbAlmacenConsignacion = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtPuertoTicketera = New DevExpress.XtraEditors.TextEdit()
        Me.rgTipoNegocio = New DevExpress.XtraEditors.RadioGroup()
        Me.cboCanal = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipoPrecio = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboListaPrecios = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboAlmacen = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtRubro = New DevExpress.XtraEditors.TextEdit()
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.txtDireccion2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDireccion1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkConsignacion = New DevExpress.XtraEditors.CheckEdit()
        Me.chkTermica = New DevExpress.XtraEditors.CheckEdit()
        Me.cbTipoSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.chkCPE = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMarca = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPuntoEmision = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtSucursal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chkActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAbreviado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCentroCosto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.pageMarca = New System.Windows.Forms.TabPage()
        Me.gcListaMarcas = New DevExpress.XtraGrid.GridControl()
        Me.gvListaMarcas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkListaMarcaActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblZona = New DevExpress.XtraEditors.LabelControl()
        Me.cboZona = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.txtLatitudY = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLongitudX = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtM2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDepartamento = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDistrito = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProvincia = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.busPais = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.chkFlagCC = New DevExpress.XtraEditors.CheckEdit()
        Me.cboCentroComercial = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboOperador = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUbigeo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.tabCuentaBanco = New System.Windows.Forms.TabPage()
        Me.gcCuenta = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DESCRIPCION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CUENTA_BANCO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SECUENCIA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CUENTA_BANCOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IDSUCURSAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CODIGO_MONEDAS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CUENTAS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CODIGO_BANCOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdEliminarOC = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAgregarOC = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.busCuenta = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.tabUsuario = New System.Windows.Forms.TabPage()
        Me.gcUsuario = New DevExpress.XtraGrid.GridControl()
        Me.gvUsuario = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdEliminarU = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAgregarU = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.busUsuario = New Mantenimientos.Win.UC_Buscador_Nuevo()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.pageGeneral.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cbAlmacenConsignacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuertoTicketera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgTipoNegocio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRubro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkConsignacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTermica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageMarca.SuspendLayout()
        CType(Me.gcListaMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvListaMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkListaMarcaActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cboZona.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLatitudY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLongitudX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagCC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCentroComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOperador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbigeo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCuentaBanco.SuspendLayout()
        CType(Me.gcCuenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.tabUsuario.SuspendLayout()
        CType(Me.gcUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 6
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.BarAppearance.Normal.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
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
        Me.BarStaticItem1.Caption = "Sucursal"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.barDockControlTop.Size = New System.Drawing.Size(630, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 578)
        Me.barDockControlBottom.Size = New System.Drawing.Size(630, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 548)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(630, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 548)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.pageGeneral)
        Me.TabControl1.Controls.Add(Me.pageMarca)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tabCuentaBanco)
        Me.TabControl1.Controls.Add(Me.tabUsuario)
        Me.TabControl1.Location = New System.Drawing.Point(10, 35)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(611, 545)
        Me.TabControl1.TabIndex = 70
        '
        'pageGeneral
        '
        Me.pageGeneral.Controls.Add(Me.GroupControl1)
        Me.pageGeneral.Controls.Add(Me.GroupControl2)
        Me.pageGeneral.Location = New System.Drawing.Point(4, 22)
        Me.pageGeneral.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pageGeneral.Name = "pageGeneral"
        Me.pageGeneral.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pageGeneral.Size = New System.Drawing.Size(603, 519)
        Me.pageGeneral.TabIndex = 0
        Me.pageGeneral.Text = "General"
        Me.pageGeneral.UseVisualStyleBackColor = True
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.cbAlmacenConsignacion)
        Me.GroupControl1.Controls.Add(Me.cbMarca)
        Me.GroupControl1.Controls.Add(Me.txtPuertoTicketera)
        Me.GroupControl1.Controls.Add(Me.rgTipoNegocio)
        Me.GroupControl1.Controls.Add(Me.cboCanal)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.cboTipoPrecio)
        Me.GroupControl1.Controls.Add(Me.cboListaPrecios)
        Me.GroupControl1.Controls.Add(Me.cboAlmacen)
        Me.GroupControl1.Controls.Add(Me.txtRubro)
        Me.GroupControl1.Controls.Add(Me.txtTelefono)
        Me.GroupControl1.Controls.Add(Me.txtDireccion2)
        Me.GroupControl1.Controls.Add(Me.txtDireccion1)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtNombre)
        Me.GroupControl1.Controls.Add(Me.LabelControl33)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 197)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(587, 318)
        Me.GroupControl1.TabIndex = 66
        Me.GroupControl1.Text = "Establecimiento"
        '
        'cbAlmacenConsignacion
        '
        Me.cbAlmacenConsignacion.EnterMoveNextControl = True
        Me.cbAlmacenConsignacion.Location = New System.Drawing.Point(118, 169)
        Me.cbAlmacenConsignacion.Name = "cbAlmacenConsignacion"
        Me.cbAlmacenConsignacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAlmacenConsignacion.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacenConsignacion.Properties.Appearance.Options.UseTextOptions = True
        Me.cbAlmacenConsignacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbAlmacenConsignacion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAlmacenConsignacion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacenConsignacion.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbAlmacenConsignacion.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbAlmacenConsignacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAlmacenConsignacion.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cbAlmacenConsignacion.Properties.DisplayMember = "almacen"
        Me.cbAlmacenConsignacion.Properties.LookAndFeel.SkinName = "Black"
        Me.cbAlmacenConsignacion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbAlmacenConsignacion.Properties.NullText = ""
        Me.cbAlmacenConsignacion.Properties.ShowFooter = False
        Me.cbAlmacenConsignacion.Properties.ShowHeader = False
        Me.cbAlmacenConsignacion.Properties.ValueMember = "idalmacen"
        Me.cbAlmacenConsignacion.Size = New System.Drawing.Size(300, 22)
        Me.cbAlmacenConsignacion.TabIndex = 252
        '
        'cbMarca
        '
        Me.cbMarca.EnterMoveNextControl = True
        Me.cbMarca.Location = New System.Drawing.Point(118, 47)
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
        Me.cbMarca.TabIndex = 249
        '
        'txtPuertoTicketera
        '
        Me.txtPuertoTicketera.EditValue = ""
        Me.txtPuertoTicketera.Location = New System.Drawing.Point(118, 247)
        Me.txtPuertoTicketera.MenuManager = Me.BarManager1
        Me.txtPuertoTicketera.Name = "txtPuertoTicketera"
        Me.txtPuertoTicketera.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPuertoTicketera.Size = New System.Drawing.Size(163, 20)
        Me.txtPuertoTicketera.TabIndex = 176
        '
        'rgTipoNegocio
        '
        Me.rgTipoNegocio.EditValue = "R"
        Me.rgTipoNegocio.Enabled = False
        Me.rgTipoNegocio.Location = New System.Drawing.Point(118, 269)
        Me.rgTipoNegocio.MenuManager = Me.BarManager1
        Me.rgTipoNegocio.Name = "rgTipoNegocio"
        Me.rgTipoNegocio.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoNegocio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgTipoNegocio.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoNegocio.Properties.Appearance.Options.UseFont = True
        Me.rgTipoNegocio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoNegocio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("R", "Retrail"), New DevExpress.XtraEditors.Controls.RadioGroupItem("F", "Fast Food", False), New DevExpress.XtraEditors.Controls.RadioGroupItem("R", "Restaurant", False)})
        Me.rgTipoNegocio.Properties.LookAndFeel.SkinName = "Black"
        Me.rgTipoNegocio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgTipoNegocio.Size = New System.Drawing.Size(299, 27)
        Me.rgTipoNegocio.TabIndex = 174
        '
        'cboCanal
        '
        Me.cboCanal.ActivaLimpiarSinBusqueda = False
        Me.cboCanal.Agregar = False
        Me.cboCanal.Appearance.BackColor = System.Drawing.Color.White
        Me.cboCanal.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.cboCanal.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.cboCanal.Appearance.Options.UseBackColor = True
        Me.cboCanal.Appearance.Options.UseBorderColor = True
        Me.cboCanal.CargarTodo = True
        Me.cboCanal.Codigo = Nothing
        Me.cboCanal.Descripcion = Nothing
        Me.cboCanal.Editar = False
        Me.cboCanal.Filtro = Nothing
        Me.cboCanal.Flag_Masivo = False
        Me.cboCanal.Flag_Sede_Central = False
        Me.cboCanal.Fuente = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCanal.Location = New System.Drawing.Point(118, 196)
        Me.cboCanal.LookAndFeel.SkinName = "Black"
        Me.cboCanal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCanal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboCanal.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboCanal.Mostrar_Codigo = False
        Me.cboCanal.Name = "cboCanal"
        Me.cboCanal.Siguiente_Control = True
        Me.cboCanal.Size = New System.Drawing.Size(248, 22)
        Me.cboCanal.TabIndex = 172
        Me.cboCanal.Tabla = Nothing
        Me.cboCanal.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.CanalVenta
        Me.cboCanal.VerRegistro = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(372, 226)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl5.TabIndex = 78
        Me.LabelControl5.Text = "Tipo Precio :"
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
        Me.cboTipoPrecio.Location = New System.Drawing.Point(445, 222)
        Me.cboTipoPrecio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(132, 22)
        Me.cboTipoPrecio.TabIndex = 77
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.tipo_precio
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
        Me.cboListaPrecios.Location = New System.Drawing.Point(118, 222)
        Me.cboListaPrecios.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboListaPrecios.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboListaPrecios.Mostrar_Codigo = False
        Me.cboListaPrecios.Name = "cboListaPrecios"
        Me.cboListaPrecios.Siguiente_Control = True
        Me.cboListaPrecios.Size = New System.Drawing.Size(248, 22)
        Me.cboListaPrecios.TabIndex = 75
        Me.cboListaPrecios.Tabla = Nothing
        Me.cboListaPrecios.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Lista_Precio
        Me.cboListaPrecios.VerRegistro = False
        '
        'cboAlmacen
        '
        Me.cboAlmacen.ActivaLimpiarSinBusqueda = False
        Me.cboAlmacen.Agregar = False
        Me.cboAlmacen.CargarTodo = True
        Me.cboAlmacen.Codigo = Nothing
        Me.cboAlmacen.Descripcion = Nothing
        Me.cboAlmacen.Editar = False
        Me.cboAlmacen.Filtro = Nothing
        Me.cboAlmacen.Flag_Masivo = False
        Me.cboAlmacen.Flag_Sede_Central = False
        Me.cboAlmacen.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAlmacen.Location = New System.Drawing.Point(118, 145)
        Me.cboAlmacen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAlmacen.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboAlmacen.Mostrar_Codigo = False
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Siguiente_Control = True
        Me.cboAlmacen.Size = New System.Drawing.Size(300, 22)
        Me.cboAlmacen.TabIndex = 73
        Me.cboAlmacen.Tabla = Nothing
        Me.cboAlmacen.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacen
        Me.cboAlmacen.VerRegistro = False
        '
        'txtRubro
        '
        Me.txtRubro.EditValue = ""
        Me.txtRubro.Location = New System.Drawing.Point(118, 121)
        Me.txtRubro.MenuManager = Me.BarManager1
        Me.txtRubro.Name = "txtRubro"
        Me.txtRubro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRubro.Size = New System.Drawing.Size(172, 20)
        Me.txtRubro.TabIndex = 72
        '
        'txtTelefono
        '
        Me.txtTelefono.EditValue = ""
        Me.txtTelefono.Location = New System.Drawing.Point(358, 122)
        Me.txtTelefono.MenuManager = Me.BarManager1
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTelefono.Size = New System.Drawing.Size(163, 20)
        Me.txtTelefono.TabIndex = 70
        '
        'txtDireccion2
        '
        Me.txtDireccion2.Location = New System.Drawing.Point(118, 97)
        Me.txtDireccion2.MenuManager = Me.BarManager1
        Me.txtDireccion2.Name = "txtDireccion2"
        Me.txtDireccion2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccion2.Properties.MaxLength = 40
        Me.txtDireccion2.Size = New System.Drawing.Size(403, 20)
        Me.txtDireccion2.TabIndex = 68
        '
        'txtDireccion1
        '
        Me.txtDireccion1.Location = New System.Drawing.Point(118, 73)
        Me.txtDireccion1.MenuManager = Me.BarManager1
        Me.txtDireccion1.Name = "txtDireccion1"
        Me.txtDireccion1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccion1.Properties.MaxLength = 40
        Me.txtDireccion1.Size = New System.Drawing.Size(403, 20)
        Me.txtDireccion1.TabIndex = 66
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Location = New System.Drawing.Point(296, 125)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(57, 14)
        Me.LabelControl6.TabIndex = 65
        Me.LabelControl6.Text = "Teléfono :"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(118, 24)
        Me.txtNombre.MenuManager = Me.BarManager1
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre.Size = New System.Drawing.Size(300, 20)
        Me.txtNombre.TabIndex = 63
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl33.Location = New System.Drawing.Point(11, 163)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl33.TabIndex = 251
        Me.LabelControl33.Text = "Almacén " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consignacion :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Location = New System.Drawing.Point(11, 50)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl16.TabIndex = 250
        Me.LabelControl16.Text = "Marca :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl13.Location = New System.Drawing.Point(11, 249)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(100, 14)
        Me.LabelControl13.TabIndex = 175
        Me.LabelControl13.Text = "Puerto Ticketera :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl12.Location = New System.Drawing.Point(10, 202)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl12.TabIndex = 173
        Me.LabelControl12.Text = "Canal Venta :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(10, 226)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl4.TabIndex = 76
        Me.LabelControl4.Text = "Lista Precios :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl11.Location = New System.Drawing.Point(12, 143)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl11.TabIndex = 74
        Me.LabelControl11.Text = "Almacén :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(11, 123)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl10.TabIndex = 71
        Me.LabelControl10.Text = "Giro/Rubro :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl9.Location = New System.Drawing.Point(10, 100)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl9.TabIndex = 69
        Me.LabelControl9.Text = "Dirección 2 :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Location = New System.Drawing.Point(10, 76)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl8.TabIndex = 67
        Me.LabelControl8.Text = "Dirección 1 :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(11, 27)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(51, 14)
        Me.LabelControl3.TabIndex = 64
        Me.LabelControl3.Text = "Nombre :"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.chkConsignacion)
        Me.GroupControl2.Controls.Add(Me.chkTermica)
        Me.GroupControl2.Controls.Add(Me.cbTipoSucursal)
        Me.GroupControl2.Controls.Add(Me.LabelControl31)
        Me.GroupControl2.Controls.Add(Me.chkCPE)
        Me.GroupControl2.Controls.Add(Me.chkMarca)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.cboPuntoEmision)
        Me.GroupControl2.Controls.Add(Me.txtSucursal)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.chkActivo)
        Me.GroupControl2.Controls.Add(Me.txtAbreviado)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.cboCentroCosto)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 6)
        Me.GroupControl2.LookAndFeel.SkinName = "Blue"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(587, 185)
        Me.GroupControl2.TabIndex = 65
        Me.GroupControl2.Text = "Datos Generales"
        '
        'chkConsignacion
        '
        Me.chkConsignacion.EditValue = "0"
        Me.chkConsignacion.Location = New System.Drawing.Point(400, 154)
        Me.chkConsignacion.MenuManager = Me.BarManager1
        Me.chkConsignacion.Name = "chkConsignacion"
        Me.chkConsignacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkConsignacion.Properties.Appearance.Options.UseFont = True
        Me.chkConsignacion.Properties.Caption = "Flag Consignación"
        Me.chkConsignacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkConsignacion.Properties.ValueChecked = "S"
        Me.chkConsignacion.Properties.ValueUnchecked = "N"
        Me.chkConsignacion.Size = New System.Drawing.Size(122, 22)
        Me.chkConsignacion.TabIndex = 254
        '
        'chkTermica
        '
        Me.chkTermica.Location = New System.Drawing.Point(297, 154)
        Me.chkTermica.MenuManager = Me.BarManager1
        Me.chkTermica.Name = "chkTermica"
        Me.chkTermica.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkTermica.Properties.Appearance.Options.UseFont = True
        Me.chkTermica.Properties.Caption = "Flag Matricial"
        Me.chkTermica.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkTermica.Properties.ValueChecked = "1"
        Me.chkTermica.Properties.ValueUnchecked = "0"
        Me.chkTermica.Size = New System.Drawing.Size(97, 22)
        Me.chkTermica.TabIndex = 253
        '
        'cbTipoSucursal
        '
        Me.cbTipoSucursal.EnterMoveNextControl = True
        Me.cbTipoSucursal.Location = New System.Drawing.Point(110, 126)
        Me.cbTipoSucursal.Name = "cbTipoSucursal"
        Me.cbTipoSucursal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbTipoSucursal.Properties.Appearance.Options.UseTextOptions = True
        Me.cbTipoSucursal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTipoSucursal.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoSucursal.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbTipoSucursal.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbTipoSucursal.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTipoSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoSucursal.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDTIPO_SUCURSAL", "IDTIPO_SUCURSAL", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TIPO_SUCURSAL", "TIPO_SUCURSAL")})
        Me.cbTipoSucursal.Properties.DisplayMember = "TIPO_SUCURSAL"
        Me.cbTipoSucursal.Properties.LookAndFeel.SkinName = "Black"
        Me.cbTipoSucursal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTipoSucursal.Properties.NullText = ""
        Me.cbTipoSucursal.Properties.ShowFooter = False
        Me.cbTipoSucursal.Properties.ShowHeader = False
        Me.cbTipoSucursal.Properties.ValueMember = "IDTIPO_SUCURSAL"
        Me.cbTipoSucursal.Size = New System.Drawing.Size(300, 22)
        Me.cbTipoSucursal.TabIndex = 251
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Location = New System.Drawing.Point(11, 129)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl31.TabIndex = 252
        Me.LabelControl31.Text = "Tipo Sucursal :"
        '
        'chkCPE
        '
        Me.chkCPE.Location = New System.Drawing.Point(214, 154)
        Me.chkCPE.MenuManager = Me.BarManager1
        Me.chkCPE.Name = "chkCPE"
        Me.chkCPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkCPE.Properties.Appearance.Options.UseFont = True
        Me.chkCPE.Properties.Caption = "Flag CPE"
        Me.chkCPE.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCPE.Properties.ValueChecked = "1"
        Me.chkCPE.Properties.ValueUnchecked = "0"
        Me.chkCPE.Size = New System.Drawing.Size(76, 22)
        Me.chkCPE.TabIndex = 61
        '
        'chkMarca
        '
        Me.chkMarca.Location = New System.Drawing.Point(110, 154)
        Me.chkMarca.MenuManager = Me.BarManager1
        Me.chkMarca.Name = "chkMarca"
        Me.chkMarca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkMarca.Properties.Appearance.Options.UseFont = True
        Me.chkMarca.Properties.Caption = "Flag Marca"
        Me.chkMarca.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMarca.Properties.ValueChecked = "S"
        Me.chkMarca.Properties.ValueUnchecked = "N"
        Me.chkMarca.Size = New System.Drawing.Size(87, 22)
        Me.chkMarca.TabIndex = 60
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl15.Location = New System.Drawing.Point(413, 102)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(64, 14)
        Me.LabelControl15.TabIndex = 56
        Me.LabelControl15.Text = "(Integrado)"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl14.Location = New System.Drawing.Point(10, 100)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(97, 14)
        Me.LabelControl14.TabIndex = 55
        Me.LabelControl14.Text = "Cod. Punto Emi. :"
        '
        'cboPuntoEmision
        '
        Me.cboPuntoEmision.ActivaLimpiarSinBusqueda = False
        Me.cboPuntoEmision.Agregar = False
        Me.cboPuntoEmision.CargarTodo = True
        Me.cboPuntoEmision.Codigo = Nothing
        Me.cboPuntoEmision.Descripcion = Nothing
        Me.cboPuntoEmision.Editar = False
        Me.cboPuntoEmision.Filtro = Nothing
        Me.cboPuntoEmision.Flag_Masivo = False
        Me.cboPuntoEmision.Flag_Sede_Central = False
        Me.cboPuntoEmision.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPuntoEmision.Location = New System.Drawing.Point(110, 97)
        Me.cboPuntoEmision.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboPuntoEmision.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboPuntoEmision.Mostrar_Codigo = False
        Me.cboPuntoEmision.Name = "cboPuntoEmision"
        Me.cboPuntoEmision.Siguiente_Control = True
        Me.cboPuntoEmision.Size = New System.Drawing.Size(299, 22)
        Me.cboPuntoEmision.TabIndex = 54
        Me.cboPuntoEmision.Tabla = Nothing
        Me.cboPuntoEmision.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.CodPuntoEmision
        Me.cboPuntoEmision.VerRegistro = False
        '
        'txtSucursal
        '
        Me.txtSucursal.Location = New System.Drawing.Point(110, 23)
        Me.txtSucursal.MenuManager = Me.BarManager1
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSucursal.Size = New System.Drawing.Size(411, 20)
        Me.txtSucursal.TabIndex = 35
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(11, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl1.TabIndex = 36
        Me.LabelControl1.Text = "Sucursal :"
        '
        'chkActivo
        '
        Me.chkActivo.EditValue = CType(2, Short)
        Me.chkActivo.Location = New System.Drawing.Point(517, 96)
        Me.chkActivo.MenuManager = Me.BarManager1
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkActivo.Properties.Appearance.Options.UseFont = True
        Me.chkActivo.Properties.Caption = "Activo"
        Me.chkActivo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkActivo.Properties.ValueChecked = "01"
        Me.chkActivo.Properties.ValueUnchecked = "02"
        Me.chkActivo.Size = New System.Drawing.Size(64, 22)
        Me.chkActivo.TabIndex = 37
        '
        'txtAbreviado
        '
        Me.txtAbreviado.Location = New System.Drawing.Point(110, 47)
        Me.txtAbreviado.MenuManager = Me.BarManager1
        Me.txtAbreviado.Name = "txtAbreviado"
        Me.txtAbreviado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbreviado.Size = New System.Drawing.Size(180, 20)
        Me.txtAbreviado.TabIndex = 38
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(11, 50)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl2.TabIndex = 39
        Me.LabelControl2.Text = "Abreviado :"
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
        Me.cboCentroCosto.Location = New System.Drawing.Point(110, 71)
        Me.cboCentroCosto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboCentroCosto.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboCentroCosto.Mostrar_Codigo = False
        Me.cboCentroCosto.Name = "cboCentroCosto"
        Me.cboCentroCosto.Siguiente_Control = True
        Me.cboCentroCosto.Size = New System.Drawing.Size(299, 22)
        Me.cboCentroCosto.TabIndex = 52
        Me.cboCentroCosto.Tabla = Nothing
        Me.cboCentroCosto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Centro_Costo
        Me.cboCentroCosto.VerRegistro = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl7.Location = New System.Drawing.Point(11, 75)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(80, 14)
        Me.LabelControl7.TabIndex = 53
        Me.LabelControl7.Text = "Centro Costo :"
        '
        'pageMarca
        '
        Me.pageMarca.BackColor = System.Drawing.SystemColors.Control
        Me.pageMarca.Controls.Add(Me.gcListaMarcas)
        Me.pageMarca.Location = New System.Drawing.Point(4, 22)
        Me.pageMarca.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pageMarca.Name = "pageMarca"
        Me.pageMarca.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pageMarca.Size = New System.Drawing.Size(603, 519)
        Me.pageMarca.TabIndex = 1
        Me.pageMarca.Text = "Marcas"
        '
        'gcListaMarcas
        '
        Me.gcListaMarcas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcListaMarcas.Location = New System.Drawing.Point(3, 2)
        Me.gcListaMarcas.LookAndFeel.SkinName = "Blue"
        Me.gcListaMarcas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcListaMarcas.MainView = Me.gvListaMarcas
        Me.gcListaMarcas.Name = "gcListaMarcas"
        Me.gcListaMarcas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkListaMarcaActivo})
        Me.gcListaMarcas.Size = New System.Drawing.Size(597, 515)
        Me.gcListaMarcas.TabIndex = 57
        Me.gcListaMarcas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvListaMarcas})
        '
        'gvListaMarcas
        '
        Me.gvListaMarcas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvListaMarcas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvListaMarcas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvListaMarcas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvListaMarcas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17})
        Me.gvListaMarcas.GridControl = Me.gcListaMarcas
        Me.gvListaMarcas.Name = "gvListaMarcas"
        Me.gvListaMarcas.OptionsCustomization.AllowFilter = False
        Me.gvListaMarcas.OptionsMenu.EnableColumnMenu = False
        Me.gvListaMarcas.OptionsMenu.EnableFooterMenu = False
        Me.gvListaMarcas.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvListaMarcas.OptionsView.ColumnAutoWidth = False
        Me.gvListaMarcas.OptionsView.ShowAutoFilterRow = True
        Me.gvListaMarcas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = " "
        Me.GridColumn16.ColumnEdit = Me.chkListaMarcaActivo
        Me.GridColumn16.FieldName = "ACTIVO"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 0
        '
        'chkListaMarcaActivo
        '
        Me.chkListaMarcaActivo.AutoHeight = False
        Me.chkListaMarcaActivo.Name = "chkListaMarcaActivo"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Marca"
        Me.GridColumn17.FieldName = "marca"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 1
        Me.GridColumn17.Width = 330
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupControl3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Size = New System.Drawing.Size(603, 519)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Ubicación"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.lblZona)
        Me.GroupControl3.Controls.Add(Me.cboZona)
        Me.GroupControl3.Controls.Add(Me.LabelControl32)
        Me.GroupControl3.Controls.Add(Me.txtCodigo)
        Me.GroupControl3.Controls.Add(Me.txtLatitudY)
        Me.GroupControl3.Controls.Add(Me.LabelControl29)
        Me.GroupControl3.Controls.Add(Me.txtLongitudX)
        Me.GroupControl3.Controls.Add(Me.LabelControl28)
        Me.GroupControl3.Controls.Add(Me.deFechaInicio)
        Me.GroupControl3.Controls.Add(Me.LabelControl27)
        Me.GroupControl3.Controls.Add(Me.txtM2)
        Me.GroupControl3.Controls.Add(Me.LabelControl25)
        Me.GroupControl3.Controls.Add(Me.cboDepartamento)
        Me.GroupControl3.Controls.Add(Me.LabelControl22)
        Me.GroupControl3.Controls.Add(Me.cboDistrito)
        Me.GroupControl3.Controls.Add(Me.LabelControl26)
        Me.GroupControl3.Controls.Add(Me.LabelControl23)
        Me.GroupControl3.Controls.Add(Me.cboProvincia)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.busPais)
        Me.GroupControl3.Controls.Add(Me.chkFlagCC)
        Me.GroupControl3.Controls.Add(Me.cboCentroComercial)
        Me.GroupControl3.Controls.Add(Me.cboOperador)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Controls.Add(Me.txtUbigeo)
        Me.GroupControl3.Controls.Add(Me.LabelControl19)
        Me.GroupControl3.Controls.Add(Me.LabelControl20)
        Me.GroupControl3.Controls.Add(Me.LabelControl21)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 6)
        Me.GroupControl3.LookAndFeel.SkinName = "Blue"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(587, 475)
        Me.GroupControl3.TabIndex = 66
        '
        'lblZona
        '
        Me.lblZona.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblZona.Location = New System.Drawing.Point(36, 438)
        Me.lblZona.Name = "lblZona"
        Me.lblZona.Size = New System.Drawing.Size(35, 14)
        Me.lblZona.TabIndex = 272
        Me.lblZona.Text = "Zona :"
        '
        'cboZona
        '
        Me.cboZona.EnterMoveNextControl = True
        Me.cboZona.Location = New System.Drawing.Point(212, 435)
        Me.cboZona.Name = "cboZona"
        Me.cboZona.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZona.Properties.Appearance.Options.UseFont = True
        Me.cboZona.Properties.Appearance.Options.UseTextOptions = True
        Me.cboZona.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboZona.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZona.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboZona.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboZona.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboZona.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboZona.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idzona", "idzona", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("zona", 40, "zona")})
        Me.cboZona.Properties.DisplayMember = "zona"
        Me.cboZona.Properties.LookAndFeel.SkinName = "Black"
        Me.cboZona.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboZona.Properties.NullText = ""
        Me.cboZona.Properties.ShowFooter = False
        Me.cboZona.Properties.ShowHeader = False
        Me.cboZona.Properties.ValueMember = "idzona"
        Me.cboZona.Size = New System.Drawing.Size(300, 22)
        Me.cboZona.TabIndex = 271
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl32.Location = New System.Drawing.Point(36, 411)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(45, 14)
        Me.LabelControl32.TabIndex = 270
        Me.LabelControl32.Text = "Código :"
        '
        'txtCodigo
        '
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Location = New System.Drawing.Point(212, 409)
        Me.txtCodigo.MenuManager = Me.BarManager1
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigo.Size = New System.Drawing.Size(180, 20)
        Me.txtCodigo.TabIndex = 269
        '
        'txtLatitudY
        '
        Me.txtLatitudY.EditValue = ""
        Me.txtLatitudY.Location = New System.Drawing.Point(212, 209)
        Me.txtLatitudY.MenuManager = Me.BarManager1
        Me.txtLatitudY.Name = "txtLatitudY"
        Me.txtLatitudY.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLatitudY.Size = New System.Drawing.Size(180, 20)
        Me.txtLatitudY.TabIndex = 267
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl29.Location = New System.Drawing.Point(36, 210)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(58, 14)
        Me.LabelControl29.TabIndex = 268
        Me.LabelControl29.Text = "Latitud Y :"
        '
        'txtLongitudX
        '
        Me.txtLongitudX.EditValue = ""
        Me.txtLongitudX.Location = New System.Drawing.Point(212, 180)
        Me.txtLongitudX.MenuManager = Me.BarManager1
        Me.txtLongitudX.Name = "txtLongitudX"
        Me.txtLongitudX.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLongitudX.Size = New System.Drawing.Size(180, 20)
        Me.txtLongitudX.TabIndex = 265
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl28.Location = New System.Drawing.Point(36, 181)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(57, 14)
        Me.LabelControl28.TabIndex = 266
        Me.LabelControl28.Text = "Latitud X :"
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.Location = New System.Drawing.Point(212, 275)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.deFechaInicio.MenuManager = Me.BarManager1
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Size = New System.Drawing.Size(178, 20)
        Me.deFechaInicio.TabIndex = 264
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl27.Location = New System.Drawing.Point(36, 278)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl27.TabIndex = 263
        Me.LabelControl27.Text = "Fecha de Inicio :"
        '
        'txtM2
        '
        Me.txtM2.EditValue = ""
        Me.txtM2.Location = New System.Drawing.Point(212, 242)
        Me.txtM2.MenuManager = Me.BarManager1
        Me.txtM2.Name = "txtM2"
        Me.txtM2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtM2.Size = New System.Drawing.Size(180, 20)
        Me.txtM2.TabIndex = 261
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl25.Location = New System.Drawing.Point(36, 243)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(105, 14)
        Me.LabelControl25.TabIndex = 262
        Me.LabelControl25.Text = "Metros Cuadrados :"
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
        Me.cboDepartamento.Location = New System.Drawing.Point(212, 58)
        Me.cboDepartamento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboDepartamento.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboDepartamento.Mostrar_Codigo = False
        Me.cboDepartamento.Name = "cboDepartamento"
        Me.cboDepartamento.Siguiente_Control = True
        Me.cboDepartamento.Size = New System.Drawing.Size(300, 22)
        Me.cboDepartamento.TabIndex = 256
        Me.cboDepartamento.Tabla = Nothing
        Me.cboDepartamento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Departamento
        Me.cboDepartamento.VerRegistro = False
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl22.Location = New System.Drawing.Point(36, 124)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl22.TabIndex = 260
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
        Me.cboDistrito.Filtro = Nothing
        Me.cboDistrito.Flag_Masivo = False
        Me.cboDistrito.Flag_Sede_Central = False
        Me.cboDistrito.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDistrito.Location = New System.Drawing.Point(212, 123)
        Me.cboDistrito.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboDistrito.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboDistrito.Mostrar_Codigo = False
        Me.cboDistrito.Name = "cboDistrito"
        Me.cboDistrito.Siguiente_Control = True
        Me.cboDistrito.Size = New System.Drawing.Size(300, 22)
        Me.cboDistrito.TabIndex = 259
        Me.cboDistrito.Tabla = Nothing
        Me.cboDistrito.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Departamento
        Me.cboDistrito.VerRegistro = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl26.Location = New System.Drawing.Point(36, 60)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(85, 15)
        Me.LabelControl26.TabIndex = 258
        Me.LabelControl26.Text = "Departamento :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl23.Location = New System.Drawing.Point(36, 94)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(56, 15)
        Me.LabelControl23.TabIndex = 257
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
        Me.cboProvincia.Filtro = Nothing
        Me.cboProvincia.Flag_Masivo = False
        Me.cboProvincia.Flag_Sede_Central = False
        Me.cboProvincia.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProvincia.Location = New System.Drawing.Point(212, 90)
        Me.cboProvincia.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProvincia.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.cboProvincia.Mostrar_Codigo = False
        Me.cboProvincia.Name = "cboProvincia"
        Me.cboProvincia.Siguiente_Control = True
        Me.cboProvincia.Size = New System.Drawing.Size(300, 22)
        Me.cboProvincia.TabIndex = 257
        Me.cboProvincia.Tabla = Nothing
        Me.cboProvincia.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Departamento
        Me.cboProvincia.VerRegistro = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Location = New System.Drawing.Point(36, 35)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(31, 15)
        Me.LabelControl17.TabIndex = 255
        Me.LabelControl17.Text = "Pais :"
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
        Me.busPais.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.busPais.Location = New System.Drawing.Point(212, 29)
        Me.busPais.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busPais.Modulo = TelviZo.BusinessEntities.General.eModulo.GENERAL
        Me.busPais.Mostrar_Codigo = False
        Me.busPais.Name = "busPais"
        Me.busPais.Siguiente_Control = True
        Me.busPais.Size = New System.Drawing.Size(178, 22)
        Me.busPais.TabIndex = 255
        Me.busPais.Tabla = Nothing
        Me.busPais.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Departamento
        Me.busPais.VerRegistro = False
        '
        'chkFlagCC
        '
        Me.chkFlagCC.EditValue = "S"
        Me.chkFlagCC.Location = New System.Drawing.Point(212, 344)
        Me.chkFlagCC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkFlagCC.MenuManager = Me.BarManager1
        Me.chkFlagCC.Name = "chkFlagCC"
        Me.chkFlagCC.Properties.Caption = ""
        Me.chkFlagCC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagCC.Properties.DisplayValueChecked = "S"
        Me.chkFlagCC.Properties.DisplayValueUnchecked = "N"
        Me.chkFlagCC.Properties.ValueChecked = "S"
        Me.chkFlagCC.Properties.ValueUnchecked = "N"
        Me.chkFlagCC.Size = New System.Drawing.Size(64, 22)
        Me.chkFlagCC.TabIndex = 252
        '
        'cboCentroComercial
        '
        Me.cboCentroComercial.Enabled = False
        Me.cboCentroComercial.EnterMoveNextControl = True
        Me.cboCentroComercial.Location = New System.Drawing.Point(212, 375)
        Me.cboCentroComercial.Name = "cboCentroComercial"
        Me.cboCentroComercial.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCentroComercial.Properties.Appearance.Options.UseFont = True
        Me.cboCentroComercial.Properties.Appearance.Options.UseTextOptions = True
        Me.cboCentroComercial.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboCentroComercial.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCentroComercial.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboCentroComercial.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboCentroComercial.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboCentroComercial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCentroComercial.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idcentro_comercial", "idcentro_comercial", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("centro_comercial", "centro_comercial")})
        Me.cboCentroComercial.Properties.DisplayMember = "centro_comercial"
        Me.cboCentroComercial.Properties.LookAndFeel.SkinName = "Black"
        Me.cboCentroComercial.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCentroComercial.Properties.NullText = ""
        Me.cboCentroComercial.Properties.ShowFooter = False
        Me.cboCentroComercial.Properties.ShowHeader = False
        Me.cboCentroComercial.Properties.ValueMember = "idcentro_comercial"
        Me.cboCentroComercial.Size = New System.Drawing.Size(300, 22)
        Me.cboCentroComercial.TabIndex = 251
        '
        'cboOperador
        '
        Me.cboOperador.EnterMoveNextControl = True
        Me.cboOperador.Location = New System.Drawing.Point(212, 303)
        Me.cboOperador.Name = "cboOperador"
        Me.cboOperador.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOperador.Properties.Appearance.Options.UseFont = True
        Me.cboOperador.Properties.Appearance.Options.UseTextOptions = True
        Me.cboOperador.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboOperador.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOperador.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboOperador.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboOperador.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboOperador.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOperador.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idoperador", "idoperador", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("operador", "operador")})
        Me.cboOperador.Properties.DisplayMember = "operador"
        Me.cboOperador.Properties.LookAndFeel.SkinName = "Black"
        Me.cboOperador.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboOperador.Properties.NullText = ""
        Me.cboOperador.Properties.ShowFooter = False
        Me.cboOperador.Properties.ShowHeader = False
        Me.cboOperador.Properties.ValueMember = "idoperador"
        Me.cboOperador.Size = New System.Drawing.Size(300, 22)
        Me.cboOperador.TabIndex = 250
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl18.Location = New System.Drawing.Point(36, 380)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(92, 14)
        Me.LabelControl18.TabIndex = 55
        Me.LabelControl18.Text = "Centro Comercial"
        '
        'txtUbigeo
        '
        Me.txtUbigeo.EditValue = "-"
        Me.txtUbigeo.Enabled = False
        Me.txtUbigeo.Location = New System.Drawing.Point(212, 152)
        Me.txtUbigeo.MenuManager = Me.BarManager1
        Me.txtUbigeo.Name = "txtUbigeo"
        Me.txtUbigeo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUbigeo.Size = New System.Drawing.Size(180, 20)
        Me.txtUbigeo.TabIndex = 35
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl19.Location = New System.Drawing.Point(36, 153)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl19.TabIndex = 36
        Me.LabelControl19.Text = "Ubigeo :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl20.Location = New System.Drawing.Point(36, 309)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl20.TabIndex = 39
        Me.LabelControl20.Text = "Operador :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl21.Location = New System.Drawing.Point(36, 345)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(153, 14)
        Me.LabelControl21.TabIndex = 53
        Me.LabelControl21.Text = "Dentro del Centro comercial"
        '
        'tabCuentaBanco
        '
        Me.tabCuentaBanco.Controls.Add(Me.gcCuenta)
        Me.tabCuentaBanco.Controls.Add(Me.GroupControl5)
        Me.tabCuentaBanco.Location = New System.Drawing.Point(4, 22)
        Me.tabCuentaBanco.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabCuentaBanco.Name = "tabCuentaBanco"
        Me.tabCuentaBanco.Size = New System.Drawing.Size(603, 519)
        Me.tabCuentaBanco.TabIndex = 3
        Me.tabCuentaBanco.Text = "Cuenta-Banco"
        Me.tabCuentaBanco.UseVisualStyleBackColor = True
        '
        'gcCuenta
        '
        Me.gcCuenta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCuenta.Location = New System.Drawing.Point(0, 56)
        Me.gcCuenta.LookAndFeel.SkinName = "Blue"
        Me.gcCuenta.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCuenta.MainView = Me.gvPrincipal
        Me.gcCuenta.Name = "gcCuenta"
        Me.gcCuenta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gcCuenta.Size = New System.Drawing.Size(603, 463)
        Me.gcCuenta.TabIndex = 68
        Me.gcCuenta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.DESCRIPCION, Me.CUENTA_BANCO, Me.SECUENCIA, Me.CUENTA_BANCOS, Me.IDSUCURSAL, Me.CODIGO_MONEDAS, Me.CUENTAS, Me.CODIGO_BANCOS})
        Me.gvPrincipal.GridControl = Me.gcCuenta
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'DESCRIPCION
        '
        Me.DESCRIPCION.Caption = "Descripción"
        Me.DESCRIPCION.FieldName = "DESCRIPCION"
        Me.DESCRIPCION.Name = "DESCRIPCION"
        Me.DESCRIPCION.OptionsColumn.AllowEdit = False
        Me.DESCRIPCION.Visible = True
        Me.DESCRIPCION.VisibleIndex = 0
        Me.DESCRIPCION.Width = 330
        '
        'CUENTA_BANCO
        '
        Me.CUENTA_BANCO.Caption = "GridColumn1"
        Me.CUENTA_BANCO.FieldName = "CUENTA_BANCO"
        Me.CUENTA_BANCO.Name = "CUENTA_BANCO"
        '
        'SECUENCIA
        '
        Me.SECUENCIA.Caption = "SECUENCIA"
        Me.SECUENCIA.FieldName = "SECUENCIA"
        Me.SECUENCIA.Name = "SECUENCIA"
        '
        'CUENTA_BANCOS
        '
        Me.CUENTA_BANCOS.Caption = "CUENTA_BANCO"
        Me.CUENTA_BANCOS.FieldName = "CUENTA_BANCO"
        Me.CUENTA_BANCOS.Name = "CUENTA_BANCOS"
        '
        'IDSUCURSAL
        '
        Me.IDSUCURSAL.Caption = "IDSUCURSAL"
        Me.IDSUCURSAL.FieldName = "IDSUCURSAL"
        Me.IDSUCURSAL.Name = "IDSUCURSAL"
        '
        'CODIGO_MONEDAS
        '
        Me.CODIGO_MONEDAS.Caption = "CODIGO_MONEDA"
        Me.CODIGO_MONEDAS.FieldName = "CODIGO_MONEDA"
        Me.CODIGO_MONEDAS.Name = "CODIGO_MONEDAS"
        '
        'CUENTAS
        '
        Me.CUENTAS.Caption = "CUENTA"
        Me.CUENTAS.FieldName = "CUENTA"
        Me.CUENTAS.Name = "CUENTAS"
        '
        'CODIGO_BANCOS
        '
        Me.CODIGO_BANCOS.Caption = "CODIGO_BANCO"
        Me.CODIGO_BANCOS.FieldName = "CODIGO_BANCO"
        Me.CODIGO_BANCOS.Name = "CODIGO_BANCOS"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.cmdEliminarOC)
        Me.GroupControl5.Controls.Add(Me.cmdAgregarOC)
        Me.GroupControl5.Controls.Add(Me.LabelControl24)
        Me.GroupControl5.Controls.Add(Me.busCuenta)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.LookAndFeel.SkinName = "Blue"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(603, 56)
        Me.GroupControl5.TabIndex = 67
        '
        'cmdEliminarOC
        '
        Me.cmdEliminarOC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdEliminarOC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.cmdEliminarOC.Appearance.Options.UseFont = True
        Me.cmdEliminarOC.Image = My.Resources.Resources.delete
        Me.cmdEliminarOC.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEliminarOC.Location = New System.Drawing.Point(536, 25)
        Me.cmdEliminarOC.Name = "cmdEliminarOC"
        Me.cmdEliminarOC.Size = New System.Drawing.Size(39, 23)
        Me.cmdEliminarOC.TabIndex = 258
        '
        'cmdAgregarOC
        '
        Me.cmdAgregarOC.Appearance.Options.UseFont = True
        Me.cmdAgregarOC.Image = My.Resources.Resources.add3
        Me.cmdAgregarOC.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAgregarOC.Location = New System.Drawing.Point(494, 25)
        Me.cmdAgregarOC.Name = "cmdAgregarOC"
        Me.cmdAgregarOC.Size = New System.Drawing.Size(39, 23)
        Me.cmdAgregarOC.TabIndex = 257
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Location = New System.Drawing.Point(16, 30)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(85, 15)
        Me.LabelControl24.TabIndex = 256
        Me.LabelControl24.Text = "Cuenta-Banco :"
        '
        'busCuenta
        '
        Me.busCuenta.ActivaLimpiarSinBusqueda = False
        Me.busCuenta.Agregar = False
        Me.busCuenta.CargarTodo = True
        Me.busCuenta.Codigo = Nothing
        Me.busCuenta.Descripcion = Nothing
        Me.busCuenta.Editar = False
        Me.busCuenta.Filtro = Nothing
        Me.busCuenta.Flag_Masivo = False
        Me.busCuenta.Flag_Sede_Central = False
        Me.busCuenta.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busCuenta.Location = New System.Drawing.Point(113, 27)
        Me.busCuenta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busCuenta.Modulo = TelviZo.BusinessEntities.General.eModulo.Caja
        Me.busCuenta.Mostrar_Codigo = True
        Me.busCuenta.Name = "busCuenta"
        Me.busCuenta.Siguiente_Control = True
        Me.busCuenta.Size = New System.Drawing.Size(372, 22)
        Me.busCuenta.TabIndex = 2
        Me.busCuenta.Tabla = Nothing
        Me.busCuenta.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.CuentaBanco
        Me.busCuenta.VerRegistro = False
        '
        'tabUsuario
        '
        Me.tabUsuario.Controls.Add(Me.gcUsuario)
        Me.tabUsuario.Controls.Add(Me.GroupControl4)
        Me.tabUsuario.Location = New System.Drawing.Point(4, 22)
        Me.tabUsuario.Name = "tabUsuario"
        Me.tabUsuario.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUsuario.Size = New System.Drawing.Size(603, 519)
        Me.tabUsuario.TabIndex = 4
        Me.tabUsuario.Text = "Usuarios"
        Me.tabUsuario.UseVisualStyleBackColor = True
        '
        'gcUsuario
        '
        Me.gcUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUsuario.Location = New System.Drawing.Point(3, 59)
        Me.gcUsuario.LookAndFeel.SkinName = "Blue"
        Me.gcUsuario.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcUsuario.MainView = Me.gvUsuario
        Me.gcUsuario.Name = "gcUsuario"
        Me.gcUsuario.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.gcUsuario.Size = New System.Drawing.Size(597, 457)
        Me.gcUsuario.TabIndex = 69
        Me.gcUsuario.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUsuario})
        '
        'gvUsuario
        '
        Me.gvUsuario.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvUsuario.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvUsuario.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvUsuario.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvUsuario.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn1, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.gvUsuario.GridControl = Me.gcUsuario
        Me.gvUsuario.Name = "gvUsuario"
        Me.gvUsuario.OptionsCustomization.AllowFilter = False
        Me.gvUsuario.OptionsMenu.EnableColumnMenu = False
        Me.gvUsuario.OptionsMenu.EnableFooterMenu = False
        Me.gvUsuario.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvUsuario.OptionsView.ColumnAutoWidth = False
        Me.gvUsuario.OptionsView.ShowAutoFilterRow = True
        Me.gvUsuario.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Código"
        Me.GridColumn2.FieldName = "CODIGO_USUARIO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Usuario"
        Me.GridColumn1.FieldName = "NOMBRE"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 330
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Cargo"
        Me.GridColumn3.FieldName = "CARGO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Email"
        Me.GridColumn4.FieldName = "EMAIL"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "IDSUCURSAL"
        Me.GridColumn5.FieldName = "IDSUCURSAL"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Sucursal"
        Me.GridColumn6.FieldName = "SUCURSAL"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.cmdEliminarU)
        Me.GroupControl4.Controls.Add(Me.cmdAgregarU)
        Me.GroupControl4.Controls.Add(Me.LabelControl30)
        Me.GroupControl4.Controls.Add(Me.busUsuario)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(597, 56)
        Me.GroupControl4.TabIndex = 68
        '
        'cmdEliminarU
        '
        Me.cmdEliminarU.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdEliminarU.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.cmdEliminarU.Appearance.Options.UseFont = True
        Me.cmdEliminarU.Image = My.Resources.Resources.delete
        Me.cmdEliminarU.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEliminarU.Location = New System.Drawing.Point(533, 25)
        Me.cmdEliminarU.Name = "cmdEliminarU"
        Me.cmdEliminarU.Size = New System.Drawing.Size(39, 23)
        Me.cmdEliminarU.TabIndex = 258
        '
        'cmdAgregarU
        '
        Me.cmdAgregarU.Appearance.Options.UseFont = True
        Me.cmdAgregarU.Image = My.Resources.Resources.add3
        Me.cmdAgregarU.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAgregarU.Location = New System.Drawing.Point(494, 25)
        Me.cmdAgregarU.Name = "cmdAgregarU"
        Me.cmdAgregarU.Size = New System.Drawing.Size(39, 23)
        Me.cmdAgregarU.TabIndex = 257
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Location = New System.Drawing.Point(16, 30)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(57, 15)
        Me.LabelControl30.TabIndex = 256
        Me.LabelControl30.Text = "Usuarios :"
        '
        'busUsuario
        '
        Me.busUsuario.ActivaLimpiarSinBusqueda = False
        Me.busUsuario.Agregar = False
        Me.busUsuario.CargarTodo = True
        Me.busUsuario.Codigo = Nothing
        Me.busUsuario.Descripcion = Nothing
        Me.busUsuario.Editar = False
        Me.busUsuario.Filtro = Nothing
        Me.busUsuario.Flag_Masivo = False
        Me.busUsuario.Flag_Sede_Central = False
        Me.busUsuario.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busUsuario.Location = New System.Drawing.Point(113, 27)
        Me.busUsuario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busUsuario.Modulo = TelviZo.BusinessEntities.General.eModulo.Caja
        Me.busUsuario.Mostrar_Codigo = True
        Me.busUsuario.Name = "busUsuario"
        Me.busUsuario.Siguiente_Control = True
        Me.busUsuario.Size = New System.Drawing.Size(372, 22)
        Me.busUsuario.TabIndex = 2
        Me.busUsuario.Tabla = Nothing
        Me.busUsuario.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Usuario
        Me.busUsuario.VerRegistro = False
        '
        'SucursalesEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 612)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SucursalesEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar Sucursal"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.pageGeneral.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cbAlmacenConsignacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuertoTicketera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTipoNegocio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRubro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.chkConsignacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTermica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageMarca.ResumeLayout(False)
        CType(Me.gcListaMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvListaMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkListaMarcaActivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.cboZona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLatitudY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLongitudX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagCC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCentroComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOperador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUbigeo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCuentaBanco.ResumeLayout(False)
        CType(Me.gcCuenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        Me.tabUsuario.ResumeLayout(False)
        CType(Me.gcUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
