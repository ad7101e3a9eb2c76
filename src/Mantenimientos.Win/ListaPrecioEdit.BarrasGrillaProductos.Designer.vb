Partial Public Class ListaPrecioEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListaPrecioEdit))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.btnAgregar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.gcProductos = New DevExpress.XtraGrid.GridControl
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menuModificar1 = New System.Windows.Forms.ToolStripMenuItem
        Me.gvProductos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPro_Precio_Publico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txt_pro = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPro_Dscto_Publico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPro_Oferta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.check_pro = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPro_PrecioOferta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPro_Precio_Dist = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPro_Dscto_Dist = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPro_Oferta_Dist = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPro_PrecioOferta_Dist = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ch_pro = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.gcGenericos = New DevExpress.XtraGrid.GridControl
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menuModificar2 = New System.Windows.Forms.ToolStripMenuItem
        Me.gvGenericos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ch_Gen = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGen_Precio_Publico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txt_gen = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colGen_Dscto_Publico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGen_Oferta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.check_gen = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colGen_PrecioOferta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGen_Precio_Dist = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGen_Dscto_Dist = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGen_Oferta_Dist = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGen_PrecioOferta_Dist = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menuModificar4 = New System.Windows.Forms.ToolStripMenuItem
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ch_tem = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.gcLineas = New DevExpress.XtraGrid.GridControl
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menuModificar3 = New System.Windows.Forms.ToolStripMenuItem
        Me.gvLineas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ch_lin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txt_lin = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.txtDesc = New DevExpress.XtraEditors.TextEdit
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit
        Me.rgFlag = New DevExpress.XtraEditors.RadioGroup
        Me.txtAbrev = New DevExpress.XtraEditors.TextEdit
        Me.chExportaciones = New DevExpress.XtraEditors.CheckEdit
        Me.chPtoVta = New DevExpress.XtraEditors.CheckEdit
        Me.chVigente = New DevExpress.XtraEditors.CheckEdit
        Me.chPrecioEdit = New DevExpress.XtraEditors.CheckEdit
        Me.chDsctoEdit = New DevExpress.XtraEditors.CheckEdit
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit
        Me.cbMarca = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cbLinea = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cbTemporada = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.chMaestro = New DevExpress.XtraEditors.CheckEdit
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.btnListar = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker
        Me.BackgroundWorker4 = New System.ComponentModel.BackgroundWorker
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.gcProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.gvProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_pro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_pro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_pro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.gcGenericos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.gvGenericos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_Gen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_gen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_gen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip4.SuspendLayout()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_tem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_lin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_lin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chExportaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chPtoVta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chVigente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chPrecioEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chDsctoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTemporada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.chMaestro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbReferencia, Me.btnSalir, Me.btnGrabar, Me.BarEditItem1, Me.btnExportar, Me.btnEliminar, Me.btnAgregar, Me.btnImportar})
        Me.BarManager1.MaxItemId = 57
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 306), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnAgregar
        '
        Me.btnAgregar.Caption = "Agregar"
        Me.btnAgregar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAgregar.Id = 55
        Me.btnAgregar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAgregar.LargeGlyph = My.Resources.Resources.add3
        Me.btnAgregar.Name = "btnAgregar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Elim. Item [F3]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Id = 53
        Me.btnEliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 52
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
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 51
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Width = 100
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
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
        'btnImportar
        '
        Me.btnImportar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnImportar.Caption = "Importar"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnImportar.Id = 56
        Me.btnImportar.LargeGlyph = My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        Me.btnImportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1112, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 720)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1112, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 720)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1112, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 720)
        '
        'lbReferencia
        '
        Me.lbReferencia.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbReferencia.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbReferencia.Caption = "Lista de Precio"
        Me.lbReferencia.Glyph = CType(resources.GetObject("lbReferencia.Glyph"), System.Drawing.Image)
        Me.lbReferencia.Id = 19
        Me.lbReferencia.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReferencia.ItemAppearance.Normal.Options.UseFont = True
        Me.lbReferencia.Name = "lbReferencia"
        Me.lbReferencia.TextAlignment = System.Drawing.StringAlignment.Far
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
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemProgressBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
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
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderButtons = DevExpress.XtraTab.TabButtons.None
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 199)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Black"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1112, 511)
        Me.XtraTabControl1.TabIndex = 117
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.gcProductos)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1107, 482)
        Me.XtraTabPage1.Text = "Productos"
        '
        'gcProductos
        '
        Me.gcProductos.ContextMenuStrip = Me.ContextMenuStrip1
        Me.gcProductos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProductos.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcProductos.Location = New System.Drawing.Point(0, 0)
        Me.gcProductos.LookAndFeel.SkinName = "The Asphalt World"
        Me.gcProductos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcProductos.MainView = Me.gvProductos
        Me.gcProductos.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcProductos.Name = "gcProductos"
        Me.gcProductos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check_pro, Me.ch_pro, Me.txt_pro})
        Me.gcProductos.Size = New System.Drawing.Size(1107, 482)
        Me.gcProductos.TabIndex = 5
        Me.gcProductos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProductos})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuModificar1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 30)
        '
        'menuModificar1
        '
        Me.menuModificar1.Image = CType(resources.GetObject("menuModificar1.Image"), System.Drawing.Image)
        Me.menuModificar1.Name = "menuModificar1"
        Me.menuModificar1.Size = New System.Drawing.Size(129, 26)
        Me.menuModificar1.Text = "Modificar"
        '
        'gvProductos
        '
        Me.gvProductos.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvProductos.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvProductos.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.gvProductos.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvProductos.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProductos.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProductos.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvProductos.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvProductos.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.gvProductos.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvProductos.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.gvProductos.Appearance.DetailTip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.DetailTip.Options.UseFont = True
        Me.gvProductos.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvProductos.Appearance.Empty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.Empty.Options.UseBackColor = True
        Me.gvProductos.Appearance.Empty.Options.UseFont = True
        Me.gvProductos.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvProductos.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvProductos.Appearance.EvenRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvProductos.Appearance.EvenRow.Options.UseBorderColor = True
        Me.gvProductos.Appearance.EvenRow.Options.UseFont = True
        Me.gvProductos.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvProductos.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvProductos.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvProductos.Appearance.FilterCloseButton.Options.UseFont = True
        Me.gvProductos.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvProductos.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvProductos.Appearance.FilterPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvProductos.Appearance.FilterPanel.Options.UseFont = True
        Me.gvProductos.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvProductos.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProductos.Appearance.FixedLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvProductos.Appearance.FixedLine.Options.UseFont = True
        Me.gvProductos.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.gvProductos.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvProductos.Appearance.FocusedCell.Options.UseFont = True
        Me.gvProductos.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvProductos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.gvProductos.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.gvProductos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvProductos.Appearance.FocusedRow.Options.UseFont = True
        Me.gvProductos.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvProductos.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvProductos.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvProductos.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvProductos.Appearance.FooterPanel.Options.UseFont = True
        Me.gvProductos.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvProductos.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.gvProductos.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gvProductos.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvProductos.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvProductos.Appearance.GroupButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvProductos.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvProductos.Appearance.GroupButton.Options.UseFont = True
        Me.gvProductos.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProductos.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProductos.Appearance.GroupFooter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvProductos.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvProductos.Appearance.GroupFooter.Options.UseFont = True
        Me.gvProductos.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvProductos.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gvProductos.Appearance.GroupPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvProductos.Appearance.GroupPanel.Options.UseFont = True
        Me.gvProductos.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvProductos.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProductos.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvProductos.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvProductos.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvProductos.Appearance.GroupRow.Options.UseFont = True
        Me.gvProductos.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvProductos.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProductos.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvProductos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvProductos.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvProductos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProductos.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvProductos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProductos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProductos.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.gvProductos.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvProductos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvProductos.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvProductos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvProductos.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvProductos.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProductos.Appearance.HorzLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvProductos.Appearance.HorzLine.Options.UseBorderColor = True
        Me.gvProductos.Appearance.HorzLine.Options.UseFont = True
        Me.gvProductos.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos.Appearance.OddRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.OddRow.Options.UseBackColor = True
        Me.gvProductos.Appearance.OddRow.Options.UseBorderColor = True
        Me.gvProductos.Appearance.OddRow.Options.UseFont = True
        Me.gvProductos.Appearance.OddRow.Options.UseForeColor = True
        Me.gvProductos.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.gvProductos.Appearance.Preview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvProductos.Appearance.Preview.Options.UseBackColor = True
        Me.gvProductos.Appearance.Preview.Options.UseFont = True
        Me.gvProductos.Appearance.Preview.Options.UseForeColor = True
        Me.gvProductos.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos.Appearance.Row.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.Row.Options.UseBackColor = True
        Me.gvProductos.Appearance.Row.Options.UseFont = True
        Me.gvProductos.Appearance.Row.Options.UseForeColor = True
        Me.gvProductos.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvProductos.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gvProductos.Appearance.RowSeparator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvProductos.Appearance.RowSeparator.Options.UseFont = True
        Me.gvProductos.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.gvProductos.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvProductos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvProductos.Appearance.SelectedRow.Options.UseFont = True
        Me.gvProductos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvProductos.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gvProductos.Appearance.TopNewRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gvProductos.Appearance.TopNewRow.Options.UseFont = True
        Me.gvProductos.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvProductos.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvProductos.Appearance.VertLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.VertLine.Options.UseBackColor = True
        Me.gvProductos.Appearance.VertLine.Options.UseBorderColor = True
        Me.gvProductos.Appearance.VertLine.Options.UseFont = True
        Me.gvProductos.Appearance.ViewCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvProductos.Appearance.ViewCaption.Options.UseFont = True
        Me.gvProductos.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.gvProductos.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.colPro_Precio_Publico, Me.colPro_Dscto_Publico, Me.colPro_Oferta, Me.GridColumn11, Me.colPro_PrecioOferta, Me.colPro_Precio_Dist, Me.colPro_Dscto_Dist, Me.GridColumn14, Me.colPro_Oferta_Dist, Me.colPro_PrecioOferta_Dist, Me.GridColumn4, Me.GridColumn20, Me.GridColumn24, Me.GridColumn3, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27})
        Me.gvProductos.FixedLineWidth = 1
        Me.gvProductos.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvProductos.GridControl = Me.gcProductos
        Me.gvProductos.GroupFormat = "{2}  {1}"
        Me.gvProductos.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvProductos.Name = "gvProductos"
        Me.gvProductos.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvProductos.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.gvProductos.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvProductos.OptionsPrint.AutoWidth = False
        Me.gvProductos.OptionsPrint.PrintDetails = True
        Me.gvProductos.OptionsPrint.PrintFilterInfo = True
        Me.gvProductos.OptionsSelection.MultiSelect = True
        Me.gvProductos.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvProductos.OptionsView.ColumnAutoWidth = False
        Me.gvProductos.OptionsView.EnableAppearanceEvenRow = True
        Me.gvProductos.OptionsView.EnableAppearanceOddRow = True
        Me.gvProductos.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvProductos.OptionsView.ShowAutoFilterRow = True
        Me.gvProductos.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvProductos.OptionsView.ShowFooter = True
        Me.gvProductos.OptionsView.ShowGroupPanel = False
        Me.gvProductos.PaintStyleName = "Web"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "secuencia"
        Me.GridColumn1.FieldName = "secuencia"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Codigo"
        Me.GridColumn2.FieldName = "codigo_producto"
        Me.GridColumn2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'colPro_Precio_Publico
        '
        Me.colPro_Precio_Publico.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colPro_Precio_Publico.AppearanceCell.Options.UseBackColor = True
        Me.colPro_Precio_Publico.AppearanceCell.Options.UseTextOptions = True
        Me.colPro_Precio_Publico.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPro_Precio_Publico.Caption = "Pre.Pub."
        Me.colPro_Precio_Publico.ColumnEdit = Me.txt_pro
        Me.colPro_Precio_Publico.DisplayFormat.FormatString = "n"
        Me.colPro_Precio_Publico.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPro_Precio_Publico.FieldName = "precio"
        Me.colPro_Precio_Publico.GroupFormat.FormatString = "n"
        Me.colPro_Precio_Publico.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPro_Precio_Publico.Name = "colPro_Precio_Publico"
        Me.colPro_Precio_Publico.Visible = True
        Me.colPro_Precio_Publico.VisibleIndex = 1
        '
        'txt_pro
        '
        Me.txt_pro.Appearance.Options.UseTextOptions = True
        Me.txt_pro.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt_pro.AutoHeight = False
        Me.txt_pro.DisplayFormat.FormatString = "n"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
