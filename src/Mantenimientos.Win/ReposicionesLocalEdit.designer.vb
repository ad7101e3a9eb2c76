Partial Class ReposicionesLocalEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReposicionesLocalEdit))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbFPV = New DevExpress.XtraBars.BarStaticItem()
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
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtListaPrecio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRolDespacho = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOrderCycle = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMarca = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMetrosC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLeadTime = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.rgUbicacion = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cbSupervisor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cbComprador = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCanal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.chkReposicion = New DevExpress.XtraEditors.CheckEdit()
        Me.txtRolPedido = New DevExpress.XtraEditors.TextEdit()
        Me.lblRolPedido = New DevExpress.XtraEditors.LabelControl()
        Me.lblCubicaje = New DevExpress.XtraEditors.LabelControl()
        Me.txtCubicaje = New DevExpress.XtraEditors.TextEdit()
        Me.cboEmpresa = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgFormaVenta = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAbreviado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPrioridad = New System.Windows.Forms.ComboBox()
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCurvaMaxima = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCurvaMinima = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.chkCorner = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSucursales = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAlmacen = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtLocal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrioridad = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPersona = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.pageGeneral = New DevExpress.XtraTab.XtraTabPage()
        Me.pageMarca = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.gcMarcas = New DevExpress.XtraGrid.GridControl()
        Me.gvMarcas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.pageRutas = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dgvtemp = New System.Windows.Forms.DataGridView()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtListaPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRolDespacho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrderCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMetrosC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeadTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgUbicacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSupervisor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbComprador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCanal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReposicion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRolPedido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCubicaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEmpresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFormaVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurvaMaxima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurvaMinima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCorner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrioridad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.pageGeneral.SuspendLayout()
        Me.pageMarca.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageRutas.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvtemp, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbFPV, Me.btnSalir, Me.btnGrabar})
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbFPV, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbFPV
        '
        Me.lbFPV.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbFPV.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbFPV.Caption = "Reposiciones Local"
        Me.lbFPV.Glyph = My.Resources.Resources.green_button
        Me.lbFPV.Id = 19
        Me.lbFPV.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFPV.ItemAppearance.Normal.Options.UseFont = True
        Me.lbFPV.Name = "lbFPV"
        Me.lbFPV.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Size = New System.Drawing.Size(911, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 430)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(911, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 394)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(911, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 394)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.BaseFull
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
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.txtListaPrecio)
        Me.GroupControl2.Controls.Add(Me.LabelControl21)
        Me.GroupControl2.Controls.Add(Me.txtRolDespacho)
        Me.GroupControl2.Controls.Add(Me.LabelControl20)
        Me.GroupControl2.Controls.Add(Me.txtOrderCycle)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.txtMarca)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.txtMetrosC)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.txtLeadTime)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.rgUbicacion)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.cbSupervisor)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.cbComprador)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.cbCanal)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.chkReposicion)
        Me.GroupControl2.Controls.Add(Me.txtRolPedido)
        Me.GroupControl2.Controls.Add(Me.lblRolPedido)
        Me.GroupControl2.Controls.Add(Me.lblCubicaje)
        Me.GroupControl2.Controls.Add(Me.txtCubicaje)
        Me.GroupControl2.Controls.Add(Me.cboEmpresa)
        Me.GroupControl2.Controls.Add(Me.rgFormaVenta)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.txtAbreviado)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.cboPrioridad)
        Me.GroupControl2.Controls.Add(Me.txtCodigo)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.txtCurvaMaxima)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.txtCurvaMinima)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.chkCorner)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.cboSucursales)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.cboAlmacen)
        Me.GroupControl2.Controls.Add(Me.txtLocal)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.txtPrioridad)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.cboPersona)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 1)
        Me.GroupControl2.LookAndFeel.SkinName = "Blue"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(888, 359)
        Me.GroupControl2.TabIndex = 213
        Me.GroupControl2.Text = "Datos Generales"
        '
        'txtListaPrecio
        '
        Me.txtListaPrecio.Enabled = False
        Me.txtListaPrecio.Location = New System.Drawing.Point(706, 319)
        Me.txtListaPrecio.MenuManager = Me.BarManager1
        Me.txtListaPrecio.Name = "txtListaPrecio"
        Me.txtListaPrecio.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtListaPrecio.Properties.Appearance.Options.UseBackColor = True
        Me.txtListaPrecio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtListaPrecio.Properties.MaxLength = 80
        Me.txtListaPrecio.Size = New System.Drawing.Size(169, 22)
        Me.txtListaPrecio.TabIndex = 367
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl21.Location = New System.Drawing.Point(604, 322)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl21.TabIndex = 368
        Me.LabelControl21.Text = "Lista de Precios :"
        '
        'txtRolDespacho
        '
        Me.txtRolDespacho.Enabled = False
        Me.txtRolDespacho.Location = New System.Drawing.Point(706, 293)
        Me.txtRolDespacho.MenuManager = Me.BarManager1
        Me.txtRolDespacho.Name = "txtRolDespacho"
        Me.txtRolDespacho.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtRolDespacho.Properties.Appearance.Options.UseBackColor = True
        Me.txtRolDespacho.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRolDespacho.Properties.MaxLength = 80
        Me.txtRolDespacho.Size = New System.Drawing.Size(169, 22)
        Me.txtRolDespacho.TabIndex = 365
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl20.Location = New System.Drawing.Point(605, 296)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(98, 18)
        Me.LabelControl20.TabIndex = 366
        Me.LabelControl20.Text = "Rol Despacho :"
        '
        'txtOrderCycle
        '
        Me.txtOrderCycle.Enabled = False
        Me.txtOrderCycle.Location = New System.Drawing.Point(706, 211)
        Me.txtOrderCycle.MenuManager = Me.BarManager1
        Me.txtOrderCycle.Name = "txtOrderCycle"
        Me.txtOrderCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtOrderCycle.Properties.Appearance.Options.UseBackColor = True
        Me.txtOrderCycle.Size = New System.Drawing.Size(168, 22)
        Me.txtOrderCycle.TabIndex = 364
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(605, 215)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl19.TabIndex = 363
        Me.LabelControl19.Text = "Order Cycle :"
        '
        'txtMarca
        '
        Me.txtMarca.Location = New System.Drawing.Point(706, 239)
        Me.txtMarca.MenuManager = Me.BarManager1
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtMarca.Properties.Appearance.Options.UseBackColor = True
        Me.txtMarca.Size = New System.Drawing.Size(168, 22)
        Me.txtMarca.TabIndex = 362
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(605, 242)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl18.TabIndex = 361
        Me.LabelControl18.Text = "Marca Tienda : "
        '
        'txtMetrosC
        '
        Me.txtMetrosC.Location = New System.Drawing.Point(727, 183)
        Me.txtMetrosC.MenuManager = Me.BarManager1
        Me.txtMetrosC.Name = "txtMetrosC"
        Me.txtMetrosC.Size = New System.Drawing.Size(29, 22)
        Me.txtMetrosC.TabIndex = 360
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(605, 189)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(113, 16)
        Me.LabelControl17.TabIndex = 359
        Me.LabelControl17.Text = "Metros Cuadrados :"
        '
        'txtLeadTime
        '
        Me.txtLeadTime.Location = New System.Drawing.Point(727, 158)
        Me.txtLeadTime.MenuManager = Me.BarManager1
        Me.txtLeadTime.Name = "txtLeadTime"
        Me.txtLeadTime.Size = New System.Drawing.Size(29, 22)
        Me.txtLeadTime.TabIndex = 358
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(605, 162)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl15.TabIndex = 357
        Me.LabelControl15.Text = "Lead Time :"
        '
        'rgUbicacion
        '
        Me.rgUbicacion.Location = New System.Drawing.Point(683, 128)
        Me.rgUbicacion.MenuManager = Me.BarManager1
        Me.rgUbicacion.Name = "rgUbicacion"
        Me.rgUbicacion.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rgUbicacion.Properties.Appearance.Options.UseBackColor = True
        Me.rgUbicacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgUbicacion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("L", "Lima"), New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Provincias")})
        Me.rgUbicacion.Size = New System.Drawing.Size(195, 24)
        Me.rgUbicacion.TabIndex = 356
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(605, 133)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl9.TabIndex = 355
        Me.LabelControl9.Text = "Ubicación :"
        '
        'cbSupervisor
        '
        Me.cbSupervisor.Location = New System.Drawing.Point(683, 100)
        Me.cbSupervisor.MenuManager = Me.BarManager1
        Me.cbSupervisor.Name = "cbSupervisor"
        Me.cbSupervisor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSupervisor.Size = New System.Drawing.Size(192, 23)
        Me.cbSupervisor.TabIndex = 354
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(605, 103)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl8.TabIndex = 353
        Me.LabelControl8.Text = "Supervisor :"
        '
        'cbComprador
        '
        Me.cbComprador.Location = New System.Drawing.Point(683, 76)
        Me.cbComprador.MenuManager = Me.BarManager1
        Me.cbComprador.Name = "cbComprador"
        Me.cbComprador.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbComprador.Size = New System.Drawing.Size(192, 23)
        Me.cbComprador.TabIndex = 352
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(605, 79)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl7.TabIndex = 351
        Me.LabelControl7.Text = "Comprador :"
        '
        'cbCanal
        '
        Me.cbCanal.Location = New System.Drawing.Point(683, 50)
        Me.cbCanal.MenuManager = Me.BarManager1
        Me.cbCanal.Name = "cbCanal"
        Me.cbCanal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbCanal.Size = New System.Drawing.Size(192, 23)
        Me.cbCanal.TabIndex = 350
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(605, 53)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl5.TabIndex = 349
        Me.LabelControl5.Text = "Canal :"
        '
        'chkReposicion
        '
        Me.chkReposicion.Location = New System.Drawing.Point(608, 28)
        Me.chkReposicion.MenuManager = Me.BarManager1
        Me.chkReposicion.Name = "chkReposicion"
        Me.chkReposicion.Properties.Caption = "Reposición : "
        Me.chkReposicion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3D
        Me.chkReposicion.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkReposicion.Properties.ValueChecked = "S"
        Me.chkReposicion.Properties.ValueUnchecked = "N"
        Me.chkReposicion.Size = New System.Drawing.Size(97, 22)
        Me.chkReposicion.TabIndex = 348
        '
        'txtRolPedido
        '
        Me.txtRolPedido.Enabled = False
        Me.txtRolPedido.Location = New System.Drawing.Point(706, 267)
        Me.txtRolPedido.MenuManager = Me.BarManager1
        Me.txtRolPedido.Name = "txtRolPedido"
        Me.txtRolPedido.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtRolPedido.Properties.Appearance.Options.UseBackColor = True
        Me.txtRolPedido.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRolPedido.Properties.MaxLength = 80
        Me.txtRolPedido.Size = New System.Drawing.Size(169, 22)
        Me.txtRolPedido.TabIndex = 346
        '
        'lblRolPedido
        '
        Me.lblRolPedido.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRolPedido.Location = New System.Drawing.Point(605, 271)
        Me.lblRolPedido.Name = "lblRolPedido"
        Me.lblRolPedido.Size = New System.Drawing.Size(76, 18)
        Me.lblRolPedido.TabIndex = 347
        Me.lblRolPedido.Text = "Rol Pedido :"
        '
        'lblCubicaje
        '
        Me.lblCubicaje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblCubicaje.Location = New System.Drawing.Point(16, 156)
        Me.lblCubicaje.Name = "lblCubicaje"
        Me.lblCubicaje.Size = New System.Drawing.Size(64, 18)
        Me.lblCubicaje.TabIndex = 345
        Me.lblCubicaje.Text = "Cubicaje :"
        '
        'txtCubicaje
        '
        Me.txtCubicaje.EditValue = "0.000"
        Me.txtCubicaje.EnterMoveNextControl = True
        Me.txtCubicaje.Location = New System.Drawing.Point(115, 156)
        Me.txtCubicaje.Name = "txtCubicaje"
        Me.txtCubicaje.Properties.Appearance.Options.UseFont = True
        Me.txtCubicaje.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCubicaje.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCubicaje.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCubicaje.Properties.DisplayFormat.FormatString = "n4"
        Me.txtCubicaje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCubicaje.Properties.EditFormat.FormatString = "n4"
        Me.txtCubicaje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCubicaje.Properties.Mask.EditMask = "n4"
        Me.txtCubicaje.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCubicaje.Properties.MaxLength = 10
        Me.txtCubicaje.Size = New System.Drawing.Size(110, 22)
        Me.txtCubicaje.TabIndex = 40
        Me.txtCubicaje.Tag = "cubicaje"
        '
        'cboEmpresa
        '
        Me.cboEmpresa.Location = New System.Drawing.Point(115, 222)
        Me.cboEmpresa.MenuManager = Me.BarManager1
        Me.cboEmpresa.Name = "cboEmpresa"
        Me.cboEmpresa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEmpresa.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idempresa", "idempresa", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "empresa")})
        Me.cboEmpresa.Properties.DisplayMember = "empresa"
        Me.cboEmpresa.Properties.NullText = ""
        Me.cboEmpresa.Properties.ShowFooter = False
        Me.cboEmpresa.Properties.ShowHeader = False
        Me.cboEmpresa.Properties.ShowLines = False
        Me.cboEmpresa.Properties.ValueMember = "idempresa"
        Me.cboEmpresa.Size = New System.Drawing.Size(213, 23)
        Me.cboEmpresa.TabIndex = 43
        '
        'rgFormaVenta
        '
        Me.rgFormaVenta.EditValue = 1
        Me.rgFormaVenta.Enabled = False
        Me.rgFormaVenta.Location = New System.Drawing.Point(112, 266)
        Me.rgFormaVenta.MenuManager = Me.BarManager1
        Me.rgFormaVenta.Name = "rgFormaVenta"
        Me.rgFormaVenta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFormaVenta.Properties.Appearance.Options.UseBackColor = True
        Me.rgFormaVenta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFormaVenta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Salida por Venta"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Salida por Consignación"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Salida por Donación")})
        Me.rgFormaVenta.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.rgFormaVenta.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgFormaVenta.Size = New System.Drawing.Size(180, 66)
        Me.rgFormaVenta.TabIndex = 342
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(15, 226)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl3.TabIndex = 341
        Me.LabelControl3.Text = "Empresa :"
        '
        'txtAbreviado
        '
        Me.txtAbreviado.Location = New System.Drawing.Point(115, 75)
        Me.txtAbreviado.MenuManager = Me.BarManager1
        Me.txtAbreviado.Name = "txtAbreviado"
        Me.txtAbreviado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbreviado.Size = New System.Drawing.Size(330, 22)
        Me.txtAbreviado.TabIndex = 338
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(15, 81)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 18)
        Me.LabelControl2.TabIndex = 339
        Me.LabelControl2.Text = "Abreviado :"
        '
        'cboPrioridad
        '
        Me.cboPrioridad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrioridad.FormattingEnabled = True
        Me.cboPrioridad.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cboPrioridad.Location = New System.Drawing.Point(115, 186)
        Me.cboPrioridad.Name = "cboPrioridad"
        Me.cboPrioridad.Size = New System.Drawing.Size(110, 24)
        Me.cboPrioridad.TabIndex = 42
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(115, 29)
        Me.txtCodigo.MenuManager = Me.BarManager1
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigo.Size = New System.Drawing.Size(180, 22)
        Me.txtCodigo.TabIndex = 35
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(15, 31)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(53, 18)
        Me.LabelControl1.TabIndex = 200
        Me.LabelControl1.Text = "Código :"
        '
        'txtCurvaMaxima
        '
        Me.txtCurvaMaxima.Location = New System.Drawing.Point(442, 183)
        Me.txtCurvaMaxima.MenuManager = Me.BarManager1
        Me.txtCurvaMaxima.Name = "txtCurvaMaxima"
        Me.txtCurvaMaxima.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCurvaMaxima.Size = New System.Drawing.Size(101, 22)
        Me.txtCurvaMaxima.TabIndex = 43
        Me.txtCurvaMaxima.Visible = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl16.Location = New System.Drawing.Point(355, 187)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(104, 18)
        Me.LabelControl16.TabIndex = 199
        Me.LabelControl16.Text = "Curva Máxima :"
        Me.LabelControl16.Visible = False
        '
        'txtCurvaMinima
        '
        Me.txtCurvaMinima.Location = New System.Drawing.Point(442, 212)
        Me.txtCurvaMinima.MenuManager = Me.BarManager1
        Me.txtCurvaMinima.Name = "txtCurvaMinima"
        Me.txtCurvaMinima.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCurvaMinima.Size = New System.Drawing.Size(101, 22)
        Me.txtCurvaMinima.TabIndex = 42
        Me.txtCurvaMinima.Visible = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl13.Location = New System.Drawing.Point(358, 214)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(98, 18)
        Me.LabelControl13.TabIndex = 197
        Me.LabelControl13.Text = "Curva Mínima :"
        Me.LabelControl13.Visible = False
        '
        'chkCorner
        '
        Me.chkCorner.EditValue = "N"
        Me.chkCorner.Location = New System.Drawing.Point(115, 249)
        Me.chkCorner.Name = "chkCorner"
        Me.chkCorner.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkCorner.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.chkCorner.Properties.Appearance.Options.UseFont = True
        Me.chkCorner.Properties.Appearance.Options.UseForeColor = True
        Me.chkCorner.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCorner.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkCorner.Properties.Caption = "Es Corner"
        Me.chkCorner.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3D
        Me.chkCorner.Properties.LookAndFeel.SkinName = "Black"
        Me.chkCorner.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkCorner.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCorner.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkCorner.Properties.ValueChecked = "S"
        Me.chkCorner.Properties.ValueUnchecked = "N"
        Me.chkCorner.Size = New System.Drawing.Size(106, 22)
        Me.chkCorner.TabIndex = 37
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(15, 104)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(68, 18)
        Me.LabelControl6.TabIndex = 194
        Me.LabelControl6.Text = "Sucursal :"
        '
        'cboSucursales
        '
        Me.cboSucursales.ActivaLimpiarSinBusqueda = False
        Me.cboSucursales.Agregar = False
        Me.cboSucursales.CargarTodo = True
        Me.cboSucursales.Codigo = Nothing
        Me.cboSucursales.Descripcion = Nothing
        Me.cboSucursales.Editar = False
        Me.cboSucursales.Filtro = Nothing
        Me.cboSucursales.Flag_Masivo = False
        Me.cboSucursales.Flag_Sede_Central = False
        Me.cboSucursales.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboSucursales.Location = New System.Drawing.Point(115, 98)
        Me.cboSucursales.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboSucursales.Modulo = TelviZo.BusinessEntities.General.eModulo.NotaCredito
        Me.cboSucursales.Mostrar_Codigo = False
        Me.cboSucursales.Name = "cboSucursales"
        Me.cboSucursales.Siguiente_Control = True
        Me.cboSucursales.Size = New System.Drawing.Size(330, 24)
        Me.cboSucursales.TabIndex = 38
        Me.cboSucursales.Tabla = Nothing
        Me.cboSucursales.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Sucursales_Reposiciones
        Me.cboSucursales.VerRegistro = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl14.Location = New System.Drawing.Point(15, 301)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(65, 18)
        Me.LabelControl14.TabIndex = 55
        Me.LabelControl14.Text = "Almacen :"
        Me.LabelControl14.Visible = False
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
        Me.cboAlmacen.Location = New System.Drawing.Point(304, 305)
        Me.cboAlmacen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAlmacen.Modulo = TelviZo.BusinessEntities.General.eModulo.NotaCredito
        Me.cboAlmacen.Mostrar_Codigo = False
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Siguiente_Control = True
        Me.cboAlmacen.Size = New System.Drawing.Size(222, 24)
        Me.cboAlmacen.TabIndex = 41
        Me.cboAlmacen.Tabla = Nothing
        Me.cboAlmacen.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacenes_x_Sucursal
        Me.cboAlmacen.VerRegistro = False
        Me.cboAlmacen.Visible = False
        '
        'txtLocal
        '
        Me.txtLocal.Location = New System.Drawing.Point(115, 52)
        Me.txtLocal.MenuManager = Me.BarManager1
        Me.txtLocal.Name = "txtLocal"
        Me.txtLocal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLocal.Size = New System.Drawing.Size(411, 22)
        Me.txtLocal.TabIndex = 36
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(15, 58)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(42, 18)
        Me.LabelControl10.TabIndex = 36
        Me.LabelControl10.Text = "Local :"
        '
        'txtPrioridad
        '
        Me.txtPrioridad.Location = New System.Drawing.Point(442, 239)
        Me.txtPrioridad.MenuManager = Me.BarManager1
        Me.txtPrioridad.Name = "txtPrioridad"
        Me.txtPrioridad.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPrioridad.Size = New System.Drawing.Size(101, 22)
        Me.txtPrioridad.TabIndex = 41
        Me.txtPrioridad.Visible = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl11.Location = New System.Drawing.Point(16, 190)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl11.TabIndex = 39
        Me.LabelControl11.Text = "Prioridad :"
        '
        'cboPersona
        '
        Me.cboPersona.ActivaLimpiarSinBusqueda = False
        Me.cboPersona.Agregar = False
        Me.cboPersona.CargarTodo = True
        Me.cboPersona.Codigo = Nothing
        Me.cboPersona.Descripcion = Nothing
        Me.cboPersona.Editar = False
        Me.cboPersona.Filtro = ""
        Me.cboPersona.Flag_Masivo = False
        Me.cboPersona.Flag_Sede_Central = False
        Me.cboPersona.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPersona.Location = New System.Drawing.Point(115, 124)
        Me.cboPersona.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboPersona.Modulo = TelviZo.BusinessEntities.General.eModulo.Punto_Venta
        Me.cboPersona.Mostrar_Codigo = False
        Me.cboPersona.Name = "cboPersona"
        Me.cboPersona.Siguiente_Control = True
        Me.cboPersona.Size = New System.Drawing.Size(330, 24)
        Me.cboPersona.TabIndex = 39
        Me.cboPersona.Tabla = Nothing
        Me.cboPersona.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente_Reposicion
        Me.cboPersona.VerRegistro = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl12.Location = New System.Drawing.Point(15, 127)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl12.TabIndex = 53
        Me.LabelControl12.Text = "Persona :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 36)
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.pageGeneral
        Me.XtraTabControl1.Size = New System.Drawing.Size(911, 394)
        Me.XtraTabControl1.TabIndex = 223
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pageGeneral, Me.pageMarca, Me.pageRutas})
        '
        'pageGeneral
        '
        Me.pageGeneral.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageGeneral.Appearance.Header.Options.UseFont = True
        Me.pageGeneral.Controls.Add(Me.GroupControl2)
        Me.pageGeneral.Name = "pageGeneral"
        Me.pageGeneral.Size = New System.Drawing.Size(904, 358)
        Me.pageGeneral.Text = "Datos Generales"
        '
        'pageMarca
        '
        Me.pageMarca.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageMarca.Appearance.Header.Options.UseFont = True
        Me.pageMarca.Controls.Add(Me.dgvtemp)
        Me.pageMarca.Controls.Add(Me.GroupControl3)
        Me.pageMarca.Name = "pageMarca"
        Me.pageMarca.Size = New System.Drawing.Size(904, 358)
        Me.pageMarca.Text = "Marca"
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.Appearance.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.gcMarcas)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl3.LookAndFeel.SkinName = "Blue"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(396, 355)
        Me.GroupControl3.TabIndex = 219
        Me.GroupControl3.Text = "Marcas"
        '
        'gcMarcas
        '
        Me.gcMarcas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMarcas.Location = New System.Drawing.Point(2, 27)
        Me.gcMarcas.LookAndFeel.SkinName = "Blue"
        Me.gcMarcas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcMarcas.MainView = Me.gvMarcas
        Me.gcMarcas.Name = "gcMarcas"
        Me.gcMarcas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2})
        Me.gcMarcas.Size = New System.Drawing.Size(392, 326)
        Me.gcMarcas.TabIndex = 175
        Me.gcMarcas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMarcas})
        '
        'gvMarcas
        '
        Me.gvMarcas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvMarcas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvMarcas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvMarcas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvMarcas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.gvMarcas.GridControl = Me.gcMarcas
        Me.gvMarcas.Name = "gvMarcas"
        Me.gvMarcas.OptionsCustomization.AllowFilter = False
        Me.gvMarcas.OptionsMenu.EnableColumnMenu = False
        Me.gvMarcas.OptionsMenu.EnableFooterMenu = False
        Me.gvMarcas.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvMarcas.OptionsView.ColumnAutoWidth = False
        Me.gvMarcas.OptionsView.ShowAutoFilterRow = True
        Me.gvMarcas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Activo"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn4.FieldName = "ok"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3D
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Marca"
        Me.GridColumn5.FieldName = "marca"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "codigo_marca"
        Me.GridColumn6.FieldName = "codigo_marca"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3D
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "S"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'pageRutas
        '
        Me.pageRutas.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageRutas.Appearance.Header.Options.UseFont = True
        Me.pageRutas.Controls.Add(Me.GridControl1)
        Me.pageRutas.Controls.Add(Me.LabelControl4)
        Me.pageRutas.Name = "pageRutas"
        Me.pageRutas.Size = New System.Drawing.Size(904, 358)
        Me.pageRutas.Text = "Rutas"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(144, 2)
        Me.GridControl1.LookAndFeel.SkinName = "Blue"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemCheckEdit4, Me.RepositoryItemCheckEdit5, Me.RepositoryItemCheckEdit6, Me.RepositoryItemCheckEdit7, Me.RepositoryItemCheckEdit8, Me.RepositoryItemCheckEdit9, Me.RepositoryItemCheckEdit10})
        Me.GridControl1.Size = New System.Drawing.Size(620, 319)
        Me.GridControl1.TabIndex = 176
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Lunes"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn1.FieldName = "FLAG_LUNES"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.AutoWidth = True
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.ReadOnly = True
        Me.RepositoryItemCheckEdit3.ValueChecked = "S"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = "N"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Martes"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemCheckEdit5
        Me.GridColumn2.FieldName = "FLAG_MARTES"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.AutoWidth = True
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        Me.RepositoryItemCheckEdit5.ReadOnly = True
        Me.RepositoryItemCheckEdit5.ValueChecked = "S"
        Me.RepositoryItemCheckEdit5.ValueUnchecked = "N"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Miércoles"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemCheckEdit6
        Me.GridColumn3.FieldName = "FLAG_MIERCOLES"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'RepositoryItemCheckEdit6
        '
        Me.RepositoryItemCheckEdit6.AutoHeight = False
        Me.RepositoryItemCheckEdit6.AutoWidth = True
        Me.RepositoryItemCheckEdit6.Name = "RepositoryItemCheckEdit6"
        Me.RepositoryItemCheckEdit6.ReadOnly = True
        Me.RepositoryItemCheckEdit6.ValueChecked = "S"
        Me.RepositoryItemCheckEdit6.ValueUnchecked = "N"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Jueves"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemCheckEdit7
        Me.GridColumn7.FieldName = "FLAG_JUEVES"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        '
        'RepositoryItemCheckEdit7
        '
        Me.RepositoryItemCheckEdit7.AutoHeight = False
        Me.RepositoryItemCheckEdit7.AutoWidth = True
        Me.RepositoryItemCheckEdit7.Name = "RepositoryItemCheckEdit7"
        Me.RepositoryItemCheckEdit7.ReadOnly = True
        Me.RepositoryItemCheckEdit7.ValueChecked = "S"
        Me.RepositoryItemCheckEdit7.ValueUnchecked = "N"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Viernes"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemCheckEdit8
        Me.GridColumn8.FieldName = "FLAG_VIERNES"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        '
        'RepositoryItemCheckEdit8
        '
        Me.RepositoryItemCheckEdit8.AutoHeight = False
        Me.RepositoryItemCheckEdit8.AutoWidth = True
        Me.RepositoryItemCheckEdit8.Name = "RepositoryItemCheckEdit8"
        Me.RepositoryItemCheckEdit8.ReadOnly = True
        Me.RepositoryItemCheckEdit8.ValueChecked = "S"
        Me.RepositoryItemCheckEdit8.ValueUnchecked = "N"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Sábado"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemCheckEdit9
        Me.GridColumn9.FieldName = "FLAG_SABADO"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        '
        'RepositoryItemCheckEdit9
        '
        Me.RepositoryItemCheckEdit9.AutoHeight = False
        Me.RepositoryItemCheckEdit9.AutoWidth = True
        Me.RepositoryItemCheckEdit9.Name = "RepositoryItemCheckEdit9"
        Me.RepositoryItemCheckEdit9.ReadOnly = True
        Me.RepositoryItemCheckEdit9.ValueChecked = "S"
        Me.RepositoryItemCheckEdit9.ValueUnchecked = "N"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Domingo"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemCheckEdit10
        Me.GridColumn10.FieldName = "FLAG_DOMINGO"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        '
        'RepositoryItemCheckEdit10
        '
        Me.RepositoryItemCheckEdit10.AutoHeight = False
        Me.RepositoryItemCheckEdit10.AutoWidth = True
        Me.RepositoryItemCheckEdit10.Name = "RepositoryItemCheckEdit10"
        Me.RepositoryItemCheckEdit10.ReadOnly = True
        Me.RepositoryItemCheckEdit10.ValueChecked = "S"
        Me.RepositoryItemCheckEdit10.ValueUnchecked = "N"
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3D
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        Me.RepositoryItemCheckEdit4.ValueChecked = "S"
        Me.RepositoryItemCheckEdit4.ValueUnchecked = "N"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(338, 26)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(221, 30)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Días de Despacho"
        '
        'dgvtemp
        '
        Me.dgvtemp.AllowUserToAddRows = False
        Me.dgvtemp.AllowUserToDeleteRows = False
        Me.dgvtemp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvtemp.Location = New System.Drawing.Point(437, 200)
        Me.dgvtemp.Name = "dgvtemp"
        Me.dgvtemp.ReadOnly = True
        Me.dgvtemp.Size = New System.Drawing.Size(438, 66)
        Me.dgvtemp.TabIndex = 6
        Me.dgvtemp.Visible = False
        '
        'ReposicionesLocalEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(911, 470)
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
        Me.Name = "ReposicionesLocalEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caja"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtListaPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRolDespacho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrderCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMetrosC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeadTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgUbicacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSupervisor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbComprador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCanal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReposicion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRolPedido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCubicaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEmpresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFormaVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurvaMaxima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurvaMinima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCorner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrioridad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.pageGeneral.ResumeLayout(False)
        Me.pageMarca.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.gcMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageRutas.ResumeLayout(False)
        Me.pageRutas.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvtemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
