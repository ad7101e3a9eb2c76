Partial Class ProductosOC
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductosOC))
        Dim StyleFormatCondition7 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition8 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodigoEstado2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarManager2 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGeneraIngreso = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnMarca = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAceptar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPistoleo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblProyecto = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.cboProyecto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.gcCabecera = New DevExpress.XtraGrid.GridControl()
        Me.gvCabecera = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitulo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAreaTrabajo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colporcentaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidtipo_costeo_importacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbUM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCantidadOC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecepcionarAhora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPorRecepcionar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAtendido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCodigoBarras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBotellasOC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAtendidoBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorRecepcionarBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecepcionarBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbUnidadMedida = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProveedoresHistoricos = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin2 = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio2 = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscarHistoricos = New DevExpress.XtraEditors.SimpleButton()
        Me.gcCabeceraH = New DevExpress.XtraGrid.GridControl()
        Me.gvCabeceraH = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcDetalleH = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalleH = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcProductos = New DevExpress.XtraGrid.GridControl()
        Me.gvProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.btnBuscarProductos = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProveedorProducto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUnidadMedida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.deFechaFin2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCabeceraH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCabeceraH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetalleH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalleH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.gcProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodigoEstado2
        '
        Me.colCodigoEstado2.Caption = "codigo_estado"
        Me.colCodigoEstado2.FieldName = "codigo_estado"
        Me.colCodigoEstado2.Name = "colCodigoEstado2"
        '
        'colCodigoEstado
        '
        Me.colCodigoEstado.Caption = "codigo_estado"
        Me.colCodigoEstado.FieldName = "codigo_estado"
        Me.colCodigoEstado.Name = "colCodigoEstado"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueGrayed = ""
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "abreviado"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo_unimed"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "n4"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'BarManager2
        '
        Me.BarManager2.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager2.Controller = Me.BarAndDockingController1
        Me.BarManager2.DockControls.Add(Me.BarDockControl1)
        Me.BarManager2.DockControls.Add(Me.BarDockControl2)
        Me.BarManager2.DockControls.Add(Me.BarDockControl3)
        Me.BarManager2.DockControls.Add(Me.BarDockControl4)
        Me.BarManager2.Form = Me
        Me.BarManager2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAceptar, Me.btnSalir, Me.btnGeneraIngreso, Me.BarEditItem1, Me.btnEditar, Me.btnExportar, Me.btnMarca, Me.btnPistoleo, Me.btnImportar})
        Me.BarManager2.MaxItemId = 11
        Me.BarManager2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager2.StatusBar = Me.Bar3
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGeneraIngreso, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMarca, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAceptar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarEditItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPistoleo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGeneraIngreso
        '
        Me.btnGeneraIngreso.Caption = "Generar Entrada"
        Me.btnGeneraIngreso.Id = 3
        Me.btnGeneraIngreso.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGeneraIngreso.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGeneraIngreso.LargeGlyph = My.Resources.Resources.folder_add
        Me.btnGeneraIngreso.Name = "btnGeneraIngreso"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar Ingreso [F2]"
        Me.btnEditar.Id = 6
        Me.btnEditar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEditar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = My.Resources.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        '
        'btnMarca
        '
        Me.btnMarca.Caption = "Marcar Todo"
        Me.btnMarca.Id = 8
        Me.btnMarca.LargeGlyph = My.Resources.Resources.link1
        Me.btnMarca.Name = "btnMarca"
        '
        'btnAceptar
        '
        Me.btnAceptar.Caption = "Aceptar"
        Me.btnAceptar.Id = 0
        Me.btnAceptar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAceptar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAceptar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar"
        Me.btnExportar.Id = 7
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.BarEditItem1.Id = 4
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarEditItem1.Width = 200
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.Id = 2
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'btnPistoleo
        '
        Me.btnPistoleo.Caption = "Pistoleo"
        Me.btnPistoleo.Id = 9
        Me.btnPistoleo.LargeGlyph = My.Resources.Resources.insert_to_shopping_cart
        Me.btnPistoleo.Name = "btnPistoleo"
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar"
        Me.btnImportar.Id = 10
        Me.btnImportar.LargeGlyph = My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(1292, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 402)
        Me.BarDockControl2.Size = New System.Drawing.Size(1292, 63)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 402)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1292, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 402)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Blue"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1292, 402)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1286, 370)
        Me.XtraTabPage1.Text = "PENDIENTES DE ENTREGA"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gcCabecera)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gcDetalle)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1286, 370)
        Me.SplitContainerControl1.SplitterPosition = 153
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.lblProyecto)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.cboProyecto)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cboProveedor)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1286, 33)
        Me.GroupControl1.TabIndex = 8
        Me.GroupControl1.Text = "GroupControl1"
        '
        'lblProyecto
        '
        Me.lblProyecto.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblProyecto.Location = New System.Drawing.Point(918, 8)
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Size = New System.Drawing.Size(66, 17)
        Me.lblProyecto.TabIndex = 234
        Me.lblProyecto.Text = "Proyecto :"
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(771, 3)
        Me.btnBuscar.LookAndFeel.SkinName = "Blue"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 30)
        Me.btnBuscar.TabIndex = 233
        '
        'cboProyecto
        '
        Me.cboProyecto.ActivaLimpiarSinBusqueda = False
        Me.cboProyecto.Agregar = False
        Me.cboProyecto.CargarTodo = True
        Me.cboProyecto.Codigo = Nothing
        Me.cboProyecto.Descripcion = Nothing
        Me.cboProyecto.Editar = False
        Me.cboProyecto.Filtro = Nothing
        Me.cboProyecto.Flag_Masivo = False
        Me.cboProyecto.Flag_Sede_Central = False
        Me.cboProyecto.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.cboProyecto.Location = New System.Drawing.Point(977, 5)
        Me.cboProyecto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProyecto.Modulo = TelviZo.BusinessEntities.General.eModulo.Ordenes
        Me.cboProyecto.Mostrar_Codigo = False
        Me.cboProyecto.Name = "cboProyecto"
        Me.cboProyecto.Siguiente_Control = True
        Me.cboProyecto.Size = New System.Drawing.Size(264, 24)
        Me.cboProyecto.TabIndex = 232
        Me.cboProyecto.Tabla = Nothing
        Me.cboProyecto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proyecto
        Me.cboProyecto.VerRegistro = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(279, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 17)
        Me.LabelControl1.TabIndex = 231
        Me.LabelControl1.Text = "Proveedor :"
        '
        'cboProveedor
        '
        Me.cboProveedor.ActivaLimpiarSinBusqueda = False
        Me.cboProveedor.Agregar = False
        Me.cboProveedor.CargarTodo = True
        Me.cboProveedor.Codigo = Nothing
        Me.cboProveedor.Descripcion = Nothing
        Me.cboProveedor.Editar = False
        Me.cboProveedor.Filtro = "a.tipo_persona=2"
        Me.cboProveedor.Flag_Masivo = False
        Me.cboProveedor.Flag_Sede_Central = False
        Me.cboProveedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedor.Location = New System.Drawing.Point(347, 5)
        Me.cboProveedor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Ordenes
        Me.cboProveedor.Mostrar_Codigo = False
        Me.cboProveedor.Name = "cboProveedor"
        Me.cboProveedor.Siguiente_Control = True
        Me.cboProveedor.Size = New System.Drawing.Size(409, 24)
        Me.cboProveedor.TabIndex = 230
        Me.cboProveedor.Tabla = Nothing
        Me.cboProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
        Me.cboProveedor.VerRegistro = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(139, 9)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 17)
        Me.LabelControl6.TabIndex = 229
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(14, 9)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(30, 17)
        Me.LabelControl5.TabIndex = 228
        Me.LabelControl5.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(159, 6)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFin.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Size = New System.Drawing.Size(90, 24)
        Me.deFechaFin.TabIndex = 1
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(43, 6)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 24)
        Me.deFechaInicio.TabIndex = 0
        '
        'gcCabecera
        '
        Me.gcCabecera.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcCabecera.Location = New System.Drawing.Point(0, 39)
        Me.gcCabecera.LookAndFeel.SkinName = "Blue"
        Me.gcCabecera.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCabecera.MainView = Me.gvCabecera
        Me.gcCabecera.Name = "gcCabecera"
        Me.gcCabecera.Size = New System.Drawing.Size(1286, 170)
        Me.gcCabecera.TabIndex = 0
        Me.gcCabecera.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCabecera})
        '
        'gvCabecera
        '
        Me.gvCabecera.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCabecera.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCabecera.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCabecera.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCabecera.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn5, Me.colTitulo, Me.colAreaTrabajo, Me.GridColumn6, Me.GridColumn42, Me.colporcentaje, Me.colidtipo_costeo_importacion, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47})
        Me.gvCabecera.GridControl = Me.gcCabecera
        Me.gvCabecera.Name = "gvCabecera"
        Me.gvCabecera.OptionsBehavior.Editable = False
        Me.gvCabecera.OptionsView.ColumnAutoWidth = False
        Me.gvCabecera.OptionsView.ShowAutoFilterRow = True
        Me.gvCabecera.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idorden"
        Me.GridColumn1.FieldName = "idorden"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Documento"
        Me.GridColumn2.FieldName = "documento"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 86
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Fecha Emisión"
        Me.GridColumn5.DisplayFormat.FormatString = "d"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "fecha_emision"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 91
        '
        'colTitulo
        '
        Me.colTitulo.Caption = "Titulo"
        Me.colTitulo.FieldName = "titulo_uso"
        Me.colTitulo.Name = "colTitulo"
        Me.colTitulo.Visible = True
        Me.colTitulo.VisibleIndex = 1
        Me.colTitulo.Width = 114
        '
        'colAreaTrabajo
        '
        Me.colAreaTrabajo.Caption = "Area Trabajo"
        Me.colAreaTrabajo.FieldName = "area_trabajo"
        Me.colAreaTrabajo.Name = "colAreaTrabajo"
        Me.colAreaTrabajo.Visible = True
        Me.colAreaTrabajo.VisibleIndex = 2
        Me.colAreaTrabajo.Width = 128
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Proveedor"
        Me.GridColumn6.FieldName = "persona"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 440
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Comprador"
        Me.GridColumn42.FieldName = "usuario"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 5
        '
        'colporcentaje
        '
        Me.colporcentaje.Caption = "porcentaje"
        Me.colporcentaje.FieldName = "porcentaje"
        Me.colporcentaje.Name = "colporcentaje"
        '
        'colidtipo_costeo_importacion
        '
        Me.colidtipo_costeo_importacion.Caption = "idtipo_costeo_importacion"
        Me.colidtipo_costeo_importacion.FieldName = "idtipo_costeo_importacion"
        Me.colidtipo_costeo_importacion.Name = "colidtipo_costeo_importacion"
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Fecha Vencimiento"
        Me.GridColumn45.FieldName = "fecha_vencimiento"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 6
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Almacén Destino"
        Me.GridColumn46.FieldName = "almacen"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 7
        '
        'gcDetalle
        '
        Me.gcDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDetalle.Location = New System.Drawing.Point(0, -2)
        Me.gcDetalle.LookAndFeel.SkinName = "Blue"
        Me.gcDetalle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbUnidadMedida, Me.cbUM, Me.txtDec, Me.chkOk})
        Me.gcDetalle.Size = New System.Drawing.Size(1286, 155)
        Me.gcDetalle.TabIndex = 0
        Me.gcDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalle})
        '
        'gvDetalle
        '
        Me.gvDetalle.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalle.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.colCantidadOC, Me.colRecepcionarAhora, Me.colPorRecepcionar, Me.GridColumn14, Me.ColAtendido, Me.ColCodigoBarras, Me.colBotellasOC, Me.colAtendidoBotellas, Me.colPorRecepcionarBotellas, Me.colRecepcionarBotellas, Me.colCodigoEstado2, Me.GridColumn43, Me.GridColumn44})
        StyleFormatCondition7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        StyleFormatCondition7.Appearance.Options.UseBackColor = True
        StyleFormatCondition7.ApplyToRow = True
        StyleFormatCondition7.Column = Me.colCodigoEstado2
        StyleFormatCondition7.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition7.Value1 = "40"
        Me.gvDetalle.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition7})
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gvDetalle.Name = "gvDetalle"
        Me.gvDetalle.OptionsView.ColumnAutoWidth = False
        Me.gvDetalle.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalle.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "-"
        Me.GridColumn15.ColumnEdit = Me.chkOk
        Me.GridColumn15.FieldName = "ok"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 38
        '
        'chkOk
        '
        Me.chkOk.AutoHeight = False
        Me.chkOk.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOk.Name = "chkOk"
        Me.chkOk.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkOk.ValueGrayed = ""
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "idorden"
        Me.GridColumn7.FieldName = "idorden"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Código"
        Me.GridColumn8.FieldName = "codigo_producto"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Descripción"
        Me.GridColumn9.FieldName = "producto"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        Me.GridColumn9.Width = 203
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "U.M."
        Me.GridColumn10.ColumnEdit = Me.cbUM
        Me.GridColumn10.FieldName = "codigo_unimed"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        Me.GridColumn10.Width = 54
        '
        'cbUM
        '
        Me.cbUM.AutoHeight = False
        Me.cbUM.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUM.DisplayMember = "abreviado"
        Me.cbUM.Name = "cbUM"
        Me.cbUM.NullText = ""
        Me.cbUM.ValueMember = "codigo_unimed"
        '
        'colCantidadOC
        '
        Me.colCantidadOC.Caption = "Cantidad OC"
        Me.colCantidadOC.DisplayFormat.FormatString = "#,0.00####"
        Me.colCantidadOC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadOC.FieldName = "cantidad"
        Me.colCantidadOC.Name = "colCantidadOC"
        Me.colCantidadOC.OptionsColumn.AllowEdit = False
        Me.colCantidadOC.Visible = True
        Me.colCantidadOC.VisibleIndex = 4
        Me.colCantidadOC.Width = 96
        '
        'colRecepcionarAhora
        '
        Me.colRecepcionarAhora.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colRecepcionarAhora.AppearanceCell.Options.UseBackColor = True
        Me.colRecepcionarAhora.Caption = "Recepcionar Ahora"
        Me.colRecepcionarAhora.ColumnEdit = Me.txtDec
        Me.colRecepcionarAhora.DisplayFormat.FormatString = "n4"
        Me.colRecepcionarAhora.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRecepcionarAhora.FieldName = "recepcionar"
        Me.colRecepcionarAhora.Name = "colRecepcionarAhora"
        Me.colRecepcionarAhora.Visible = True
        Me.colRecepcionarAhora.VisibleIndex = 7
        Me.colRecepcionarAhora.Width = 98
        '
        'txtDec
        '
        Me.txtDec.AutoHeight = False
        Me.txtDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.EditFormat.FormatString = "n4"
        Me.txtDec.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.Name = "txtDec"
        '
        'colPorRecepcionar
        '
        Me.colPorRecepcionar.Caption = "Por Recepcionar"
        Me.colPorRecepcionar.DisplayFormat.FormatString = "n"
        Me.colPorRecepcionar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorRecepcionar.FieldName = "porRecepcionar"
        Me.colPorRecepcionar.Name = "colPorRecepcionar"
        Me.colPorRecepcionar.OptionsColumn.AllowEdit = False
        Me.colPorRecepcionar.Visible = True
        Me.colPorRecepcionar.VisibleIndex = 6
        Me.colPorRecepcionar.Width = 113
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Almacén"
        Me.GridColumn14.FieldName = "abreviado"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 8
        '
        'ColAtendido
        '
        Me.ColAtendido.Caption = "Atendido"
        Me.ColAtendido.DisplayFormat.FormatString = "#,0.00####"
        Me.ColAtendido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColAtendido.FieldName = "cantidad_atendida"
        Me.ColAtendido.Name = "ColAtendido"
        Me.ColAtendido.OptionsColumn.AllowEdit = False
        Me.ColAtendido.Visible = True
        Me.ColAtendido.VisibleIndex = 5
        '
        'ColCodigoBarras
        '
        Me.ColCodigoBarras.Caption = "Codigo Alterno"
        Me.ColCodigoBarras.FieldName = "codigo_barras"
        Me.ColCodigoBarras.Name = "ColCodigoBarras"
        Me.ColCodigoBarras.Visible = True
        Me.ColCodigoBarras.VisibleIndex = 9
        '
        'colBotellasOC
        '
        Me.colBotellasOC.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colBotellasOC.AppearanceCell.Options.UseBackColor = True
        Me.colBotellasOC.Caption = "Botellas OC"
        Me.colBotellasOC.FieldName = "botellasOC"
        Me.colBotellasOC.Name = "colBotellasOC"
        '
        'colAtendidoBotellas
        '
        Me.colAtendidoBotellas.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colAtendidoBotellas.AppearanceCell.Options.UseBackColor = True
        Me.colAtendidoBotellas.Caption = "Botellas Atendidas"
        Me.colAtendidoBotellas.FieldName = "atendidoBotellas"
        Me.colAtendidoBotellas.Name = "colAtendidoBotellas"
        '
        'colPorRecepcionarBotellas
        '
        Me.colPorRecepcionarBotellas.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colPorRecepcionarBotellas.AppearanceCell.Options.UseBackColor = True
        Me.colPorRecepcionarBotellas.Caption = "Botellas por Recepcionar"
        Me.colPorRecepcionarBotellas.FieldName = "porRecepcionarBotellas"
        Me.colPorRecepcionarBotellas.Name = "colPorRecepcionarBotellas"
        '
        'colRecepcionarBotellas
        '
        Me.colRecepcionarBotellas.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colRecepcionarBotellas.AppearanceCell.Options.UseBackColor = True
        Me.colRecepcionarBotellas.Caption = "Recep. Ahora Botellas"
        Me.colRecepcionarBotellas.FieldName = "recepcionarBotellas"
        Me.colRecepcionarBotellas.Name = "colRecepcionarBotellas"
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Estado"
        Me.GridColumn43.FieldName = "estado"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 10
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Fecha Entrega"
        Me.GridColumn44.FieldName = "fecha_entrega"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 11
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.AutoHeight = False
        Me.cbUnidadMedida.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUnidadMedida.Name = "cbUnidadMedida"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1286, 370)
        Me.XtraTabPage2.Text = "HISTORICOS"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.gcCabeceraH)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.gcDetalleH)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1286, 370)
        Me.SplitContainerControl2.SplitterPosition = 181
        Me.SplitContainerControl2.TabIndex = 2
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.cboProveedoresHistoricos)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.deFechaFin2)
        Me.GroupControl2.Controls.Add(Me.deFechaInicio2)
        Me.GroupControl2.Controls.Add(Me.btnBuscarHistoricos)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.LookAndFeel.SkinName = "Blue"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(1286, 33)
        Me.GroupControl2.TabIndex = 8
        Me.GroupControl2.Text = "GroupControl2"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(279, 9)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(75, 17)
        Me.LabelControl2.TabIndex = 231
        Me.LabelControl2.Text = "Proveedor :"
        '
        'cboProveedoresHistoricos
        '
        Me.cboProveedoresHistoricos.ActivaLimpiarSinBusqueda = False
        Me.cboProveedoresHistoricos.Agregar = False
        Me.cboProveedoresHistoricos.CargarTodo = True
        Me.cboProveedoresHistoricos.Codigo = Nothing
        Me.cboProveedoresHistoricos.Descripcion = Nothing
        Me.cboProveedoresHistoricos.Editar = False
        Me.cboProveedoresHistoricos.Filtro = "a.tipo_persona=2"
        Me.cboProveedoresHistoricos.Flag_Masivo = False
        Me.cboProveedoresHistoricos.Flag_Sede_Central = False
        Me.cboProveedoresHistoricos.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedoresHistoricos.Location = New System.Drawing.Point(347, 5)
        Me.cboProveedoresHistoricos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProveedoresHistoricos.Modulo = TelviZo.BusinessEntities.General.eModulo.Ordenes
        Me.cboProveedoresHistoricos.Mostrar_Codigo = False
        Me.cboProveedoresHistoricos.Name = "cboProveedoresHistoricos"
        Me.cboProveedoresHistoricos.Siguiente_Control = True
        Me.cboProveedoresHistoricos.Size = New System.Drawing.Size(409, 24)
        Me.cboProveedoresHistoricos.TabIndex = 230
        Me.cboProveedoresHistoricos.Tabla = Nothing
        Me.cboProveedoresHistoricos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
        Me.cboProveedoresHistoricos.VerRegistro = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(139, 9)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(20, 17)
        Me.LabelControl3.TabIndex = 229
        Me.LabelControl3.Text = "Al :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(14, 9)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(30, 17)
        Me.LabelControl4.TabIndex = 228
        Me.LabelControl4.Text = "Del :"
        '
        'deFechaFin2
        '
        Me.deFechaFin2.EditValue = Nothing
        Me.deFechaFin2.EnterMoveNextControl = True
        Me.deFechaFin2.Location = New System.Drawing.Point(159, 6)
        Me.deFechaFin2.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin2.Name = "deFechaFin2"
        Me.deFechaFin2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFin2.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaFin2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaFin2.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin2.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaFin2.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin2.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaFin2.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin2.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaFin2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin2.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaFin2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaFin2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin2.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaFin2.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin2.Size = New System.Drawing.Size(90, 24)
        Me.deFechaFin2.TabIndex = 1
        '
        'deFechaInicio2
        '
        Me.deFechaInicio2.EditValue = Nothing
        Me.deFechaInicio2.EnterMoveNextControl = True
        Me.deFechaInicio2.Location = New System.Drawing.Point(43, 6)
        Me.deFechaInicio2.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio2.Name = "deFechaInicio2"
        Me.deFechaInicio2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicio2.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaInicio2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaInicio2.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio2.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaInicio2.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio2.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaInicio2.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio2.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaInicio2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio2.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaInicio2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaInicio2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio2.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaInicio2.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio2.Size = New System.Drawing.Size(90, 24)
        Me.deFechaInicio2.TabIndex = 0
        '
        'btnBuscarHistoricos
        '
        Me.btnBuscarHistoricos.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscarHistoricos.Appearance.Options.UseFont = True
        Me.btnBuscarHistoricos.Image = CType(resources.GetObject("btnBuscarHistoricos.Image"), System.Drawing.Image)
        Me.btnBuscarHistoricos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscarHistoricos.Location = New System.Drawing.Point(762, 0)
        Me.btnBuscarHistoricos.Name = "btnBuscarHistoricos"
        Me.btnBuscarHistoricos.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscarHistoricos.TabIndex = 2
        '
        'gcCabeceraH
        '
        Me.gcCabeceraH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcCabeceraH.Location = New System.Drawing.Point(0, 32)
        Me.gcCabeceraH.LookAndFeel.SkinName = "Blue"
        Me.gcCabeceraH.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCabeceraH.MainView = Me.gvCabeceraH
        Me.gcCabeceraH.Name = "gcCabeceraH"
        Me.gcCabeceraH.Size = New System.Drawing.Size(1286, 149)
        Me.gcCabeceraH.TabIndex = 0
        Me.gcCabeceraH.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCabeceraH})
        '
        'gvCabeceraH
        '
        Me.gvCabeceraH.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCabeceraH.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCabeceraH.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCabeceraH.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCabeceraH.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22})
        Me.gvCabeceraH.GridControl = Me.gcCabeceraH
        Me.gvCabeceraH.Name = "gvCabeceraH"
        Me.gvCabeceraH.OptionsBehavior.Editable = False
        Me.gvCabeceraH.OptionsView.ColumnAutoWidth = False
        Me.gvCabeceraH.OptionsView.ShowAutoFilterRow = True
        Me.gvCabeceraH.OptionsView.ShowGroupPanel = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "idorden"
        Me.GridColumn17.FieldName = "idorden"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Documento"
        Me.GridColumn18.FieldName = "documento"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 86
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Fecha Emisión"
        Me.GridColumn19.DisplayFormat.FormatString = "d"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn19.FieldName = "fecha_emision"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        Me.GridColumn19.Width = 91
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Titulo"
        Me.GridColumn20.FieldName = "titulo_uso"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 1
        Me.GridColumn20.Width = 114
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Area Trabajo"
        Me.GridColumn21.FieldName = "area_trabajo"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 2
        Me.GridColumn21.Width = 128
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Proveedor"
        Me.GridColumn22.FieldName = "persona"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 4
        Me.GridColumn22.Width = 440
        '
        'gcDetalleH
        '
        Me.gcDetalleH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDetalleH.Location = New System.Drawing.Point(0, -2)
        Me.gcDetalleH.LookAndFeel.SkinName = "Blue"
        Me.gcDetalleH.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalleH.MainView = Me.gvDetalleH
        Me.gcDetalleH.Name = "gcDetalleH"
        Me.gcDetalleH.Size = New System.Drawing.Size(1286, 183)
        Me.gcDetalleH.TabIndex = 0
        Me.gcDetalleH.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalleH})
        '
        'gvDetalleH
        '
        Me.gvDetalleH.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalleH.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalleH.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalleH.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalleH.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.colCodigoEstado})
        StyleFormatCondition8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        StyleFormatCondition8.Appearance.Options.UseBackColor = True
        StyleFormatCondition8.ApplyToRow = True
        StyleFormatCondition8.Column = Me.colCodigoEstado
        StyleFormatCondition8.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition8.Value1 = "40"
        Me.gvDetalleH.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition8})
        Me.gvDetalleH.GridControl = Me.gcDetalleH
        Me.gvDetalleH.Name = "gvDetalleH"
        Me.gvDetalleH.OptionsView.ColumnAutoWidth = False
        Me.gvDetalleH.OptionsView.ShowGroupPanel = False
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "-"
        Me.GridColumn23.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn23.FieldName = "ok"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Width = 38
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "idorden"
        Me.GridColumn24.FieldName = "idorden"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn25.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn25.Caption = "Código"
        Me.GridColumn25.FieldName = "codigo_producto"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 0
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn26.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn26.Caption = "Descripción"
        Me.GridColumn26.FieldName = "producto"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 1
        Me.GridColumn26.Width = 203
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn27.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn27.Caption = "U.M."
        Me.GridColumn27.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn27.FieldName = "codigo_unimed"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 2
        Me.GridColumn27.Width = 54
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn28.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn28.Caption = "Cantidad OC"
        Me.GridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn28.FieldName = "cantidad"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 3
        Me.GridColumn28.Width = 96
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn29.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn29.Caption = "Recepcionar Ahora"
        Me.GridColumn29.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn29.DisplayFormat.FormatString = "n4"
        Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn29.FieldName = "recepcionar"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Width = 98
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn30.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn30.Caption = "Por Rerecepcionar"
        Me.GridColumn30.FieldName = "porRecepcionar"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 5
        Me.GridColumn30.Width = 113
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn31.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn31.Caption = "Almacén"
        Me.GridColumn31.FieldName = "abreviado"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 6
        '
        'GridColumn32
        '
        Me.GridColumn32.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn32.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn32.Caption = "Atendido"
        Me.GridColumn32.FieldName = "cantidad_atendida"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 4
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.gcProductos)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1286, 370)
        Me.XtraTabPage3.Text = "BUSQUEDA"
        '
        'gcProductos
        '
        Me.gcProductos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProductos.Location = New System.Drawing.Point(3, 124)
        Me.gcProductos.LookAndFeel.SkinName = "Blue"
        Me.gcProductos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcProductos.MainView = Me.gvProductos
        Me.gcProductos.Name = "gcProductos"
        Me.gcProductos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemTextEdit2, Me.RepositoryItemCheckEdit2})
        Me.gcProductos.Size = New System.Drawing.Size(1328, 259)
        Me.gcProductos.TabIndex = 10
        Me.gcProductos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProductos})
        '
        'gvProductos
        '
        Me.gvProductos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProductos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProductos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn16, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn3, Me.GridColumn33, Me.GridColumn37})
        Me.gvProductos.GridControl = Me.gcProductos
        Me.gvProductos.Name = "gvProductos"
        Me.gvProductos.OptionsView.ColumnAutoWidth = False
        Me.gvProductos.OptionsView.ShowAutoFilterRow = True
        Me.gvProductos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "idorden"
        Me.GridColumn4.FieldName = "idorden"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Código"
        Me.GridColumn11.FieldName = "codigo_producto"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Descripción"
        Me.GridColumn12.FieldName = "descripcion_articulo"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 7
        Me.GridColumn12.Width = 203
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "U.M."
        Me.GridColumn13.FieldName = "unidad_medida"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        Me.GridColumn13.Width = 54
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Cantidad OC"
        Me.GridColumn16.DisplayFormat.FormatString = "n"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "cantidad"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 4
        Me.GridColumn16.Width = 96
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Por Rerecepcionar"
        Me.GridColumn34.DisplayFormat.FormatString = "n"
        Me.GridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn34.FieldName = "porRecepcionar"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 6
        Me.GridColumn34.Width = 113
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Almacén"
        Me.GridColumn35.FieldName = "almacen"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 8
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Atendido"
        Me.GridColumn36.DisplayFormat.FormatString = "n"
        Me.GridColumn36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.FieldName = "cantidad_atendida"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 5
        '
        'GridColumn38
        '
        Me.GridColumn38.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn38.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn38.Caption = "Botellas OC"
        Me.GridColumn38.FieldName = "botellasOC"
        Me.GridColumn38.Name = "GridColumn38"
        '
        'GridColumn39
        '
        Me.GridColumn39.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn39.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn39.Caption = "Botellas Atendidas"
        Me.GridColumn39.FieldName = "atendidoBotellas"
        Me.GridColumn39.Name = "GridColumn39"
        '
        'GridColumn40
        '
        Me.GridColumn40.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn40.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn40.Caption = "Botellas por Recepcionar"
        Me.GridColumn40.FieldName = "porRecepcionarBotellas"
        Me.GridColumn40.Name = "GridColumn40"
        '
        'GridColumn41
        '
        Me.GridColumn41.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn41.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn41.Caption = "Recep. Ahora Botellas"
        Me.GridColumn41.FieldName = "recepcionarBotellas"
        Me.GridColumn41.Name = "GridColumn41"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Nro OC"
        Me.GridColumn3.FieldName = "numero_orden"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Proveedor"
        Me.GridColumn33.FieldName = "persona"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 9
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Fecha Emisión"
        Me.GridColumn37.DisplayFormat.FormatString = "d"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn37.FieldName = "fecha_emision"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 1
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "abreviado"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo_unimed"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit2.EditFormat.FormatString = "n4"
        Me.RepositoryItemTextEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit2.ValueGrayed = ""
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl3.Controls.Add(Me.btnBuscarProductos)
        Me.GroupControl3.Controls.Add(Me.LabelControl10)
        Me.GroupControl3.Controls.Add(Me.txtFlitro)
        Me.GroupControl3.Controls.Add(Me.cbCategoria)
        Me.GroupControl3.Controls.Add(Me.rgFiltro)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.cbLinea)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.cboProveedorProducto)
        Me.GroupControl3.Location = New System.Drawing.Point(0, 3)
        Me.GroupControl3.LookAndFeel.SkinName = "Blue"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(1328, 115)
        Me.GroupControl3.TabIndex = 9
        Me.GroupControl3.Text = "GroupControl3"
        '
        'btnBuscarProductos
        '
        Me.btnBuscarProductos.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscarProductos.Appearance.Options.UseFont = True
        Me.btnBuscarProductos.Image = CType(resources.GetObject("btnBuscarProductos.Image"), System.Drawing.Image)
        Me.btnBuscarProductos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscarProductos.Location = New System.Drawing.Point(551, 76)
        Me.btnBuscarProductos.Name = "btnBuscarProductos"
        Me.btnBuscarProductos.Size = New System.Drawing.Size(88, 30)
        Me.btnBuscarProductos.TabIndex = 15686
        Me.btnBuscarProductos.Text = "Buscar"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Location = New System.Drawing.Point(15, 88)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(70, 17)
        Me.LabelControl10.TabIndex = 15685
        Me.LabelControl10.Text = "Filtrar por :"
        '
        'txtFlitro
        '
        Me.txtFlitro.EditValue = ""
        Me.txtFlitro.EnterMoveNextControl = True
        Me.txtFlitro.Location = New System.Drawing.Point(76, 84)
        Me.txtFlitro.Name = "txtFlitro"
        Me.txtFlitro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlitro.Properties.Appearance.Options.UseFont = True
        Me.txtFlitro.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFlitro.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFlitro.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlitro.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFlitro.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFlitro.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFlitro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlitro.Properties.LookAndFeel.SkinName = "Black"
        Me.txtFlitro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFlitro.Properties.MaxLength = 150
        Me.txtFlitro.Size = New System.Drawing.Size(350, 24)
        Me.txtFlitro.TabIndex = 15684
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(76, 11)
        Me.cbCategoria.Name = "cbCategoria"
        Me.cbCategoria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoria.Properties.Appearance.Options.UseFont = True
        Me.cbCategoria.Properties.Appearance.Options.UseTextOptions = True
        Me.cbCategoria.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbCategoria.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoria.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbCategoria.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbCategoria.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_categoria", "codigo_categoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
        Me.cbCategoria.Properties.DisplayMember = "categoria"
        Me.cbCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cbCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbCategoria.Properties.NullText = " [ Todas las Categorias ]"
        Me.cbCategoria.Properties.ShowFooter = False
        Me.cbCategoria.Properties.ShowHeader = False
        Me.cbCategoria.Properties.ValueMember = "idcategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(350, 24)
        Me.cbCategoria.TabIndex = 15682
        '
        'rgFiltro
        '
        Me.rgFiltro.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[False]
        Me.rgFiltro.EditValue = 3
        Me.rgFiltro.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgFiltro.Location = New System.Drawing.Point(429, 11)
        Me.rgFiltro.Margin = New System.Windows.Forms.Padding(0)
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgFiltro.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.Appearance.Options.UseForeColor = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFiltro.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Todos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(6, "Cod. Compra"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Código")})
        Me.rgFiltro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgFiltro.Properties.LookAndFeel.UseWindowsXPTheme = True
        Me.rgFiltro.Size = New System.Drawing.Size(133, 102)
        Me.rgFiltro.TabIndex = 15679
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Location = New System.Drawing.Point(36, 38)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(43, 17)
        Me.LabelControl8.TabIndex = 15681
        Me.LabelControl8.Text = "Linea :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(13, 14)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl9.TabIndex = 15680
        Me.LabelControl9.Text = "Categoria :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(76, 35)
        Me.cbLinea.Name = "cbLinea"
        Me.cbLinea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLinea.Properties.Appearance.Options.UseFont = True
        Me.cbLinea.Properties.Appearance.Options.UseTextOptions = True
        Me.cbLinea.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbLinea.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLinea.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbLinea.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbLinea.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbLinea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_linea", "codigo_linea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("linea", "linea")})
        Me.cbLinea.Properties.DisplayMember = "linea"
        Me.cbLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbLinea.Properties.NullText = " [ Todas las Lineas ]"
        Me.cbLinea.Properties.ShowFooter = False
        Me.cbLinea.Properties.ShowHeader = False
        Me.cbLinea.Properties.ValueMember = "idlinea"
        Me.cbLinea.Size = New System.Drawing.Size(350, 24)
        Me.cbLinea.TabIndex = 15683
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl7.Location = New System.Drawing.Point(11, 63)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(75, 17)
        Me.LabelControl7.TabIndex = 231
        Me.LabelControl7.Text = "Proveedor :"
        '
        'cboProveedorProducto
        '
        Me.cboProveedorProducto.ActivaLimpiarSinBusqueda = False
        Me.cboProveedorProducto.Agregar = False
        Me.cboProveedorProducto.CargarTodo = True
        Me.cboProveedorProducto.Codigo = Nothing
        Me.cboProveedorProducto.Descripcion = Nothing
        Me.cboProveedorProducto.Editar = False
        Me.cboProveedorProducto.Filtro = "a.tipo_persona=2"
        Me.cboProveedorProducto.Flag_Masivo = False
        Me.cboProveedorProducto.Flag_Sede_Central = False
        Me.cboProveedorProducto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedorProducto.Location = New System.Drawing.Point(76, 59)
        Me.cboProveedorProducto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboProveedorProducto.Modulo = TelviZo.BusinessEntities.General.eModulo.Ordenes
        Me.cboProveedorProducto.Mostrar_Codigo = False
        Me.cboProveedorProducto.Name = "cboProveedorProducto"
        Me.cboProveedorProducto.Siguiente_Control = True
        Me.cboProveedorProducto.Size = New System.Drawing.Size(350, 22)
        Me.cboProveedorProducto.TabIndex = 230
        Me.cboProveedorProducto.Tabla = Nothing
        Me.cboProveedorProducto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
        Me.cboProveedorProducto.VerRegistro = False
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Estado"
        Me.GridColumn47.FieldName = "estado"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 8
        '
        'ProductosOC
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1292, 465)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ProductosOC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Entrada desde OC"
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUnidadMedida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.deFechaFin2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCabeceraH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCabeceraH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalleH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalleH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.gcProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
