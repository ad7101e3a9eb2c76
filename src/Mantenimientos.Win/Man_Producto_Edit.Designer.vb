Partial Class Man_Producto_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CardView1 As DevExpress.XtraGrid.Views.Card.CardView
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Producto_Edit))
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.peImagenProducto = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.gcImagenes = New DevExpress.XtraGrid.GridControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.gvImagenes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider()
        Me.txtProducto = New DevExpress.XtraEditors.TextEdit()
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.txtNombreProducto = New DevExpress.XtraEditors.TextEdit()
        Me.txtPadre = New DevExpress.XtraEditors.TextEdit()
        Me.tabPrecios = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.gcPrecios = New DevExpress.XtraGrid.GridControl()
        Me.gvPrecios = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescuento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecio = New DevExpress.XtraEditors.TextEdit()
        Me.cboTipoPrecio = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboListaPrecios = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkPapel = New DevExpress.XtraEditors.CheckEdit()
        Me.Chgratuita = New DevExpress.XtraEditors.CheckEdit()
        Me.chflag_bolsa = New DevExpress.XtraEditors.CheckEdit()
        Me.chdonacion = New DevExpress.XtraEditors.CheckEdit()
        Me.cbVigencia = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtColeccion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPesoNeto = New DevExpress.XtraEditors.LabelControl()
        Me.txtPesoNeto = New DevExpress.XtraEditors.TextEdit()
        Me.lblPesoBruto = New DevExpress.XtraEditors.LabelControl()
        Me.txtPesoBruto = New DevExpress.XtraEditors.TextEdit()
        Me.lblPadre = New DevExpress.XtraEditors.LabelControl()
        Me.chkManejoLotes = New DevExpress.XtraEditors.CheckEdit()
        Me.cboGrupo = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblGrupo = New DevExpress.XtraEditors.LabelControl()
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
        Me.XtratabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtToleranciaIngreso = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEliminaCaracteristica = New DevExpress.XtraEditors.SimpleButton()
        Me.gcCaracteristicas = New DevExpress.XtraGrid.GridControl()
        Me.gvCaracteristicas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAgregarCaracteristica = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cboItemsCaracteristicas = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboCaracteristicas = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcAlmacen = New DevExpress.XtraGrid.GridControl()
        Me.gvAlmacen = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEliminarFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.peProducto = New DevExpress.XtraEditors.PictureEdit()
        Me.tabReceta = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEliminarReceta = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarReceta = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidad = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCodigo = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.gcReceta = New DevExpress.XtraGrid.GridControl()
        Me.gvReceta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbUnidad = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabAmarre = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDsctoAmarre = New DevExpress.XtraEditors.TextEdit()
        Me.cboProductoAmarre = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPVPAmarre = New DevExpress.XtraEditors.TextEdit()
        CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        CType(CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.peImagenProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcImagenes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvImagenes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPadre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrecios.SuspendLayout()
        CType(Me.gcPrecios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrecios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.chkPapel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chgratuita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chflag_bolsa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chdonacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColeccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPesoNeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPesoBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkManejoLotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.XtratabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtratabControl1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtToleranciaIngreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.gcCaracteristicas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCaracteristicas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.gcAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.peProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReceta.SuspendLayout()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcReceta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvReceta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUnidad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAmarre.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtDsctoAmarre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPVPAmarre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CardView1
        '
        CardView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16})
        CardView1.DetailHeight = 550
        CardView1.FocusedCardTopFieldIndex = 0
        CardView1.GridControl = Me.gcImagenes
        CardView1.Name = "CardView1"
        CardView1.OptionsBehavior.AutoHorzWidth = True
        CardView1.OptionsBehavior.Editable = False
        CardView1.OptionsView.ShowCardCaption = False
        CardView1.OptionsView.ShowQuickCustomizeButton = False
        CardView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "codigo_producto"
        Me.GridColumn15.FieldName = "codigo_producto"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Imagen"
        Me.GridColumn16.ColumnEdit = Me.peImagenProducto
        Me.GridColumn16.FieldName = "imagen"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 0
        '
        'peImagenProducto
        '
        Me.peImagenProducto.Name = "peImagenProducto"
        '
        'gcImagenes
        '
        Me.gcImagenes.Location = New System.Drawing.Point(10, 8)
        Me.gcImagenes.MainView = CardView1
        Me.gcImagenes.MenuManager = Me.BarManager1
        Me.gcImagenes.Name = "gcImagenes"
        Me.gcImagenes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.peImagenProducto})
        Me.gcImagenes.Size = New System.Drawing.Size(374, 399)
        Me.gcImagenes.TabIndex = 1
        Me.gcImagenes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {CardView1, Me.gvImagenes})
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
        Me.lbReferencia.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbReferencia.Caption = "Producto"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(733, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 615)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(733, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 579)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(733, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 579)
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
        'gvImagenes
        '
        Me.gvImagenes.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvImagenes.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvImagenes.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvImagenes.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvImagenes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14})
        Me.gvImagenes.GridControl = Me.gcImagenes
        Me.gvImagenes.Name = "gvImagenes"
        Me.gvImagenes.OptionsBehavior.Editable = False
        Me.gvImagenes.OptionsView.ColumnAutoWidth = False
        Me.gvImagenes.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "codigo_producto"
        Me.GridColumn13.FieldName = "codigo_producto"
        Me.GridColumn13.Name = "GridColumn13"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Imagen"
        Me.GridColumn14.ColumnEdit = Me.peImagenProducto
        Me.GridColumn14.FieldName = "imagen"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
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
        Me.txtProducto.Enabled = False
        Me.txtProducto.EnterMoveNextControl = True
        Me.txtProducto.Location = New System.Drawing.Point(160, 117)
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtProducto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto.Properties.Appearance.Options.UseBackColor = True
        Me.txtProducto.Properties.Appearance.Options.UseFont = True
        Me.txtProducto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtProducto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProducto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtProducto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProducto.Properties.MaxLength = 150
        Me.txtProducto.Size = New System.Drawing.Size(440, 24)
        Me.txtProducto.TabIndex = 0
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtProducto, ConditionValidationRule5)
        '
        'txtCodigo
        '
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.EnterMoveNextControl = True
        Me.txtCodigo.Location = New System.Drawing.Point(160, 29)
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
        Me.txtCodigo.Size = New System.Drawing.Size(200, 24)
        Me.txtCodigo.TabIndex = 224
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el Codigo del Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtCodigo, ConditionValidationRule1)
        '
        'txtNombreProducto
        '
        Me.txtNombreProducto.EditValue = ""
        Me.txtNombreProducto.EnterMoveNextControl = True
        Me.txtNombreProducto.Location = New System.Drawing.Point(160, 89)
        Me.txtNombreProducto.Name = "txtNombreProducto"
        Me.txtNombreProducto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreProducto.Properties.Appearance.Options.UseFont = True
        Me.txtNombreProducto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNombreProducto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombreProducto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreProducto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNombreProducto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNombreProducto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombreProducto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreProducto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNombreProducto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNombreProducto.Properties.MaxLength = 150
        Me.txtNombreProducto.Size = New System.Drawing.Size(440, 24)
        Me.txtNombreProducto.TabIndex = 0
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Ingrese el Producto"
        Me.DxValidationProvider1.SetValidationRule(Me.txtNombreProducto, ConditionValidationRule3)
        '
        'txtPadre
        '
        Me.txtPadre.EditValue = ""
        Me.txtPadre.Enabled = False
        Me.txtPadre.EnterMoveNextControl = True
        Me.txtPadre.Location = New System.Drawing.Point(160, 57)
        Me.txtPadre.Name = "txtPadre"
        Me.txtPadre.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPadre.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPadre.Properties.Appearance.Options.UseBackColor = True
        Me.txtPadre.Properties.Appearance.Options.UseFont = True
        Me.txtPadre.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPadre.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPadre.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPadre.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPadre.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPadre.Properties.MaxLength = 20
        Me.txtPadre.Size = New System.Drawing.Size(200, 24)
        Me.txtPadre.TabIndex = 254
        '
        'tabPrecios
        '
        Me.tabPrecios.Controls.Add(Me.btnAgregar)
        Me.tabPrecios.Controls.Add(Me.btnEliminar)
        Me.tabPrecios.Controls.Add(Me.gcPrecios)
        Me.tabPrecios.Controls.Add(Me.LabelControl17)
        Me.tabPrecios.Controls.Add(Me.LabelControl16)
        Me.tabPrecios.Controls.Add(Me.txtDescuento)
        Me.tabPrecios.Controls.Add(Me.LabelControl15)
        Me.tabPrecios.Controls.Add(Me.txtPrecio)
        Me.tabPrecios.Controls.Add(Me.cboTipoPrecio)
        Me.tabPrecios.Controls.Add(Me.cboListaPrecios)
        Me.tabPrecios.Controls.Add(Me.LabelControl13)
        Me.tabPrecios.Controls.Add(Me.LabelControl14)
        Me.tabPrecios.Name = "tabPrecios"
        Me.tabPrecios.Size = New System.Drawing.Size(727, 560)
        Me.tabPrecios.Text = "PRECIOS PUBLICO"
        '
        'btnAgregar
        '
        Me.btnAgregar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregar.Appearance.Options.UseFont = True
        Me.btnAgregar.Image = My.Resources.Resources.add3
        Me.btnAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgregar.Location = New System.Drawing.Point(20, 150)
        Me.btnAgregar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(91, 30)
        Me.btnAgregar.TabIndex = 19
        Me.btnAgregar.Text = "Agregar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.Appearance.Options.UseFont = True
        Me.btnEliminar.Image = My.Resources.Resources.delete1
        Me.btnEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEliminar.Location = New System.Drawing.Point(117, 150)
        Me.btnEliminar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(84, 30)
        Me.btnEliminar.TabIndex = 20
        Me.btnEliminar.Text = "Eliminar"
        '
        'gcPrecios
        '
        Me.gcPrecios.Location = New System.Drawing.Point(11, 186)
        Me.gcPrecios.MainView = Me.gvPrecios
        Me.gcPrecios.MenuManager = Me.BarManager1
        Me.gcPrecios.Name = "gcPrecios"
        Me.gcPrecios.Size = New System.Drawing.Size(694, 231)
        Me.gcPrecios.TabIndex = 255
        Me.gcPrecios.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrecios, Me.GridView1})
        '
        'gvPrecios
        '
        Me.gvPrecios.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrecios.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrecios.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrecios.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrecios.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.gvPrecios.GridControl = Me.gcPrecios
        Me.gvPrecios.Name = "gvPrecios"
        Me.gvPrecios.OptionsBehavior.Editable = False
        Me.gvPrecios.OptionsView.ColumnAutoWidth = False
        Me.gvPrecios.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idlista"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "idprecio"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Lista"
        Me.GridColumn3.FieldName = "lista"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tipo Precio"
        Me.GridColumn4.FieldName = "tipo_precio"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Precio Unit."
        Me.GridColumn5.DisplayFormat.FormatString = "n"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "precio"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Descuento"
        Me.GridColumn6.DisplayFormat.FormatString = "n"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "porc_descuento"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcPrecios
        Me.GridView1.Name = "GridView1"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Location = New System.Drawing.Point(208, 113)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(14, 18)
        Me.LabelControl17.TabIndex = 254
        Me.LabelControl17.Text = "%"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Location = New System.Drawing.Point(46, 113)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(83, 18)
        Me.LabelControl16.TabIndex = 253
        Me.LabelControl16.Text = "Descuento :"
        '
        'txtDescuento
        '
        Me.txtDescuento.EditValue = "0"
        Me.txtDescuento.EnterMoveNextControl = True
        Me.txtDescuento.Location = New System.Drawing.Point(119, 110)
        Me.txtDescuento.Name = "txtDescuento"
        Me.txtDescuento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescuento.Properties.Appearance.Options.UseFont = True
        Me.txtDescuento.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescuento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDescuento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescuento.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDescuento.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDescuento.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescuento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescuento.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDescuento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDescuento.Properties.Mask.EditMask = "n"
        Me.txtDescuento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDescuento.Properties.MaxLength = 20
        Me.txtDescuento.Size = New System.Drawing.Size(82, 24)
        Me.txtDescuento.TabIndex = 18
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(71, 85)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl15.TabIndex = 251
        Me.LabelControl15.Text = "Precio :"
        '
        'txtPrecio
        '
        Me.txtPrecio.EditValue = "0.00"
        Me.txtPrecio.EnterMoveNextControl = True
        Me.txtPrecio.Location = New System.Drawing.Point(119, 82)
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecio.Properties.Appearance.Options.UseFont = True
        Me.txtPrecio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPrecio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPrecio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPrecio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPrecio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPrecio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPrecio.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPrecio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPrecio.Properties.Mask.EditMask = "n2"
        Me.txtPrecio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPrecio.Properties.MaxLength = 20
        Me.txtPrecio.Size = New System.Drawing.Size(82, 24)
        Me.txtPrecio.TabIndex = 17
        '
        'cboTipoPrecio
        '
        Me.cboTipoPrecio.ActivaLimpiarSinBusqueda = False
        Me.cboTipoPrecio.Agregar = False
        Me.cboTipoPrecio.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboTipoPrecio.Appearance.Options.UseFont = True
        Me.cboTipoPrecio.CargarTodo = True
        Me.cboTipoPrecio.Codigo = Nothing
        Me.cboTipoPrecio.Descripcion = Nothing
        Me.cboTipoPrecio.Editar = False
        Me.cboTipoPrecio.Filtro = Nothing
        Me.cboTipoPrecio.Flag_Masivo = False
        Me.cboTipoPrecio.Flag_Sede_Central = False
        Me.cboTipoPrecio.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoPrecio.Location = New System.Drawing.Point(119, 54)
        Me.cboTipoPrecio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(249, 24)
        Me.cboTipoPrecio.TabIndex = 16
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Tipo_Precio
        Me.cboTipoPrecio.VerRegistro = False
        '
        'cboListaPrecios
        '
        Me.cboListaPrecios.ActivaLimpiarSinBusqueda = False
        Me.cboListaPrecios.Agregar = False
        Me.cboListaPrecios.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboListaPrecios.Appearance.Options.UseFont = True
        Me.cboListaPrecios.CargarTodo = True
        Me.cboListaPrecios.Codigo = Nothing
        Me.cboListaPrecios.Descripcion = Nothing
        Me.cboListaPrecios.Editar = False
        Me.cboListaPrecios.Filtro = Nothing
        Me.cboListaPrecios.Flag_Masivo = False
        Me.cboListaPrecios.Flag_Sede_Central = False
        Me.cboListaPrecios.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboListaPrecios.Location = New System.Drawing.Point(120, 25)
        Me.cboListaPrecios.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboListaPrecios.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboListaPrecios.Mostrar_Codigo = False
        Me.cboListaPrecios.Name = "cboListaPrecios"
        Me.cboListaPrecios.Siguiente_Control = True
        Me.cboListaPrecios.Size = New System.Drawing.Size(249, 24)
        Me.cboListaPrecios.TabIndex = 15
        Me.cboListaPrecios.Tabla = Nothing
        Me.cboListaPrecios.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Listas_Precios
        Me.cboListaPrecios.VerRegistro = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl13.Location = New System.Drawing.Point(25, 56)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(111, 18)
        Me.LabelControl13.TabIndex = 240
        Me.LabelControl13.Text = "Tipo de Precio :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl14.Location = New System.Drawing.Point(14, 29)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(122, 18)
        Me.LabelControl14.TabIndex = 239
        Me.LabelControl14.Text = "Lista de Precios :"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.chkPapel)
        Me.XtraTabPage1.Controls.Add(Me.Chgratuita)
        Me.XtraTabPage1.Controls.Add(Me.chflag_bolsa)
        Me.XtraTabPage1.Controls.Add(Me.chdonacion)
        Me.XtraTabPage1.Controls.Add(Me.cbVigencia)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl36)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage1.Controls.Add(Me.txtColeccion)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage1.Controls.Add(Me.txtNombreProducto)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage1.Controls.Add(Me.lblPesoNeto)
        Me.XtraTabPage1.Controls.Add(Me.txtPesoNeto)
        Me.XtraTabPage1.Controls.Add(Me.lblPesoBruto)
        Me.XtraTabPage1.Controls.Add(Me.txtPesoBruto)
        Me.XtraTabPage1.Controls.Add(Me.txtPadre)
        Me.XtraTabPage1.Controls.Add(Me.lblPadre)
        Me.XtraTabPage1.Controls.Add(Me.chkManejoLotes)
        Me.XtraTabPage1.Controls.Add(Me.cboGrupo)
        Me.XtraTabPage1.Controls.Add(Me.lblGrupo)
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
        Me.XtraTabPage1.Size = New System.Drawing.Size(727, 548)
        Me.XtraTabPage1.Text = "DATOS GENERALES"
        '
        'chkPapel
        '
        Me.chkPapel.EditValue = "N"
        Me.chkPapel.Location = New System.Drawing.Point(583, 449)
        Me.chkPapel.Name = "chkPapel"
        Me.chkPapel.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPapel.Properties.Appearance.Options.UseFont = True
        Me.chkPapel.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPapel.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chkPapel.Properties.Caption = "Papel"
        Me.chkPapel.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkPapel.Properties.DisplayValueChecked = "S"
        Me.chkPapel.Properties.DisplayValueUnchecked = "N"
        Me.chkPapel.Properties.LookAndFeel.SkinName = "Black"
        Me.chkPapel.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkPapel.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPapel.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkPapel.Properties.ValueChecked = "S"
        Me.chkPapel.Properties.ValueUnchecked = "N"
        Me.chkPapel.Size = New System.Drawing.Size(128, 22)
        Me.chkPapel.TabIndex = 357
        '
        'Chgratuita
        '
        Me.Chgratuita.EditValue = "N"
        Me.Chgratuita.Location = New System.Drawing.Point(405, 534)
        Me.Chgratuita.Name = "Chgratuita"
        Me.Chgratuita.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chgratuita.Properties.Appearance.Options.UseFont = True
        Me.Chgratuita.Properties.Appearance.Options.UseTextOptions = True
        Me.Chgratuita.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.Chgratuita.Properties.Caption = "Gratuita"
        Me.Chgratuita.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.Chgratuita.Properties.DisplayValueChecked = "S"
        Me.Chgratuita.Properties.DisplayValueUnchecked = "N"
        Me.Chgratuita.Properties.LookAndFeel.SkinName = "Black"
        Me.Chgratuita.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Chgratuita.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Chgratuita.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.Chgratuita.Properties.ValueChecked = "S"
        Me.Chgratuita.Properties.ValueUnchecked = "N"
        Me.Chgratuita.Size = New System.Drawing.Size(187, 22)
        Me.Chgratuita.TabIndex = 356
        '
        'chflag_bolsa
        '
        Me.chflag_bolsa.EditValue = "N"
        Me.chflag_bolsa.Location = New System.Drawing.Point(406, 510)
        Me.chflag_bolsa.Name = "chflag_bolsa"
        Me.chflag_bolsa.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chflag_bolsa.Properties.Appearance.Options.UseFont = True
        Me.chflag_bolsa.Properties.Appearance.Options.UseTextOptions = True
        Me.chflag_bolsa.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chflag_bolsa.Properties.Caption = "ICBPER (Bolsa plástica)"
        Me.chflag_bolsa.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chflag_bolsa.Properties.DisplayValueChecked = "S"
        Me.chflag_bolsa.Properties.DisplayValueUnchecked = "N"
        Me.chflag_bolsa.Properties.LookAndFeel.SkinName = "Black"
        Me.chflag_bolsa.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chflag_bolsa.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chflag_bolsa.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chflag_bolsa.Properties.ValueChecked = "S"
        Me.chflag_bolsa.Properties.ValueUnchecked = "N"
        Me.chflag_bolsa.Size = New System.Drawing.Size(187, 40)
        Me.chflag_bolsa.TabIndex = 355
        '
        'chdonacion
        '
        Me.chdonacion.EditValue = "N"
        Me.chdonacion.Location = New System.Drawing.Point(406, 488)
        Me.chdonacion.Name = "chdonacion"
        Me.chdonacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chdonacion.Properties.Appearance.Options.UseFont = True
        Me.chdonacion.Properties.Appearance.Options.UseTextOptions = True
        Me.chdonacion.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chdonacion.Properties.Caption = "Donación"
        Me.chdonacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chdonacion.Properties.DisplayValueChecked = "S"
        Me.chdonacion.Properties.DisplayValueUnchecked = "N"
        Me.chdonacion.Properties.LookAndFeel.SkinName = "Black"
        Me.chdonacion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chdonacion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chdonacion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chdonacion.Properties.ValueChecked = "S"
        Me.chdonacion.Properties.ValueUnchecked = "N"
        Me.chdonacion.Size = New System.Drawing.Size(187, 22)
        Me.chdonacion.TabIndex = 354
        '
        'cbVigencia
        '
        Me.cbVigencia.Enabled = False
        Me.cbVigencia.EnterMoveNextControl = True
        Me.cbVigencia.Location = New System.Drawing.Point(158, 425)
        Me.cbVigencia.Name = "cbVigencia"
        Me.cbVigencia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVigencia.Properties.Appearance.Options.UseFont = True
        Me.cbVigencia.Properties.Appearance.Options.UseTextOptions = True
        Me.cbVigencia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbVigencia.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVigencia.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbVigencia.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbVigencia.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbVigencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbVigencia.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("iditem", "iditem", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("item", "item")})
        Me.cbVigencia.Properties.DisplayMember = "item"
        Me.cbVigencia.Properties.LookAndFeel.SkinName = "Black"
        Me.cbVigencia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbVigencia.Properties.NullText = ""
        Me.cbVigencia.Properties.ShowFooter = False
        Me.cbVigencia.Properties.ShowHeader = False
        Me.cbVigencia.Properties.ValueMember = "iditem"
        Me.cbVigencia.Size = New System.Drawing.Size(300, 24)
        Me.cbVigencia.TabIndex = 352
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Location = New System.Drawing.Point(97, 428)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(70, 18)
        Me.LabelControl36.TabIndex = 353
        Me.LabelControl36.Text = "Vigencia :"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Location = New System.Drawing.Point(90, 344)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl30.TabIndex = 334
        Me.LabelControl30.Text = "Colección :"
        '
        'txtColeccion
        '
        Me.txtColeccion.EditValue = ""
        Me.txtColeccion.EnterMoveNextControl = True
        Me.txtColeccion.Location = New System.Drawing.Point(161, 341)
        Me.txtColeccion.Name = "txtColeccion"
        Me.txtColeccion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColeccion.Properties.Appearance.Options.UseFont = True
        Me.txtColeccion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtColeccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtColeccion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColeccion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtColeccion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtColeccion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtColeccion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtColeccion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtColeccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtColeccion.Properties.MaxLength = 20
        Me.txtColeccion.Size = New System.Drawing.Size(300, 24)
        Me.txtColeccion.TabIndex = 333
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Location = New System.Drawing.Point(47, 92)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(131, 18)
        Me.LabelControl25.TabIndex = 263
        Me.LabelControl25.Text = "Nombre Producto :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(0, 16)
        Me.LabelControl24.TabIndex = 264
        '
        'lblPesoNeto
        '
        Me.lblPesoNeto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesoNeto.Location = New System.Drawing.Point(563, 204)
        Me.lblPesoNeto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPesoNeto.Name = "lblPesoNeto"
        Me.lblPesoNeto.Size = New System.Drawing.Size(78, 18)
        Me.lblPesoNeto.TabIndex = 259
        Me.lblPesoNeto.Text = "Peso Neto:"
        Me.lblPesoNeto.Visible = False
        '
        'txtPesoNeto
        '
        Me.txtPesoNeto.EditValue = "0.00"
        Me.txtPesoNeto.EnterMoveNextControl = True
        Me.txtPesoNeto.Location = New System.Drawing.Point(635, 201)
        Me.txtPesoNeto.Name = "txtPesoNeto"
        Me.txtPesoNeto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPesoNeto.Properties.Appearance.Options.UseFont = True
        Me.txtPesoNeto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPesoNeto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPesoNeto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPesoNeto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPesoNeto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPesoNeto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPesoNeto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPesoNeto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPesoNeto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPesoNeto.Properties.Mask.EditMask = "n2"
        Me.txtPesoNeto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPesoNeto.Properties.MaxLength = 20
        Me.txtPesoNeto.Size = New System.Drawing.Size(85, 24)
        Me.txtPesoNeto.TabIndex = 258
        Me.txtPesoNeto.Visible = False
        '
        'lblPesoBruto
        '
        Me.lblPesoBruto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesoBruto.Location = New System.Drawing.Point(559, 176)
        Me.lblPesoBruto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPesoBruto.Name = "lblPesoBruto"
        Me.lblPesoBruto.Size = New System.Drawing.Size(82, 18)
        Me.lblPesoBruto.TabIndex = 257
        Me.lblPesoBruto.Text = "Peso Bruto:"
        Me.lblPesoBruto.Visible = False
        '
        'txtPesoBruto
        '
        Me.txtPesoBruto.EditValue = "0.00"
        Me.txtPesoBruto.EnterMoveNextControl = True
        Me.txtPesoBruto.Location = New System.Drawing.Point(635, 173)
        Me.txtPesoBruto.Name = "txtPesoBruto"
        Me.txtPesoBruto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPesoBruto.Properties.Appearance.Options.UseFont = True
        Me.txtPesoBruto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPesoBruto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPesoBruto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPesoBruto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPesoBruto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPesoBruto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPesoBruto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPesoBruto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPesoBruto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPesoBruto.Properties.Mask.EditMask = "n2"
        Me.txtPesoBruto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPesoBruto.Properties.MaxLength = 20
        Me.txtPesoBruto.Size = New System.Drawing.Size(85, 24)
        Me.txtPesoBruto.TabIndex = 256
        Me.txtPesoBruto.Visible = False
        '
        'lblPadre
        '
        Me.lblPadre.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPadre.Location = New System.Drawing.Point(113, 60)
        Me.lblPadre.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPadre.Name = "lblPadre"
        Me.lblPadre.Size = New System.Drawing.Size(51, 18)
        Me.lblPadre.TabIndex = 255
        Me.lblPadre.Text = "Padre :"
        '
        'chkManejoLotes
        '
        Me.chkManejoLotes.EditValue = "N"
        Me.chkManejoLotes.Location = New System.Drawing.Point(407, 449)
        Me.chkManejoLotes.MenuManager = Me.BarManager1
        Me.chkManejoLotes.Name = "chkManejoLotes"
        Me.chkManejoLotes.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkManejoLotes.Properties.Appearance.Options.UseFont = True
        Me.chkManejoLotes.Properties.Caption = "Manejo de Lotes"
        Me.chkManejoLotes.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkManejoLotes.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkManejoLotes.Properties.ValueChecked = "S"
        Me.chkManejoLotes.Properties.ValueUnchecked = "N"
        Me.chkManejoLotes.Size = New System.Drawing.Size(125, 22)
        Me.chkManejoLotes.TabIndex = 253
        '
        'cboGrupo
        '
        Me.cboGrupo.EnterMoveNextControl = True
        Me.cboGrupo.Location = New System.Drawing.Point(517, 257)
        Me.cboGrupo.Name = "cboGrupo"
        Me.cboGrupo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGrupo.Properties.Appearance.Options.UseFont = True
        Me.cboGrupo.Properties.Appearance.Options.UseTextOptions = True
        Me.cboGrupo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboGrupo.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGrupo.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboGrupo.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboGrupo.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboGrupo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGrupo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idgrupo", "idgrupo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("grupo", "grupo")})
        Me.cboGrupo.Properties.DisplayMember = "grupo"
        Me.cboGrupo.Properties.LookAndFeel.SkinName = "Black"
        Me.cboGrupo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboGrupo.Properties.NullText = ""
        Me.cboGrupo.Properties.ShowFooter = False
        Me.cboGrupo.Properties.ShowHeader = False
        Me.cboGrupo.Properties.ValueMember = "idgrupo"
        Me.cboGrupo.Size = New System.Drawing.Size(203, 24)
        Me.cboGrupo.TabIndex = 251
        Me.cboGrupo.Visible = False
        '
        'lblGrupo
        '
        Me.lblGrupo.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrupo.Location = New System.Drawing.Point(470, 260)
        Me.lblGrupo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Size = New System.Drawing.Size(51, 18)
        Me.lblGrupo.TabIndex = 252
        Me.lblGrupo.Text = "Grupo :"
        Me.lblGrupo.Visible = False
        '
        'chkMaquinaria
        '
        Me.chkMaquinaria.EditValue = "N"
        Me.chkMaquinaria.Location = New System.Drawing.Point(407, 468)
        Me.chkMaquinaria.MenuManager = Me.BarManager1
        Me.chkMaquinaria.Name = "chkMaquinaria"
        Me.chkMaquinaria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkMaquinaria.Properties.Appearance.Options.UseFont = True
        Me.chkMaquinaria.Properties.Caption = "Requiere Maquinaria"
        Me.chkMaquinaria.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMaquinaria.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkMaquinaria.Properties.ValueChecked = "S"
        Me.chkMaquinaria.Properties.ValueUnchecked = "N"
        Me.chkMaquinaria.Size = New System.Drawing.Size(146, 22)
        Me.chkMaquinaria.TabIndex = 14
        Me.chkMaquinaria.Visible = False
        '
        'chkPlanificacion
        '
        Me.chkPlanificacion.EditValue = "N"
        Me.chkPlanificacion.Location = New System.Drawing.Point(158, 521)
        Me.chkPlanificacion.MenuManager = Me.BarManager1
        Me.chkPlanificacion.Name = "chkPlanificacion"
        Me.chkPlanificacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkPlanificacion.Properties.Appearance.Options.UseFont = True
        Me.chkPlanificacion.Properties.Caption = "Planificación"
        Me.chkPlanificacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkPlanificacion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkPlanificacion.Properties.ValueChecked = "S"
        Me.chkPlanificacion.Properties.ValueUnchecked = "N"
        Me.chkPlanificacion.Size = New System.Drawing.Size(110, 22)
        Me.chkPlanificacion.TabIndex = 13
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(16, 148)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(169, 18)
        Me.LabelControl12.TabIndex = 250
        Me.LabelControl12.Text = "Desc. Complementaria :"
        '
        'txtProducto2
        '
        Me.txtProducto2.EditValue = ""
        Me.txtProducto2.EnterMoveNextControl = True
        Me.txtProducto2.Location = New System.Drawing.Point(160, 145)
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
        Me.txtProducto2.Size = New System.Drawing.Size(440, 24)
        Me.txtProducto2.TabIndex = 1
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(79, 372)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(93, 18)
        Me.LabelControl11.TabIndex = 249
        Me.LabelControl11.Text = "Cod. Barras :"
        '
        'txtCodBarras
        '
        Me.txtCodBarras.EditValue = ""
        Me.txtCodBarras.EnterMoveNextControl = True
        Me.txtCodBarras.Location = New System.Drawing.Point(160, 369)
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
        Me.txtCodBarras.Size = New System.Drawing.Size(200, 24)
        Me.txtCodBarras.TabIndex = 8
        '
        'cbMarca
        '
        Me.cbMarca.EnterMoveNextControl = True
        Me.cbMarca.Location = New System.Drawing.Point(160, 285)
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
        Me.cbMarca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_marca", "codigo_marca", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("marca", "marca")})
        Me.cbMarca.Properties.DisplayMember = "marca"
        Me.cbMarca.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMarca.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMarca.Properties.NullText = ""
        Me.cbMarca.Properties.ShowFooter = False
        Me.cbMarca.Properties.ShowHeader = False
        Me.cbMarca.Properties.ValueMember = "codigo_marca"
        Me.cbMarca.Size = New System.Drawing.Size(300, 24)
        Me.cbMarca.TabIndex = 6
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(112, 288)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(52, 18)
        Me.LabelControl8.TabIndex = 248
        Me.LabelControl8.Text = "Marca :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(367, 400)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(195, 19)
        Me.LabelControl5.TabIndex = 247
        Me.LabelControl5.Text = "(Cod. Parte, Cod. Fabrica)"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(72, 400)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl4.TabIndex = 246
        Me.LabelControl4.Text = "Cod. Compra :"
        '
        'txtCodCompra
        '
        Me.txtCodCompra.EditValue = ""
        Me.txtCodCompra.EnterMoveNextControl = True
        Me.txtCodCompra.Location = New System.Drawing.Point(160, 397)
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
        Me.txtCodCompra.Size = New System.Drawing.Size(200, 24)
        Me.txtCodCompra.TabIndex = 9
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(62, 316)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(114, 18)
        Me.LabelControl1.TabIndex = 245
        Me.LabelControl1.Text = "Linea Contable :"
        '
        'chPercepcion
        '
        Me.chPercepcion.EditValue = "N"
        Me.chPercepcion.Location = New System.Drawing.Point(158, 502)
        Me.chPercepcion.Name = "chPercepcion"
        Me.chPercepcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chPercepcion.Properties.Appearance.Options.UseFont = True
        Me.chPercepcion.Properties.Appearance.Options.UseTextOptions = True
        Me.chPercepcion.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chPercepcion.Properties.Caption = "Afecto a Percepcion"
        Me.chPercepcion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chPercepcion.Properties.LookAndFeel.SkinName = "Black"
        Me.chPercepcion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chPercepcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chPercepcion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chPercepcion.Properties.ValueChecked = "S"
        Me.chPercepcion.Properties.ValueUnchecked = "N"
        Me.chPercepcion.Size = New System.Drawing.Size(162, 40)
        Me.chPercepcion.TabIndex = 12
        '
        'cbTipoProducto
        '
        Me.cbTipoProducto.EnterMoveNextControl = True
        Me.cbTipoProducto.Location = New System.Drawing.Point(160, 313)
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
        Me.cbTipoProducto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_producto", "tipo_producto", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion")})
        Me.cbTipoProducto.Properties.DisplayMember = "descripcion"
        Me.cbTipoProducto.Properties.LookAndFeel.SkinName = "Black"
        Me.cbTipoProducto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTipoProducto.Properties.NullText = ""
        Me.cbTipoProducto.Properties.ShowFooter = False
        Me.cbTipoProducto.Properties.ShowHeader = False
        Me.cbTipoProducto.Properties.ValueMember = "tipo_producto"
        Me.cbTipoProducto.Size = New System.Drawing.Size(300, 24)
        Me.cbTipoProducto.TabIndex = 7
        '
        'chNoKardex
        '
        Me.chNoKardex.EditValue = "N"
        Me.chNoKardex.Location = New System.Drawing.Point(158, 449)
        Me.chNoKardex.Name = "chNoKardex"
        Me.chNoKardex.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chNoKardex.Properties.Appearance.Options.UseFont = True
        Me.chNoKardex.Properties.Appearance.Options.UseTextOptions = True
        Me.chNoKardex.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chNoKardex.Properties.Caption = "Este producto No Afecta inventarios (No tiene existencias)"
        Me.chNoKardex.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chNoKardex.Properties.LookAndFeel.SkinName = "Black"
        Me.chNoKardex.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chNoKardex.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chNoKardex.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chNoKardex.Properties.ValueChecked = "S"
        Me.chNoKardex.Properties.ValueUnchecked = "N"
        Me.chNoKardex.Size = New System.Drawing.Size(243, 58)
        Me.chNoKardex.TabIndex = 10
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(108, 32)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 18)
        Me.LabelControl9.TabIndex = 239
        Me.LabelControl9.Text = "Código :"
        '
        'chInafecto
        '
        Me.chInafecto.EditValue = "N"
        Me.chInafecto.Location = New System.Drawing.Point(158, 483)
        Me.chInafecto.Name = "chInafecto"
        Me.chInafecto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chInafecto.Properties.Appearance.Options.UseFont = True
        Me.chInafecto.Properties.Appearance.Options.UseTextOptions = True
        Me.chInafecto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chInafecto.Properties.Caption = "No afecto a impuesto IGV"
        Me.chInafecto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chInafecto.Properties.LookAndFeel.SkinName = "Black"
        Me.chInafecto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chInafecto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chInafecto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chInafecto.Properties.ValueChecked = "S"
        Me.chInafecto.Properties.ValueUnchecked = "N"
        Me.chInafecto.Size = New System.Drawing.Size(187, 40)
        Me.chInafecto.TabIndex = 11
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(80, 120)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(92, 18)
        Me.LabelControl10.TabIndex = 240
        Me.LabelControl10.Text = "Descripción :"
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(160, 201)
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
        Me.cbCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_categoria", "codigo_categoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
        Me.cbCategoria.Properties.DisplayMember = "categoria"
        Me.cbCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cbCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbCategoria.Properties.NullText = ""
        Me.cbCategoria.Properties.ShowFooter = False
        Me.cbCategoria.Properties.ShowHeader = False
        Me.cbCategoria.Properties.ValueMember = "idcategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(300, 24)
        Me.cbCategoria.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(93, 204)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl3.TabIndex = 242
        Me.LabelControl3.Text = "Categoria :"
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(621, 521)
        Me.chEstado.Name = "chEstado"
        Me.chEstado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chEstado.Properties.Appearance.Options.UseFont = True
        Me.chEstado.Properties.Caption = "Activo"
        Me.chEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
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
        Me.LabelControl2.Location = New System.Drawing.Point(62, 176)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(112, 18)
        Me.LabelControl2.TabIndex = 241
        Me.LabelControl2.Text = "Unidad Mínima :"
        '
        'cbSubLinea
        '
        Me.cbSubLinea.EnterMoveNextControl = True
        Me.cbSubLinea.Location = New System.Drawing.Point(160, 257)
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
        Me.cbSubLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_sublinea", "codigo_sublinea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sublinea", "sublinea")})
        Me.cbSubLinea.Properties.DisplayMember = "sublinea"
        Me.cbSubLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbSubLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbSubLinea.Properties.NullText = ""
        Me.cbSubLinea.Properties.ShowFooter = False
        Me.cbSubLinea.Properties.ShowHeader = False
        Me.cbSubLinea.Properties.ValueMember = "idsublinea"
        Me.cbSubLinea.Size = New System.Drawing.Size(300, 24)
        Me.cbSubLinea.TabIndex = 5
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(82, 260)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(88, 18)
        Me.LabelControl7.TabIndex = 244
        Me.LabelControl7.Text = "Sub - Linea :"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.EnterMoveNextControl = True
        Me.cbUnidadMedida.Location = New System.Drawing.Point(160, 173)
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
        Me.cbUnidadMedida.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("unidad_medida", "unidad_medida")})
        Me.cbUnidadMedida.Properties.DisplayMember = "unidad_medida"
        Me.cbUnidadMedida.Properties.LookAndFeel.SkinName = "Black"
        Me.cbUnidadMedida.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbUnidadMedida.Properties.NullText = ""
        Me.cbUnidadMedida.Properties.ShowFooter = False
        Me.cbUnidadMedida.Properties.ShowHeader = False
        Me.cbUnidadMedida.Properties.ValueMember = "codigo_unimed"
        Me.cbUnidadMedida.Size = New System.Drawing.Size(300, 24)
        Me.cbUnidadMedida.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(117, 232)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(47, 18)
        Me.LabelControl6.TabIndex = 243
        Me.LabelControl6.Text = "Linea :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(160, 229)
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
        Me.cbLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_linea", "codigo_linea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("linea", "linea")})
        Me.cbLinea.Properties.DisplayMember = "linea"
        Me.cbLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbLinea.Properties.NullText = ""
        Me.cbLinea.Properties.ShowFooter = False
        Me.cbLinea.Properties.ShowHeader = False
        Me.cbLinea.Properties.ValueMember = "idlinea"
        Me.cbLinea.Size = New System.Drawing.Size(300, 24)
        Me.cbLinea.TabIndex = 4
        '
        'XtratabControl1
        '
        Me.XtratabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XtratabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtratabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtratabControl1.Location = New System.Drawing.Point(0, 36)
        Me.XtratabControl1.Name = "XtratabControl1"
        Me.XtratabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtratabControl1.Size = New System.Drawing.Size(733, 579)
        Me.XtratabControl1.TabIndex = 228
        Me.XtratabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.tabPrecios, Me.XtraTabPage3, Me.XtraTabPage2, Me.XtraTabPage4, Me.XtraTabPage5, Me.tabReceta, Me.TabAmarre})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(727, 560)
        Me.XtraTabPage3.Text = "PARAMETROS"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.cboProveedor)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.txtToleranciaIngreso)
        Me.GroupControl1.Location = New System.Drawing.Point(11, 16)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(427, 100)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "COMPRAS"
        '
        'cboProveedor
        '
        Me.cboProveedor.ActivaLimpiarSinBusqueda = False
        Me.cboProveedor.Agregar = False
        Me.cboProveedor.CargarTodo = True
        Me.cboProveedor.Codigo = Nothing
        Me.cboProveedor.Descripcion = Nothing
        Me.cboProveedor.Editar = False
        Me.cboProveedor.Filtro = "tipo_persona=2"
        Me.cboProveedor.Flag_Masivo = False
        Me.cboProveedor.Flag_Sede_Central = False
        Me.cboProveedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedor.Location = New System.Drawing.Point(114, 59)
        Me.cboProveedor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboProveedor.Mostrar_Codigo = False
        Me.cboProveedor.Name = "cboProveedor"
        Me.cboProveedor.Siguiente_Control = True
        Me.cboProveedor.Size = New System.Drawing.Size(300, 24)
        Me.cboProveedor.TabIndex = 260
        Me.cboProveedor.Tabla = Nothing
        Me.cboProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
        Me.cboProveedor.VerRegistro = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(46, 62)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl18.TabIndex = 241
        Me.LabelControl18.Text = "Proveedor :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(10, 36)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(121, 18)
        Me.LabelControl19.TabIndex = 240
        Me.LabelControl19.Text = "% de Tolerancia :"
        '
        'txtToleranciaIngreso
        '
        Me.txtToleranciaIngreso.Location = New System.Drawing.Point(114, 34)
        Me.txtToleranciaIngreso.MenuManager = Me.BarManager1
        Me.txtToleranciaIngreso.Name = "txtToleranciaIngreso"
        Me.txtToleranciaIngreso.Properties.Mask.EditMask = "p0"
        Me.txtToleranciaIngreso.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtToleranciaIngreso.Size = New System.Drawing.Size(60, 22)
        Me.txtToleranciaIngreso.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnEliminaCaracteristica)
        Me.XtraTabPage2.Controls.Add(Me.gcCaracteristicas)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(727, 560)
        Me.XtraTabPage2.Text = "CARACTERISTICAS"
        '
        'btnEliminaCaracteristica
        '
        Me.btnEliminaCaracteristica.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminaCaracteristica.Appearance.Options.UseFont = True
        Me.btnEliminaCaracteristica.Image = My.Resources.Resources.delete2
        Me.btnEliminaCaracteristica.Location = New System.Drawing.Point(8, 415)
        Me.btnEliminaCaracteristica.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEliminaCaracteristica.Name = "btnEliminaCaracteristica"
        Me.btnEliminaCaracteristica.Size = New System.Drawing.Size(107, 23)
        Me.btnEliminaCaracteristica.TabIndex = 6
        Me.btnEliminaCaracteristica.Text = "Eliminar Item"
        '
        'gcCaracteristicas
        '
        Me.gcCaracteristicas.Location = New System.Drawing.Point(6, 81)
        Me.gcCaracteristicas.MainView = Me.gvCaracteristicas
        Me.gcCaracteristicas.MenuManager = Me.BarManager1
        Me.gcCaracteristicas.Name = "gcCaracteristicas"
        Me.gcCaracteristicas.Size = New System.Drawing.Size(714, 325)
        Me.gcCaracteristicas.TabIndex = 4
        Me.gcCaracteristicas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCaracteristicas})
        '
        'gvCaracteristicas
        '
        Me.gvCaracteristicas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCaracteristicas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCaracteristicas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCaracteristicas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCaracteristicas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.gvCaracteristicas.GridControl = Me.gcCaracteristicas
        Me.gvCaracteristicas.Name = "gvCaracteristicas"
        Me.gvCaracteristicas.OptionsBehavior.Editable = False
        Me.gvCaracteristicas.OptionsView.ColumnAutoWidth = False
        Me.gvCaracteristicas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "iditem"
        Me.GridColumn7.FieldName = "iditem"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Item"
        Me.GridColumn8.FieldName = "item"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Caracteristica"
        Me.GridColumn9.FieldName = "caracteristica"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Descripción"
        Me.GridColumn10.FieldName = "descripcion"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnAgregarCaracteristica)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.cboItemsCaracteristicas)
        Me.PanelControl1.Controls.Add(Me.cboCaracteristicas)
        Me.PanelControl1.Location = New System.Drawing.Point(6, 9)
        Me.PanelControl1.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(714, 66)
        Me.PanelControl1.TabIndex = 3
        '
        'btnAgregarCaracteristica
        '
        Me.btnAgregarCaracteristica.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregarCaracteristica.Appearance.Options.UseFont = True
        Me.btnAgregarCaracteristica.Image = My.Resources.Resources.accept
        Me.btnAgregarCaracteristica.Location = New System.Drawing.Point(406, 32)
        Me.btnAgregarCaracteristica.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregarCaracteristica.Name = "btnAgregarCaracteristica"
        Me.btnAgregarCaracteristica.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregarCaracteristica.TabIndex = 4
        Me.btnAgregarCaracteristica.Text = "Agregar"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl20.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(103, 17)
        Me.LabelControl20.TabIndex = 3
        Me.LabelControl20.Text = "Caracteristica : "
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl21.Location = New System.Drawing.Point(65, 36)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(36, 17)
        Me.LabelControl21.TabIndex = 2
        Me.LabelControl21.Text = "Item :"
        '
        'cboItemsCaracteristicas
        '
        Me.cboItemsCaracteristicas.ActivaLimpiarSinBusqueda = False
        Me.cboItemsCaracteristicas.Agregar = False
        Me.cboItemsCaracteristicas.CargarTodo = True
        Me.cboItemsCaracteristicas.Codigo = Nothing
        Me.cboItemsCaracteristicas.Descripcion = Nothing
        Me.cboItemsCaracteristicas.Editar = False
        Me.cboItemsCaracteristicas.Filtro = Nothing
        Me.cboItemsCaracteristicas.Flag_Masivo = False
        Me.cboItemsCaracteristicas.Flag_Sede_Central = False
        Me.cboItemsCaracteristicas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboItemsCaracteristicas.Location = New System.Drawing.Point(100, 33)
        Me.cboItemsCaracteristicas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboItemsCaracteristicas.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboItemsCaracteristicas.Mostrar_Codigo = False
        Me.cboItemsCaracteristicas.Name = "cboItemsCaracteristicas"
        Me.cboItemsCaracteristicas.Siguiente_Control = True
        Me.cboItemsCaracteristicas.Size = New System.Drawing.Size(300, 24)
        Me.cboItemsCaracteristicas.TabIndex = 1
        Me.cboItemsCaracteristicas.Tabla = Nothing
        Me.cboItemsCaracteristicas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Tipo_Item_Caracteristica
        Me.cboItemsCaracteristicas.VerRegistro = False
        '
        'cboCaracteristicas
        '
        Me.cboCaracteristicas.ActivaLimpiarSinBusqueda = False
        Me.cboCaracteristicas.Agregar = False
        Me.cboCaracteristicas.CargarTodo = True
        Me.cboCaracteristicas.Codigo = Nothing
        Me.cboCaracteristicas.Descripcion = Nothing
        Me.cboCaracteristicas.Editar = False
        Me.cboCaracteristicas.Filtro = Nothing
        Me.cboCaracteristicas.Flag_Masivo = False
        Me.cboCaracteristicas.Flag_Sede_Central = False
        Me.cboCaracteristicas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCaracteristicas.Location = New System.Drawing.Point(100, 9)
        Me.cboCaracteristicas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboCaracteristicas.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboCaracteristicas.Mostrar_Codigo = False
        Me.cboCaracteristicas.Name = "cboCaracteristicas"
        Me.cboCaracteristicas.Siguiente_Control = True
        Me.cboCaracteristicas.Size = New System.Drawing.Size(300, 24)
        Me.cboCaracteristicas.TabIndex = 0
        Me.cboCaracteristicas.Tabla = Nothing
        Me.cboCaracteristicas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Caracteristicas
        Me.cboCaracteristicas.VerRegistro = False
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.gcAlmacen)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(727, 560)
        Me.XtraTabPage4.Text = "STOCK"
        '
        'gcAlmacen
        '
        Me.gcAlmacen.Location = New System.Drawing.Point(11, 14)
        Me.gcAlmacen.MainView = Me.gvAlmacen
        Me.gcAlmacen.MenuManager = Me.BarManager1
        Me.gcAlmacen.Name = "gcAlmacen"
        Me.gcAlmacen.Size = New System.Drawing.Size(709, 434)
        Me.gcAlmacen.TabIndex = 0
        Me.gcAlmacen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlmacen})
        '
        'gvAlmacen
        '
        Me.gvAlmacen.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvAlmacen.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvAlmacen.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvAlmacen.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvAlmacen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12})
        Me.gvAlmacen.GridControl = Me.gcAlmacen
        Me.gvAlmacen.Name = "gvAlmacen"
        Me.gvAlmacen.OptionsBehavior.Editable = False
        Me.gvAlmacen.OptionsView.ColumnAutoWidth = False
        Me.gvAlmacen.OptionsView.ShowAutoFilterRow = True
        Me.gvAlmacen.OptionsView.ShowFooter = True
        Me.gvAlmacen.OptionsView.ShowGroupPanel = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Almacén"
        Me.GridColumn11.FieldName = "almacen"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Cantidad"
        Me.GridColumn12.FieldName = "cantidad"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.btnEliminarFoto)
        Me.XtraTabPage5.Controls.Add(Me.btnAgregarFoto)
        Me.XtraTabPage5.Controls.Add(Me.peProducto)
        Me.XtraTabPage5.Controls.Add(Me.gcImagenes)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.PageVisible = False
        Me.XtraTabPage5.Size = New System.Drawing.Size(727, 560)
        Me.XtraTabPage5.Text = "IMAGENES"
        '
        'btnEliminarFoto
        '
        Me.btnEliminarFoto.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminarFoto.Appearance.Options.UseFont = True
        Me.btnEliminarFoto.Image = My.Resources.Resources.delete2
        Me.btnEliminarFoto.Location = New System.Drawing.Point(11, 413)
        Me.btnEliminarFoto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEliminarFoto.Name = "btnEliminarFoto"
        Me.btnEliminarFoto.Size = New System.Drawing.Size(107, 23)
        Me.btnEliminarFoto.TabIndex = 9
        Me.btnEliminarFoto.Text = "Eliminar Item"
        '
        'btnAgregarFoto
        '
        Me.btnAgregarFoto.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregarFoto.Appearance.Options.UseFont = True
        Me.btnAgregarFoto.Image = My.Resources.Resources.accept
        Me.btnAgregarFoto.Location = New System.Drawing.Point(425, 192)
        Me.btnAgregarFoto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregarFoto.Name = "btnAgregarFoto"
        Me.btnAgregarFoto.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregarFoto.TabIndex = 8
        Me.btnAgregarFoto.Text = "Agregar"
        '
        'peProducto
        '
        Me.peProducto.Location = New System.Drawing.Point(425, 8)
        Me.peProducto.MenuManager = Me.BarManager1
        Me.peProducto.Name = "peProducto"
        Me.peProducto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.peProducto.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.peProducto.Size = New System.Drawing.Size(284, 178)
        Me.peProducto.TabIndex = 7
        '
        'tabReceta
        '
        Me.tabReceta.Controls.Add(Me.btnEliminarReceta)
        Me.tabReceta.Controls.Add(Me.btnAgregarReceta)
        Me.tabReceta.Controls.Add(Me.LabelControl23)
        Me.tabReceta.Controls.Add(Me.txtCantidad)
        Me.tabReceta.Controls.Add(Me.LabelControl22)
        Me.tabReceta.Controls.Add(Me.cboCodigo)
        Me.tabReceta.Controls.Add(Me.gcReceta)
        Me.tabReceta.Name = "tabReceta"
        Me.tabReceta.Size = New System.Drawing.Size(727, 560)
        Me.tabReceta.Text = "RECETA"
        '
        'btnEliminarReceta
        '
        Me.btnEliminarReceta.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminarReceta.Appearance.Options.UseFont = True
        Me.btnEliminarReceta.Image = My.Resources.Resources.delete2
        Me.btnEliminarReceta.Location = New System.Drawing.Point(257, 38)
        Me.btnEliminarReceta.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEliminarReceta.Name = "btnEliminarReceta"
        Me.btnEliminarReceta.Size = New System.Drawing.Size(107, 23)
        Me.btnEliminarReceta.TabIndex = 354
        Me.btnEliminarReceta.Text = "Eliminar Item"
        '
        'btnAgregarReceta
        '
        Me.btnAgregarReceta.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregarReceta.Appearance.Options.UseFont = True
        Me.btnAgregarReceta.Image = My.Resources.Resources.accept
        Me.btnAgregarReceta.Location = New System.Drawing.Point(176, 38)
        Me.btnAgregarReceta.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregarReceta.Name = "btnAgregarReceta"
        Me.btnAgregarReceta.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregarReceta.TabIndex = 353
        Me.btnAgregarReceta.Text = "Agregar"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Location = New System.Drawing.Point(36, 40)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl23.TabIndex = 352
        Me.LabelControl23.Text = "Cantidad :"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(99, 37)
        Me.txtCantidad.MenuManager = Me.BarManager1
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Size = New System.Drawing.Size(71, 24)
        Me.txtCantidad.TabIndex = 351
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl22.Location = New System.Drawing.Point(49, 16)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(54, 17)
        Me.LabelControl22.TabIndex = 350
        Me.LabelControl22.Text = "Código :"
        '
        'cboCodigo
        '
        Me.cboCodigo.ActivaLimpiarSinBusqueda = False
        Me.cboCodigo.Agregar = False
        Me.cboCodigo.CargarTodo = True
        Me.cboCodigo.Codigo = Nothing
        Me.cboCodigo.Descripcion = Nothing
        Me.cboCodigo.Editar = False
        Me.cboCodigo.Filtro = Nothing
        Me.cboCodigo.Flag_Masivo = False
        Me.cboCodigo.Flag_Sede_Central = False
        Me.cboCodigo.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCodigo.Location = New System.Drawing.Point(99, 13)
        Me.cboCodigo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboCodigo.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboCodigo.Mostrar_Codigo = False
        Me.cboCodigo.Name = "cboCodigo"
        Me.cboCodigo.Siguiente_Control = True
        Me.cboCodigo.Size = New System.Drawing.Size(300, 24)
        Me.cboCodigo.TabIndex = 349
        Me.cboCodigo.Tabla = Nothing
        Me.cboCodigo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Receta_Insumo
        Me.cboCodigo.VerRegistro = False
        '
        'gcReceta
        '
        Me.gcReceta.Location = New System.Drawing.Point(5, 67)
        Me.gcReceta.MainView = Me.gvReceta
        Me.gcReceta.MenuManager = Me.BarManager1
        Me.gcReceta.Name = "gcReceta"
        Me.gcReceta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbUnidad})
        Me.gcReceta.Size = New System.Drawing.Size(715, 381)
        Me.gcReceta.TabIndex = 348
        Me.gcReceta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReceta})
        '
        'gvReceta
        '
        Me.gvReceta.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvReceta.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvReceta.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvReceta.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvReceta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn23, Me.GridColumn24})
        Me.gvReceta.GridControl = Me.gcReceta
        Me.gvReceta.Name = "gvReceta"
        Me.gvReceta.OptionsBehavior.Editable = False
        Me.gvReceta.OptionsView.ColumnAutoWidth = False
        Me.gvReceta.OptionsView.ShowGroupPanel = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "idproducto"
        Me.GridColumn17.FieldName = "idproducto"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Cantidad"
        Me.GridColumn18.FieldName = "cantidad"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Código"
        Me.GridColumn19.FieldName = "codigo_producto"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 0
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "U.M."
        Me.GridColumn23.ColumnEdit = Me.cbUnidad
        Me.GridColumn23.FieldName = "codigo_unimed"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 2
        '
        'cbUnidad
        '
        Me.cbUnidad.AutoHeight = False
        Me.cbUnidad.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUnidad.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado")})
        Me.cbUnidad.DisplayMember = "abreviado"
        Me.cbUnidad.Name = "cbUnidad"
        Me.cbUnidad.NullText = ""
        Me.cbUnidad.ValueMember = "codigo_unimed"
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Descripción"
        Me.GridColumn24.FieldName = "producto"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 3
        '
        'TabAmarre
        '
        Me.TabAmarre.Controls.Add(Me.GroupControl2)
        Me.TabAmarre.Name = "TabAmarre"
        Me.TabAmarre.Size = New System.Drawing.Size(727, 560)
        Me.TabAmarre.Text = "AMARRE VENTA"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.Appearance.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl28)
        Me.GroupControl2.Controls.Add(Me.txtDsctoAmarre)
        Me.GroupControl2.Controls.Add(Me.cboProductoAmarre)
        Me.GroupControl2.Controls.Add(Me.LabelControl26)
        Me.GroupControl2.Controls.Add(Me.LabelControl27)
        Me.GroupControl2.Controls.Add(Me.txtPVPAmarre)
        Me.GroupControl2.Location = New System.Drawing.Point(32, 19)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(493, 157)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "AMARRE VENTA"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Location = New System.Drawing.Point(57, 85)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl28.TabIndex = 262
        Me.LabelControl28.Text = "Dscto % :"
        '
        'txtDsctoAmarre
        '
        Me.txtDsctoAmarre.Enabled = False
        Me.txtDsctoAmarre.Location = New System.Drawing.Point(122, 84)
        Me.txtDsctoAmarre.MenuManager = Me.BarManager1
        Me.txtDsctoAmarre.Name = "txtDsctoAmarre"
        Me.txtDsctoAmarre.Properties.Mask.EditMask = "p0"
        Me.txtDsctoAmarre.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDsctoAmarre.Size = New System.Drawing.Size(60, 22)
        Me.txtDsctoAmarre.TabIndex = 261
        '
        'cboProductoAmarre
        '
        Me.cboProductoAmarre.ActivaLimpiarSinBusqueda = False
        Me.cboProductoAmarre.Agregar = False
        Me.cboProductoAmarre.CargarTodo = True
        Me.cboProductoAmarre.Codigo = Nothing
        Me.cboProductoAmarre.Descripcion = Nothing
        Me.cboProductoAmarre.Editar = False
        Me.cboProductoAmarre.Filtro = ""
        Me.cboProductoAmarre.Flag_Masivo = False
        Me.cboProductoAmarre.Flag_Sede_Central = False
        Me.cboProductoAmarre.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProductoAmarre.Location = New System.Drawing.Point(122, 35)
        Me.cboProductoAmarre.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProductoAmarre.Modulo = TelviZo.BusinessEntities.General.eModulo.Productos
        Me.cboProductoAmarre.Mostrar_Codigo = False
        Me.cboProductoAmarre.Name = "cboProductoAmarre"
        Me.cboProductoAmarre.Siguiente_Control = True
        Me.cboProductoAmarre.Size = New System.Drawing.Size(300, 24)
        Me.cboProductoAmarre.TabIndex = 260
        Me.cboProductoAmarre.Tabla = Nothing
        Me.cboProductoAmarre.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ProductosAmarreVenta
        Me.cboProductoAmarre.VerRegistro = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Location = New System.Drawing.Point(54, 38)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(71, 18)
        Me.LabelControl26.TabIndex = 241
        Me.LabelControl26.Text = "Producto :"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Location = New System.Drawing.Point(79, 63)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(41, 18)
        Me.LabelControl27.TabIndex = 240
        Me.LabelControl27.Text = "PVP :"
        '
        'txtPVPAmarre
        '
        Me.txtPVPAmarre.Enabled = False
        Me.txtPVPAmarre.Location = New System.Drawing.Point(122, 62)
        Me.txtPVPAmarre.MenuManager = Me.BarManager1
        Me.txtPVPAmarre.Name = "txtPVPAmarre"
        Me.txtPVPAmarre.Properties.Mask.EditMask = "n2"
        Me.txtPVPAmarre.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPVPAmarre.Size = New System.Drawing.Size(60, 22)
        Me.txtPVPAmarre.TabIndex = 0
        '
        'Man_Producto_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(733, 655)
        Me.Controls.Add(Me.XtratabControl1)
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
        Me.Name = "Man_Producto_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Producto"
        CType(CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.peImagenProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcImagenes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvImagenes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPadre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrecios.ResumeLayout(False)
        Me.tabPrecios.PerformLayout()
        CType(Me.gcPrecios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrecios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.chkPapel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chgratuita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chflag_bolsa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chdonacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColeccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPesoNeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPesoBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkManejoLotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.XtratabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtratabControl1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtToleranciaIngreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.gcCaracteristicas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCaracteristicas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.gcAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.peProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReceta.ResumeLayout(False)
        Me.tabReceta.PerformLayout()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcReceta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvReceta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUnidad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAmarre.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtDsctoAmarre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPVPAmarre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
