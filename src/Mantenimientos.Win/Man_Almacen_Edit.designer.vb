Partial Class Man_Almacen_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Almacen_Edit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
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
        Me.txtDiereccion = New DevExpress.XtraEditors.TextEdit()
        Me.txtDesc = New DevExpress.XtraEditors.TextEdit()
        Me.chAjuste = New DevExpress.XtraEditors.CheckEdit()
        Me.chBloquear = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNumSalida = New DevExpress.XtraEditors.TextEdit()
        Me.txtNumIngreso = New DevExpress.XtraEditors.TextEdit()
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAbrev = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chFlagCola = New DevExpress.XtraEditors.CheckEdit()
        Me.chAlmacenConsignacion = New DevExpress.XtraEditors.CheckEdit()
        Me.chNoStock = New DevExpress.XtraEditors.CheckEdit()
        Me.chNoReportes = New DevExpress.XtraEditors.CheckEdit()
        Me.chRemoto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkTransito = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNoContable = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaBloqueo = New DevExpress.XtraEditors.DateEdit()
        Me.lblSistemaIntegrado = New DevExpress.XtraEditors.LabelControl()
        Me.lblCodAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.cboCodigoAlmacen = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkMovimientos2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkMovimientos = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcCategorias = New DevExpress.XtraGrid.GridControl()
        Me.gvCategorias = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkCategoria = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcFrentes = New DevExpress.XtraGrid.GridControl()
        Me.gvFrentes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOKTallas = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFrentes = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcPermisos = New DevExpress.XtraGrid.GridControl()
        Me.gvPermisos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkUsuarios = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboUsuarios = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcEmpresas = New DevExpress.XtraGrid.GridControl()
        Me.gvEmpresas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcProyectos = New DevExpress.XtraGrid.GridControl()
        Me.gvProyectos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcColas = New DevExpress.XtraGrid.GridControl()
        Me.gvColas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbTipoColas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colListaPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbListaPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colMayorista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chFlag_Mayorista = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colConcesionario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chFlag_Concesionario = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.cbTipoCola = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiereccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chAjuste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chBloquear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumSalida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumIngreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chFlagCola.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chAlmacenConsignacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chNoStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chNoReportes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chRemoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTransito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoContable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deFechaBloqueo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaBloqueo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMovimientos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.gcCategorias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCategorias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.gcFrentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFrentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOKTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.gcPermisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPermisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.gcEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.gcProyectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProyectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.gcColas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvColas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoColas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbListaPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chFlag_Mayorista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chFlag_Concesionario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoCola, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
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
        Me.BarManager1.MaxItemId = 52
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Bar3.BarAppearance.Normal.Options.UseFont = True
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
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(System.Windows.Forms.Keys.F5, System.Windows.Forms.Keys))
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
        Me.lbFPV.Caption = "Almacén"
        Me.lbFPV.Glyph = CType(resources.GetObject("lbFPV.Glyph"), System.Drawing.Image)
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
        Me.barDockControlTop.Size = New System.Drawing.Size(746, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 454)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(746, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 424)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(746, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 424)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.UpperRightBevel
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
        'txtDiereccion
        '
        Me.txtDiereccion.EditValue = ""
        Me.txtDiereccion.EnterMoveNextControl = True
        Me.txtDiereccion.Location = New System.Drawing.Point(99, 81)
        Me.txtDiereccion.Name = "txtDiereccion"
        Me.txtDiereccion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiereccion.Properties.Appearance.Options.UseFont = True
        Me.txtDiereccion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiereccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDiereccion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiereccion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDiereccion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDiereccion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDiereccion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDiereccion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDiereccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDiereccion.Properties.MaxLength = 100
        Me.txtDiereccion.Size = New System.Drawing.Size(581, 22)
        Me.txtDiereccion.TabIndex = 121
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese la Direccion"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDiereccion, ConditionValidationRule1)
        '
        'txtDesc
        '
        Me.txtDesc.EditValue = ""
        Me.txtDesc.EnterMoveNextControl = True
        Me.txtDesc.Location = New System.Drawing.Point(99, 18)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Properties.Appearance.Options.UseFont = True
        Me.txtDesc.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesc.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDesc.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDesc.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDesc.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDesc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDesc.Properties.MaxLength = 100
        Me.txtDesc.Size = New System.Drawing.Size(347, 22)
        Me.txtDesc.TabIndex = 119
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese el Almacen"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDesc, ConditionValidationRule2)
        '
        'chAjuste
        '
        Me.chAjuste.EditValue = "N"
        Me.chAjuste.Location = New System.Drawing.Point(6, 80)
        Me.chAjuste.Name = "chAjuste"
        Me.chAjuste.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chAjuste.Properties.Appearance.Options.UseFont = True
        Me.chAjuste.Properties.Caption = "Es un Almacén de ajuste"
        Me.chAjuste.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chAjuste.Properties.LookAndFeel.SkinName = "Black"
        Me.chAjuste.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chAjuste.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chAjuste.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chAjuste.Properties.ValueChecked = "S"
        Me.chAjuste.Properties.ValueUnchecked = "N"
        Me.chAjuste.Size = New System.Drawing.Size(173, 22)
        Me.chAjuste.TabIndex = 127
        '
        'chBloquear
        '
        Me.chBloquear.EditValue = "N"
        Me.chBloquear.Location = New System.Drawing.Point(5, 25)
        Me.chBloquear.Name = "chBloquear"
        Me.chBloquear.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chBloquear.Properties.Appearance.Options.UseFont = True
        Me.chBloquear.Properties.Caption = "Bloquear Almacén"
        Me.chBloquear.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chBloquear.Properties.LookAndFeel.SkinName = "Black"
        Me.chBloquear.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chBloquear.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chBloquear.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chBloquear.Properties.ValueChecked = "S"
        Me.chBloquear.Properties.ValueUnchecked = "N"
        Me.chBloquear.Size = New System.Drawing.Size(150, 22)
        Me.chBloquear.TabIndex = 126
        '
        'txtNumSalida
        '
        Me.txtNumSalida.EditValue = "0"
        Me.txtNumSalida.EnterMoveNextControl = True
        Me.txtNumSalida.Location = New System.Drawing.Point(383, 115)
        Me.txtNumSalida.Name = "txtNumSalida"
        Me.txtNumSalida.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumSalida.Properties.Appearance.Options.UseFont = True
        Me.txtNumSalida.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumSalida.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumSalida.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNumSalida.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNumSalida.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumSalida.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNumSalida.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNumSalida.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNumSalida.Properties.DisplayFormat.FormatString = "f0"
        Me.txtNumSalida.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumSalida.Properties.EditFormat.FormatString = "f0"
        Me.txtNumSalida.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumSalida.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNumSalida.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumSalida.Properties.Mask.EditMask = "f0"
        Me.txtNumSalida.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumSalida.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNumSalida.Size = New System.Drawing.Size(60, 22)
        Me.txtNumSalida.TabIndex = 123
        '
        'txtNumIngreso
        '
        Me.txtNumIngreso.EditValue = "0"
        Me.txtNumIngreso.EnterMoveNextControl = True
        Me.txtNumIngreso.Location = New System.Drawing.Point(99, 115)
        Me.txtNumIngreso.Name = "txtNumIngreso"
        Me.txtNumIngreso.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumIngreso.Properties.Appearance.Options.UseFont = True
        Me.txtNumIngreso.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumIngreso.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumIngreso.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNumIngreso.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNumIngreso.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumIngreso.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNumIngreso.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNumIngreso.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNumIngreso.Properties.DisplayFormat.FormatString = "f0"
        Me.txtNumIngreso.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumIngreso.Properties.EditFormat.FormatString = "f0"
        Me.txtNumIngreso.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumIngreso.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNumIngreso.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumIngreso.Properties.Mask.EditMask = "f0"
        Me.txtNumIngreso.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumIngreso.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNumIngreso.Size = New System.Drawing.Size(60, 22)
        Me.txtNumIngreso.TabIndex = 122
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(615, 350)
        Me.chEstado.Name = "chEstado"
        Me.chEstado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chEstado.Properties.Appearance.Options.UseFont = True
        Me.chEstado.Properties.Caption = "Activo"
        Me.chEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chEstado.Properties.LookAndFeel.SkinName = "Black"
        Me.chEstado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chEstado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chEstado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chEstado.Properties.ValueChecked = "01"
        Me.chEstado.Properties.ValueUnchecked = "02"
        Me.chEstado.Size = New System.Drawing.Size(65, 22)
        Me.chEstado.TabIndex = 129
        '
        'txtAbrev
        '
        Me.txtAbrev.EditValue = ""
        Me.txtAbrev.EnterMoveNextControl = True
        Me.txtAbrev.Location = New System.Drawing.Point(99, 50)
        Me.txtAbrev.Name = "txtAbrev"
        Me.txtAbrev.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrev.Properties.Appearance.Options.UseFont = True
        Me.txtAbrev.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAbrev.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbrev.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrev.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAbrev.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAbrev.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbrev.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbrev.Properties.LookAndFeel.SkinName = "Black"
        Me.txtAbrev.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAbrev.Properties.MaxLength = 50
        Me.txtAbrev.Size = New System.Drawing.Size(164, 22)
        Me.txtAbrev.TabIndex = 120
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(4, 32)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(742, 424)
        Me.XtraTabControl1.TabIndex = 123
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage7, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage8})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.lblSistemaIntegrado)
        Me.XtraTabPage1.Controls.Add(Me.lblCodAlmacen)
        Me.XtraTabPage1.Controls.Add(Me.cboCodigoAlmacen)
        Me.XtraTabPage1.Controls.Add(Me.txtNumSalida)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.txtNumIngreso)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.txtDiereccion)
        Me.XtraTabPage1.Controls.Add(Me.chEstado)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.txtDesc)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.txtAbrev)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(737, 396)
        Me.XtraTabPage1.Text = "DATOS GENERALES"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.chFlagCola)
        Me.GroupControl2.Controls.Add(Me.chAlmacenConsignacion)
        Me.GroupControl2.Controls.Add(Me.chNoStock)
        Me.GroupControl2.Controls.Add(Me.chNoReportes)
        Me.GroupControl2.Controls.Add(Me.chRemoto)
        Me.GroupControl2.Controls.Add(Me.chkTransito)
        Me.GroupControl2.Controls.Add(Me.chAjuste)
        Me.GroupControl2.Controls.Add(Me.chkNoContable)
        Me.GroupControl2.Location = New System.Drawing.Point(99, 156)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(296, 188)
        Me.GroupControl2.TabIndex = 141
        Me.GroupControl2.Text = "Parámetros"
        '
        'chFlagCola
        '
        Me.chFlagCola.EditValue = "N"
        Me.chFlagCola.Location = New System.Drawing.Point(5, 156)
        Me.chFlagCola.Name = "chFlagCola"
        Me.chFlagCola.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chFlagCola.Properties.Appearance.Options.UseFont = True
        Me.chFlagCola.Properties.Caption = "Gestionar colas en los proceso de E/S"
        Me.chFlagCola.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chFlagCola.Properties.LookAndFeel.SkinName = "Black"
        Me.chFlagCola.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chFlagCola.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chFlagCola.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chFlagCola.Properties.ValueChecked = "S"
        Me.chFlagCola.Properties.ValueUnchecked = "N"
        Me.chFlagCola.Size = New System.Drawing.Size(292, 22)
        Me.chFlagCola.TabIndex = 143
        '
        'chAlmacenConsignacion
        '
        Me.chAlmacenConsignacion.EditValue = "S"
        Me.chAlmacenConsignacion.Location = New System.Drawing.Point(5, 136)
        Me.chAlmacenConsignacion.Name = "chAlmacenConsignacion"
        Me.chAlmacenConsignacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chAlmacenConsignacion.Properties.Appearance.Options.UseFont = True
        Me.chAlmacenConsignacion.Properties.Caption = "Almacén Consignación"
        Me.chAlmacenConsignacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chAlmacenConsignacion.Properties.DisplayValueChecked = "S"
        Me.chAlmacenConsignacion.Properties.DisplayValueUnchecked = "N"
        Me.chAlmacenConsignacion.Properties.LookAndFeel.SkinName = "Black"
        Me.chAlmacenConsignacion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chAlmacenConsignacion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chAlmacenConsignacion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chAlmacenConsignacion.Properties.ValueChecked = "S"
        Me.chAlmacenConsignacion.Properties.ValueUnchecked = "N"
        Me.chAlmacenConsignacion.Size = New System.Drawing.Size(207, 22)
        Me.chAlmacenConsignacion.TabIndex = 137
        '
        'chNoStock
        '
        Me.chNoStock.EditValue = "N"
        Me.chNoStock.Location = New System.Drawing.Point(6, 62)
        Me.chNoStock.Name = "chNoStock"
        Me.chNoStock.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chNoStock.Properties.Appearance.Options.UseFont = True
        Me.chNoStock.Properties.Caption = "No considerar en inventarios"
        Me.chNoStock.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chNoStock.Properties.LookAndFeel.SkinName = "Black"
        Me.chNoStock.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chNoStock.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chNoStock.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chNoStock.Properties.ValueChecked = "S"
        Me.chNoStock.Properties.ValueUnchecked = "N"
        Me.chNoStock.Size = New System.Drawing.Size(198, 22)
        Me.chNoStock.TabIndex = 128
        '
        'chNoReportes
        '
        Me.chNoReportes.EditValue = "S"
        Me.chNoReportes.Location = New System.Drawing.Point(6, 25)
        Me.chNoReportes.Name = "chNoReportes"
        Me.chNoReportes.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chNoReportes.Properties.Appearance.Options.UseFont = True
        Me.chNoReportes.Properties.Caption = "Considerar en Reportes de Stock disponible"
        Me.chNoReportes.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chNoReportes.Properties.LookAndFeel.SkinName = "Black"
        Me.chNoReportes.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chNoReportes.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chNoReportes.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chNoReportes.Properties.ValueChecked = "N"
        Me.chNoReportes.Properties.ValueUnchecked = "S"
        Me.chNoReportes.Size = New System.Drawing.Size(286, 22)
        Me.chNoReportes.TabIndex = 124
        '
        'chRemoto
        '
        Me.chRemoto.EditValue = "N"
        Me.chRemoto.Location = New System.Drawing.Point(6, 44)
        Me.chRemoto.Name = "chRemoto"
        Me.chRemoto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chRemoto.Properties.Appearance.Options.UseFont = True
        Me.chRemoto.Properties.Caption = "Ver en Consultas Remotas"
        Me.chRemoto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chRemoto.Properties.LookAndFeel.SkinName = "Black"
        Me.chRemoto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chRemoto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chRemoto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chRemoto.Properties.ValueChecked = "S"
        Me.chRemoto.Properties.ValueUnchecked = "N"
        Me.chRemoto.Size = New System.Drawing.Size(186, 22)
        Me.chRemoto.TabIndex = 125
        '
        'chkTransito
        '
        Me.chkTransito.EditValue = "N"
        Me.chkTransito.Location = New System.Drawing.Point(6, 98)
        Me.chkTransito.Name = "chkTransito"
        Me.chkTransito.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTransito.Properties.Appearance.Options.UseFont = True
        Me.chkTransito.Properties.Caption = "Es un Almacén de transito"
        Me.chkTransito.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkTransito.Properties.LookAndFeel.SkinName = "Black"
        Me.chkTransito.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkTransito.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTransito.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkTransito.Properties.ValueChecked = "S"
        Me.chkTransito.Properties.ValueUnchecked = "N"
        Me.chkTransito.Size = New System.Drawing.Size(207, 22)
        Me.chkTransito.TabIndex = 135
        '
        'chkNoContable
        '
        Me.chkNoContable.EditValue = "S"
        Me.chkNoContable.Location = New System.Drawing.Point(6, 117)
        Me.chkNoContable.Name = "chkNoContable"
        Me.chkNoContable.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoContable.Properties.Appearance.Options.UseFont = True
        Me.chkNoContable.Properties.Caption = "Visible en Kardex Contable"
        Me.chkNoContable.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkNoContable.Properties.LookAndFeel.SkinName = "Black"
        Me.chkNoContable.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkNoContable.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkNoContable.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkNoContable.Properties.ValueChecked = "N"
        Me.chkNoContable.Properties.ValueUnchecked = "S"
        Me.chkNoContable.Size = New System.Drawing.Size(207, 22)
        Me.chkNoContable.TabIndex = 136
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.deFechaBloqueo)
        Me.GroupControl1.Controls.Add(Me.chBloquear)
        Me.GroupControl1.Location = New System.Drawing.Point(401, 156)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(279, 188)
        Me.GroupControl1.TabIndex = 140
        Me.GroupControl1.Text = "Cierre"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(6, 52)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl6.TabIndex = 135
        Me.LabelControl6.Text = "Hasta :"
        '
        'deFechaBloqueo
        '
        Me.deFechaBloqueo.EditValue = Nothing
        Me.deFechaBloqueo.Location = New System.Drawing.Point(55, 51)
        Me.deFechaBloqueo.MenuManager = Me.BarManager1
        Me.deFechaBloqueo.Name = "deFechaBloqueo"
        Me.deFechaBloqueo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaBloqueo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaBloqueo.Properties.NullDate = New Date(2014, 5, 6, 16, 11, 10, 0)
        Me.deFechaBloqueo.Size = New System.Drawing.Size(115, 20)
        Me.deFechaBloqueo.TabIndex = 127
        '
        'lblSistemaIntegrado
        '
        Me.lblSistemaIntegrado.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSistemaIntegrado.Location = New System.Drawing.Point(411, 353)
        Me.lblSistemaIntegrado.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblSistemaIntegrado.Name = "lblSistemaIntegrado"
        Me.lblSistemaIntegrado.Size = New System.Drawing.Size(113, 16)
        Me.lblSistemaIntegrado.TabIndex = 139
        Me.lblSistemaIntegrado.Text = "(Sistema Integrado)"
        Me.lblSistemaIntegrado.Visible = False
        '
        'lblCodAlmacen
        '
        Me.lblCodAlmacen.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodAlmacen.Location = New System.Drawing.Point(9, 352)
        Me.lblCodAlmacen.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblCodAlmacen.Name = "lblCodAlmacen"
        Me.lblCodAlmacen.Size = New System.Drawing.Size(86, 16)
        Me.lblCodAlmacen.TabIndex = 138
        Me.lblCodAlmacen.Text = "Cod Almacén :"
        Me.lblCodAlmacen.Visible = False
        '
        'cboCodigoAlmacen
        '
        Me.cboCodigoAlmacen.ActivaLimpiarSinBusqueda = False
        Me.cboCodigoAlmacen.Agregar = False
        Me.cboCodigoAlmacen.CargarTodo = False
        Me.cboCodigoAlmacen.Codigo = Nothing
        Me.cboCodigoAlmacen.Descripcion = Nothing
        Me.cboCodigoAlmacen.Editar = False
        Me.cboCodigoAlmacen.Filtro = Nothing
        Me.cboCodigoAlmacen.Flag_Masivo = False
        Me.cboCodigoAlmacen.Flag_Sede_Central = False
        Me.cboCodigoAlmacen.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCodigoAlmacen.Location = New System.Drawing.Point(99, 350)
        Me.cboCodigoAlmacen.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboCodigoAlmacen.Mostrar_Codigo = False
        Me.cboCodigoAlmacen.Name = "cboCodigoAlmacen"
        Me.cboCodigoAlmacen.Siguiente_Control = True
        Me.cboCodigoAlmacen.Size = New System.Drawing.Size(305, 22)
        Me.cboCodigoAlmacen.TabIndex = 137
        Me.cboCodigoAlmacen.Tabla = Nothing
        Me.cboCodigoAlmacen.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ALMACEN
        Me.cboCodigoAlmacen.VerRegistro = False
        Me.cboCodigoAlmacen.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(311, 118)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl3.TabIndex = 134
        Me.LabelControl3.Text = "Nº Salida :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(21, 118)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl2.TabIndex = 133
        Me.LabelControl2.Text = "Nº Ingreso :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(28, 84)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl1.TabIndex = 132
        Me.LabelControl1.Text = "Direccion :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(30, 21)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl9.TabIndex = 130
        Me.LabelControl9.Text = "Almacen :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(26, 53)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl10.TabIndex = 131
        Me.LabelControl10.Text = "Abreviado :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(737, 396)
        Me.XtraTabPage2.Text = "MOVIMIENTOS"
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(380, 39)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.BarManager1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkMovimientos2})
        Me.GridControl2.Size = New System.Drawing.Size(341, 338)
        Me.GridControl2.TabIndex = 5
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "idmovimientos"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "-"
        Me.GridColumn5.ColumnEdit = Me.chkMovimientos2
        Me.GridColumn5.FieldName = "ok"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'chkMovimientos2
        '
        Me.chkMovimientos2.AutoHeight = False
        Me.chkMovimientos2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMovimientos2.Name = "chkMovimientos2"
        Me.chkMovimientos2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkMovimientos2.ValueGrayed = False
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Movimiento"
        Me.GridColumn6.FieldName = "movimiento_almacen"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(15, 39)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkMovimientos})
        Me.GridControl1.Size = New System.Drawing.Size(341, 338)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idmovimiento"
        Me.GridColumn1.FieldName = "idmovimiento"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "-"
        Me.GridColumn2.ColumnEdit = Me.chkMovimientos
        Me.GridColumn2.FieldName = "ok"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'chkMovimientos
        '
        Me.chkMovimientos.AutoHeight = False
        Me.chkMovimientos.Caption = ""
        Me.chkMovimientos.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMovimientos.Name = "chkMovimientos"
        Me.chkMovimientos.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkMovimientos.ValueGrayed = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Movimiento"
        Me.GridColumn3.FieldName = "movimiento_almacen"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(380, 17)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "Salidas :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(15, 17)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Entradas :"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.gcCategorias)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(737, 396)
        Me.XtraTabPage3.Text = "CATEGORIAS"
        '
        'gcCategorias
        '
        Me.gcCategorias.Location = New System.Drawing.Point(3, 6)
        Me.gcCategorias.MainView = Me.gvCategorias
        Me.gcCategorias.MenuManager = Me.BarManager1
        Me.gcCategorias.Name = "gcCategorias"
        Me.gcCategorias.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkCategoria})
        Me.gcCategorias.Size = New System.Drawing.Size(731, 387)
        Me.gcCategorias.TabIndex = 6
        Me.gcCategorias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCategorias})
        '
        'gvCategorias
        '
        Me.gvCategorias.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCategorias.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCategorias.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCategorias.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCategorias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9})
        Me.gvCategorias.GridControl = Me.gcCategorias
        Me.gvCategorias.Name = "gvCategorias"
        Me.gvCategorias.OptionsView.ColumnAutoWidth = False
        Me.gvCategorias.OptionsView.ShowAutoFilterRow = True
        Me.gvCategorias.OptionsView.ShowGroupPanel = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "codigo_categoria"
        Me.GridColumn7.ColumnEdit = Me.chkCategoria
        Me.GridColumn7.Name = "GridColumn7"
        '
        'chkCategoria
        '
        Me.chkCategoria.AutoHeight = False
        Me.chkCategoria.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCategoria.Name = "chkCategoria"
        Me.chkCategoria.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkCategoria.ValueGrayed = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "-"
        Me.GridColumn8.ColumnEdit = Me.chkCategoria
        Me.GridColumn8.FieldName = "ok"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Categoria"
        Me.GridColumn9.FieldName = "categoria"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.gcFrentes)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage7.Controls.Add(Me.cboFrentes)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(737, 396)
        Me.XtraTabPage7.Text = "FRENTES"
        '
        'gcFrentes
        '
        Me.gcFrentes.Location = New System.Drawing.Point(5, 37)
        Me.gcFrentes.MainView = Me.gvFrentes
        Me.gcFrentes.MenuManager = Me.BarManager1
        Me.gcFrentes.Name = "gcFrentes"
        Me.gcFrentes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOKTallas})
        Me.gcFrentes.Size = New System.Drawing.Size(726, 356)
        Me.gcFrentes.TabIndex = 134
        Me.gcFrentes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFrentes})
        '
        'gvFrentes
        '
        Me.gvFrentes.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvFrentes.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvFrentes.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvFrentes.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvFrentes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23})
        Me.gvFrentes.GridControl = Me.gcFrentes
        Me.gvFrentes.Name = "gvFrentes"
        Me.gvFrentes.OptionsView.ColumnAutoWidth = False
        Me.gvFrentes.OptionsView.ShowGroupPanel = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "-"
        Me.GridColumn20.ColumnEdit = Me.chkOKTallas
        Me.GridColumn20.FieldName = "ok"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        '
        'chkOKTallas
        '
        Me.chkOKTallas.AutoHeight = False
        Me.chkOKTallas.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOKTallas.Name = "chkOKTallas"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Frente"
        Me.GridColumn21.FieldName = "item"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 1
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Abreviado"
        Me.GridColumn22.FieldName = "abreviado"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 2
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "iditem"
        Me.GridColumn23.FieldName = "iditem"
        Me.GridColumn23.Name = "GridColumn23"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl15.Location = New System.Drawing.Point(13, 11)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl15.TabIndex = 133
        Me.LabelControl15.Text = "Caracteristica :"
        '
        'cboFrentes
        '
        Me.cboFrentes.ActivaLimpiarSinBusqueda = False
        Me.cboFrentes.Agregar = False
        Me.cboFrentes.CargarTodo = True
        Me.cboFrentes.Codigo = Nothing
        Me.cboFrentes.Descripcion = Nothing
        Me.cboFrentes.Editar = False
        Me.cboFrentes.Filtro = "identificador='FRENTE'"
        Me.cboFrentes.Flag_Masivo = False
        Me.cboFrentes.Flag_Sede_Central = False
        Me.cboFrentes.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboFrentes.Location = New System.Drawing.Point(107, 9)
        Me.cboFrentes.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboFrentes.Mostrar_Codigo = False
        Me.cboFrentes.Name = "cboFrentes"
        Me.cboFrentes.Siguiente_Control = True
        Me.cboFrentes.Size = New System.Drawing.Size(331, 22)
        Me.cboFrentes.TabIndex = 132
        Me.cboFrentes.Tabla = Nothing
        Me.cboFrentes.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.CARACTERISTICAS
        Me.cboFrentes.VerRegistro = False
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.gcPermisos)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(737, 396)
        Me.XtraTabPage4.Text = "PERMISOS"
        '
        'gcPermisos
        '
        Me.gcPermisos.Location = New System.Drawing.Point(3, 7)
        Me.gcPermisos.MainView = Me.gvPermisos
        Me.gcPermisos.MenuManager = Me.BarManager1
        Me.gcPermisos.Name = "gcPermisos"
        Me.gcPermisos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkUsuarios, Me.cboUsuarios})
        Me.gcPermisos.Size = New System.Drawing.Size(731, 386)
        Me.gcPermisos.TabIndex = 0
        Me.gcPermisos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPermisos})
        '
        'gvPermisos
        '
        Me.gvPermisos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPermisos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPermisos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPermisos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPermisos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.gvPermisos.GridControl = Me.gcPermisos
        Me.gvPermisos.Name = "gvPermisos"
        Me.gvPermisos.OptionsView.ColumnAutoWidth = False
        Me.gvPermisos.OptionsView.ShowAutoFilterRow = True
        Me.gvPermisos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "codigo_usuario"
        Me.GridColumn10.FieldName = "codigo_usuario"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "-"
        Me.GridColumn11.ColumnEdit = Me.chkUsuarios
        Me.GridColumn11.FieldName = "ok"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        '
        'chkUsuarios
        '
        Me.chkUsuarios.AutoHeight = False
        Me.chkUsuarios.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkUsuarios.Name = "chkUsuarios"
        Me.chkUsuarios.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Usuario"
        Me.GridColumn12.FieldName = "nombre"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'cboUsuarios
        '
        Me.cboUsuarios.AutoHeight = False
        Me.cboUsuarios.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUsuarios.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_usuario", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nombre", "Name2")})
        Me.cboUsuarios.DisplayMember = "nombre"
        Me.cboUsuarios.Name = "cboUsuarios"
        Me.cboUsuarios.NullText = ""
        Me.cboUsuarios.ShowFooter = False
        Me.cboUsuarios.ShowHeader = False
        Me.cboUsuarios.ShowLines = False
        Me.cboUsuarios.ShowPopupShadow = False
        Me.cboUsuarios.ValueMember = "codigo_usuario"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.gcEmpresas)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(737, 396)
        Me.XtraTabPage5.Text = "EMPRESAS"
        '
        'gcEmpresas
        '
        Me.gcEmpresas.Location = New System.Drawing.Point(3, 6)
        Me.gcEmpresas.MainView = Me.gvEmpresas
        Me.gcEmpresas.MenuManager = Me.BarManager1
        Me.gcEmpresas.Name = "gcEmpresas"
        Me.gcEmpresas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEmpresa})
        Me.gcEmpresas.Size = New System.Drawing.Size(731, 386)
        Me.gcEmpresas.TabIndex = 4
        Me.gcEmpresas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvEmpresas})
        '
        'gvEmpresas
        '
        Me.gvEmpresas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvEmpresas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvEmpresas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvEmpresas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvEmpresas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
        Me.gvEmpresas.GridControl = Me.gcEmpresas
        Me.gvEmpresas.Name = "gvEmpresas"
        Me.gvEmpresas.OptionsView.ColumnAutoWidth = False
        Me.gvEmpresas.OptionsView.ShowAutoFilterRow = True
        Me.gvEmpresas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "idempresa"
        Me.GridColumn13.Name = "GridColumn13"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "-"
        Me.GridColumn14.ColumnEdit = Me.chkEmpresa
        Me.GridColumn14.FieldName = "ok"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        '
        'chkEmpresa
        '
        Me.chkEmpresa.AutoHeight = False
        Me.chkEmpresa.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkEmpresa.Name = "chkEmpresa"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Empresa"
        Me.GridColumn15.FieldName = "empresa"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.gcProyectos)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(737, 396)
        Me.XtraTabPage6.Text = "PROYECTO"
        '
        'gcProyectos
        '
        Me.gcProyectos.Location = New System.Drawing.Point(3, 5)
        Me.gcProyectos.MainView = Me.gvProyectos
        Me.gcProyectos.MenuManager = Me.BarManager1
        Me.gcProyectos.Name = "gcProyectos"
        Me.gcProyectos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.gcProyectos.Size = New System.Drawing.Size(731, 386)
        Me.gcProyectos.TabIndex = 5
        Me.gcProyectos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProyectos})
        '
        'gvProyectos
        '
        Me.gvProyectos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProyectos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProyectos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProyectos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProyectos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19})
        Me.gvProyectos.GridControl = Me.gcProyectos
        Me.gvProyectos.Name = "gvProyectos"
        Me.gvProyectos.OptionsView.AllowCellMerge = True
        Me.gvProyectos.OptionsView.ColumnAutoWidth = False
        Me.gvProyectos.OptionsView.ShowAutoFilterRow = True
        Me.gvProyectos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "idempresa"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "-"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn17.FieldName = "ok"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Empresa"
        Me.GridColumn18.FieldName = "empresa"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 2
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Proyecto"
        Me.GridColumn19.FieldName = "proyecto"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.gcColas)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(737, 396)
        Me.XtraTabPage8.Text = "COLAS"
        '
        'gcColas
        '
        Me.gcColas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcColas.Location = New System.Drawing.Point(0, 0)
        Me.gcColas.MainView = Me.gvColas
        Me.gcColas.MenuManager = Me.BarManager1
        Me.gcColas.Name = "gcColas"
        Me.gcColas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemComboBox1, Me.cbTipoCola, Me.cbTipoColas, Me.cbListaPrecio, Me.chFlag_Mayorista, Me.chFlag_Concesionario})
        Me.gcColas.Size = New System.Drawing.Size(737, 396)
        Me.gcColas.TabIndex = 5
        Me.gcColas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvColas})
        '
        'gvColas
        '
        Me.gvColas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvColas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvColas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvColas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvColas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.colNombre, Me.colTipo, Me.colListaPrecio, Me.colMayorista, Me.colConcesionario})
        Me.gvColas.GridControl = Me.gcColas
        Me.gvColas.Name = "gvColas"
        Me.gvColas.OptionsView.ColumnAutoWidth = False
        Me.gvColas.OptionsView.ShowAutoFilterRow = True
        Me.gvColas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "idmovimiento"
        Me.GridColumn24.FieldName = "idmovimiento"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "-"
        Me.GridColumn25.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn25.FieldName = "ok"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Caption = ""
        Me.RepositoryItemCheckEdit3.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.RepositoryItemCheckEdit3.ValueGrayed = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Movimiento"
        Me.GridColumn26.FieldName = "movimiento_almacen"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 1
        '
        'colNombre
        '
        Me.colNombre.Caption = "Nombre"
        Me.colNombre.FieldName = "nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 2
        '
        'colTipo
        '
        Me.colTipo.Caption = "Tipo"
        Me.colTipo.ColumnEdit = Me.cbTipoColas
        Me.colTipo.FieldName = "idtipocola"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 3
        Me.colTipo.Width = 150
        '
        'cbTipoColas
        '
        Me.cbTipoColas.AutoHeight = False
        Me.cbTipoColas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoColas.DisplayMember = "descripcion"
        Me.cbTipoColas.Name = "cbTipoColas"
        Me.cbTipoColas.ValueMember = "idtipocola"
        '
        'colListaPrecio
        '
        Me.colListaPrecio.Caption = "Lista Precio"
        Me.colListaPrecio.ColumnEdit = Me.cbListaPrecio
        Me.colListaPrecio.FieldName = "idlista"
        Me.colListaPrecio.Name = "colListaPrecio"
        Me.colListaPrecio.Visible = True
        Me.colListaPrecio.VisibleIndex = 4
        '
        'cbListaPrecio
        '
        Me.cbListaPrecio.AutoHeight = False
        Me.cbListaPrecio.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbListaPrecio.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idlista", "Id"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("lista", "Lista")})
        Me.cbListaPrecio.DisplayMember = "lista"
        Me.cbListaPrecio.Name = "cbListaPrecio"
        Me.cbListaPrecio.ValueMember = "idlista"
        '
        'colMayorista
        '
        Me.colMayorista.Caption = "Mayorista"
        Me.colMayorista.ColumnEdit = Me.chFlag_Mayorista
        Me.colMayorista.FieldName = "flag_mayorista"
        Me.colMayorista.Name = "colMayorista"
        Me.colMayorista.Visible = True
        Me.colMayorista.VisibleIndex = 5
        '
        'chFlag_Mayorista
        '
        Me.chFlag_Mayorista.AutoHeight = False
        Me.chFlag_Mayorista.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chFlag_Mayorista.Name = "chFlag_Mayorista"
        Me.chFlag_Mayorista.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chFlag_Mayorista.ValueChecked = "S"
        Me.chFlag_Mayorista.ValueGrayed = "N"
        Me.chFlag_Mayorista.ValueUnchecked = "N"
        '
        'colConcesionario
        '
        Me.colConcesionario.Caption = "Concesionario"
        Me.colConcesionario.ColumnEdit = Me.chFlag_Concesionario
        Me.colConcesionario.FieldName = "flag_concesionario"
        Me.colConcesionario.Name = "colConcesionario"
        Me.colConcesionario.Visible = True
        Me.colConcesionario.VisibleIndex = 6
        '
        'chFlag_Concesionario
        '
        Me.chFlag_Concesionario.AutoHeight = False
        Me.chFlag_Concesionario.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chFlag_Concesionario.Name = "chFlag_Concesionario"
        Me.chFlag_Concesionario.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chFlag_Concesionario.ValueChecked = "S"
        Me.chFlag_Concesionario.ValueGrayed = "N"
        Me.chFlag_Concesionario.ValueUnchecked = "N"
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'cbTipoCola
        '
        Me.cbTipoCola.AutoHeight = False
        Me.cbTipoCola.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoCola.Items.AddRange(New Object() {"Cruce de saldos", "Creación de productos"})
        Me.cbTipoCola.Name = "cbTipoCola"
        '
        'Man_Almacen_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(746, 488)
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
        Me.Name = "Man_Almacen_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Almacen"
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiereccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chAjuste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chBloquear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumSalida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumIngreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chFlagCola.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chAlmacenConsignacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chNoStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chNoReportes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chRemoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTransito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoContable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deFechaBloqueo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaBloqueo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMovimientos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.gcCategorias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCategorias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage7.PerformLayout()
        CType(Me.gcFrentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFrentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOKTallas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.gcPermisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPermisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.gcEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.gcProyectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProyectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage8.ResumeLayout(False)
        CType(Me.gcColas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvColas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoColas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbListaPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chFlag_Mayorista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chFlag_Concesionario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoCola, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
