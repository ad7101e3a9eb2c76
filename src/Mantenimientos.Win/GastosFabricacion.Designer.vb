Imports DevExpress.XtraGrid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Partial Class GastosFabricacion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim StyleFormatCondition7 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
Dim StyleFormatCondition8 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
Me.ColCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
Me.Bar3 = New DevExpress.XtraBars.Bar()
Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
Me.txtCostoTotalDolares = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
Me.txtCostoTotalSoles = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
Me.txtCostoUnitarioEntregeadoDolares = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
Me.txtCostoUnitarioProduccionDolares = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
Me.txtCostoUnitarioEntregeadoSoles = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
Me.txtCostoUnitarioProduccionSoles = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
Me.txtUnidadesEntregadas = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
Me.txtUnidadesProduccion = New DevExpress.XtraEditors.TextEdit()
Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
Me.btnEditarConsumo = New DevExpress.XtraEditors.SimpleButton()
Me.btnAnularConsumo = New DevExpress.XtraEditors.SimpleButton()
Me.btnNuevoConsumo = New DevExpress.XtraEditors.SimpleButton()
Me.gcConsumos = New DevExpress.XtraGrid.GridControl()
Me.gvConsumos = New DevExpress.XtraGrid.Views.Grid.GridView()
Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.ColEstado = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.gcDetalleConsumo = New DevExpress.XtraGrid.GridControl()
Me.gvDetalleConsumo = New DevExpress.XtraGrid.Views.Grid.GridView()
Me.colSecuencia = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.cbUM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
Me.colCantOC = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colCantReq = New DevExpress.XtraGrid.Columns.GridColumn()
Me.ColCajas = New DevExpress.XtraGrid.Columns.GridColumn()
Me.ColBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colPU = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colTotalSoles = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colTotalDolares = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colCodigoCompra = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colPartida = New DevExpress.XtraGrid.Columns.GridColumn()
Me.cbPartida = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
Me.colCodigoBotella = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colCodigoCaja = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colPrecioPublico = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colMaquinaria = New DevExpress.XtraGrid.Columns.GridColumn()
Me.cbMaquinarias = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
Me.colCodigoBarras = New DevExpress.XtraGrid.Columns.GridColumn()
Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
Me.txtGlosaDetalle = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
Me.colCodigoDestino = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
Me.btnQuitarServicio = New DevExpress.XtraEditors.SimpleButton()
Me.gcOrden = New DevExpress.XtraGrid.GridControl()
Me.gvOrden = New DevExpress.XtraGrid.Views.Grid.GridView()
Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.btnNuevoServicio = New DevExpress.XtraEditors.SimpleButton()
Me.btnAgregarServicio = New DevExpress.XtraEditors.SimpleButton()
Me.gcDetalleOC = New DevExpress.XtraGrid.GridControl()
Me.gvDetalleOC = New DevExpress.XtraGrid.Views.Grid.GridView()
Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.RepositoryItemCheckEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.RepositoryItemCheckEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.SplitContainerControl5 = New DevExpress.XtraEditors.SplitContainerControl()
Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.RepositoryItemCheckEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.RepositoryItemCheckEdit12 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridControl7 = New DevExpress.XtraGrid.GridControl()
Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.RepositoryItemCheckEdit13 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.RepositoryItemCheckEdit14 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
Me.gcReceta = New DevExpress.XtraGrid.GridControl()
Me.gvReceta = New DevExpress.XtraGrid.Views.Grid.GridView()
Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.cbUnidad = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
Me.txtProducto = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
Me.txtNroOT = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
Me.cboProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.XtraTabControl1.SuspendLayout()
Me.XtraTabPage2.SuspendLayout()
CType(Me.txtCostoTotalDolares.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtCostoTotalSoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtCostoUnitarioEntregeadoDolares.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtCostoUnitarioProduccionDolares.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtCostoUnitarioEntregeadoSoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtCostoUnitarioProduccionSoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtUnidadesEntregadas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtUnidadesProduccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SplitContainerControl1.SuspendLayout()
CType(Me.gcConsumos, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.gvConsumos, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.gcDetalleConsumo, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.gvDetalleConsumo, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.cbUM, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.cbPartida, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.cbMaquinarias, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtGlosaDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
Me.XtraTabPage1.SuspendLayout()
CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SplitContainerControl3.SuspendLayout()
CType(Me.gcOrden, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.gvOrden, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.chkOK, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.gcDetalleOC, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.gvDetalleOC, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.XtraTabPage3.SuspendLayout()
CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SplitContainerControl4.SuspendLayout()
CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemCheckEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemCheckEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SplitContainerControl5.SuspendLayout()
CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemCheckEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemCheckEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemCheckEdit13, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.RepositoryItemCheckEdit14, System.ComponentModel.ISupportInitialize).BeginInit()
Me.XtraTabPage4.SuspendLayout()
CType(Me.gcReceta, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.gvReceta, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.cbUnidad, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtNroOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'ColCantidad
'
Me.ColCantidad.AppearanceCell.Options.UseTextOptions = True
Me.ColCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.ColCantidad.Caption = "Cant."
Me.ColCantidad.ColumnEdit = Me.txtDec
Me.ColCantidad.DisplayFormat.FormatString = "#,0.00###"
Me.ColCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.ColCantidad.FieldName = "cantidad"
Me.ColCantidad.GroupFormat.FormatString = "#,0.00###"
Me.ColCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.ColCantidad.Name = "ColCantidad"
Me.ColCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #0.0000}")})
Me.ColCantidad.Visible = True
Me.ColCantidad.VisibleIndex = 3
Me.ColCantidad.Width = 41
'
'txtDec
'
Me.txtDec.Appearance.Options.UseTextOptions = True
Me.txtDec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtDec.AutoHeight = False
Me.txtDec.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
Me.txtDec.DisplayFormat.FormatString = "#,0.00######"
Me.txtDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.txtDec.EditFormat.FormatString = "#,0.00######"
Me.txtDec.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.txtDec.Mask.EditMask = "#,0.00######"
Me.txtDec.Name = "txtDec"
'
'RepositoryItemMarqueeProgressBar1
'
Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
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
Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.beProgreso})
Me.BarManager1.MaxItemId = 8
Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
Me.BarManager1.StatusBar = Me.Bar3
'
'Bar3
'
Me.Bar3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
Me.Bar3.Appearance.Options.UseFont = True
Me.Bar3.BarName = "Status bar"
Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
Me.Bar3.DockCol = 0
Me.Bar3.DockRow = 0
Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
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
Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
Me.btnGuardar.Id = 2
Me.btnGuardar.Name = "btnGuardar"
'
'beProgreso
'
Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar2
Me.beProgreso.Id = 7
Me.beProgreso.Name = "beProgreso"
Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
Me.beProgreso.Width = 100
'
'RepositoryItemMarqueeProgressBar2
'
Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
'
'btnSalir
'
Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
Me.btnSalir.Caption = "Salir"
Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
Me.btnSalir.Id = 3
Me.btnSalir.LargeGlyph = My.Resources.Resources.next1
Me.btnSalir.Name = "btnSalir"
'
'BarAndDockingController1
'
Me.BarAndDockingController1.LookAndFeel.SkinName = "Office 2010 Black"
Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
'
'barDockControlTop
'
Me.barDockControlTop.CausesValidation = False
Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
Me.barDockControlTop.Size = New System.Drawing.Size(802, 0)
'
'barDockControlBottom
'
Me.barDockControlBottom.CausesValidation = False
Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
Me.barDockControlBottom.Location = New System.Drawing.Point(0, 443)
Me.barDockControlBottom.Size = New System.Drawing.Size(802, 33)
'
'barDockControlLeft
'
Me.barDockControlLeft.CausesValidation = False
Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
Me.barDockControlLeft.Size = New System.Drawing.Size(0, 443)
'
'barDockControlRight
'
Me.barDockControlRight.CausesValidation = False
Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
Me.barDockControlRight.Location = New System.Drawing.Point(802, 0)
Me.barDockControlRight.Size = New System.Drawing.Size(0, 443)
'
'XtraTabControl1
'
Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
Me.XtraTabControl1.Location = New System.Drawing.Point(0, 64)
Me.XtraTabControl1.LookAndFeel.SkinName = "Office 2010 Black"
Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
Me.XtraTabControl1.Name = "XtraTabControl1"
Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
Me.XtraTabControl1.Size = New System.Drawing.Size(802, 381)
Me.XtraTabControl1.TabIndex = 52
Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage4})
'
'XtraTabPage2
'
Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
Me.XtraTabPage2.Controls.Add(Me.LabelControl12)
Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
Me.XtraTabPage2.Controls.Add(Me.txtCostoTotalDolares)
Me.XtraTabPage2.Controls.Add(Me.LabelControl10)
Me.XtraTabPage2.Controls.Add(Me.txtCostoTotalSoles)
Me.XtraTabPage2.Controls.Add(Me.LabelControl6)
Me.XtraTabPage2.Controls.Add(Me.txtCostoUnitarioEntregeadoDolares)
Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
Me.XtraTabPage2.Controls.Add(Me.txtCostoUnitarioProduccionDolares)
Me.XtraTabPage2.Controls.Add(Me.LabelControl4)
Me.XtraTabPage2.Controls.Add(Me.txtCostoUnitarioEntregeadoSoles)
Me.XtraTabPage2.Controls.Add(Me.LabelControl3)
Me.XtraTabPage2.Controls.Add(Me.txtCostoUnitarioProduccionSoles)
Me.XtraTabPage2.Controls.Add(Me.LabelControl2)
Me.XtraTabPage2.Controls.Add(Me.txtUnidadesEntregadas)
Me.XtraTabPage2.Controls.Add(Me.LabelControl1)
Me.XtraTabPage2.Controls.Add(Me.txtUnidadesProduccion)
Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl1)
Me.XtraTabPage2.Name = "XtraTabPage2"
Me.XtraTabPage2.Size = New System.Drawing.Size(796, 354)
Me.XtraTabPage2.Text = "Materia Prima"
'
'LabelControl12
'
Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl12.Location = New System.Drawing.Point(35, 271)
Me.LabelControl12.Name = "LabelControl12"
Me.LabelControl12.Size = New System.Drawing.Size(177, 14)
Me.LabelControl12.TabIndex = 71
Me.LabelControl12.Text = "Total costo orden de trabajo"
'
'LabelControl11
'
Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl11.Location = New System.Drawing.Point(397, 271)
Me.LabelControl11.Name = "LabelControl11"
Me.LabelControl11.Size = New System.Drawing.Size(32, 14)
Me.LabelControl11.TabIndex = 70
Me.LabelControl11.Text = "US$ :"
'
'txtCostoTotalDolares
'
Me.txtCostoTotalDolares.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.txtCostoTotalDolares.EditValue = "0.0"
Me.txtCostoTotalDolares.Location = New System.Drawing.Point(433, 269)
Me.txtCostoTotalDolares.MenuManager = Me.BarManager1
Me.txtCostoTotalDolares.Name = "txtCostoTotalDolares"
Me.txtCostoTotalDolares.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.txtCostoTotalDolares.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.txtCostoTotalDolares.Properties.Appearance.Options.UseBackColor = True
Me.txtCostoTotalDolares.Properties.Appearance.Options.UseFont = True
Me.txtCostoTotalDolares.Properties.Appearance.Options.UseTextOptions = True
Me.txtCostoTotalDolares.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtCostoTotalDolares.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtCostoTotalDolares.Properties.Mask.EditMask = "n2"
Me.txtCostoTotalDolares.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
Me.txtCostoTotalDolares.Size = New System.Drawing.Size(91, 20)
Me.txtCostoTotalDolares.TabIndex = 69
'
'LabelControl10
'
Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl10.Location = New System.Drawing.Point(262, 272)
Me.LabelControl10.Name = "LabelControl10"
Me.LabelControl10.Size = New System.Drawing.Size(23, 14)
Me.LabelControl10.TabIndex = 68
Me.LabelControl10.Text = "S/ :"
'
'txtCostoTotalSoles
'
Me.txtCostoTotalSoles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.txtCostoTotalSoles.EditValue = "0.0"
Me.txtCostoTotalSoles.Location = New System.Drawing.Point(290, 270)
Me.txtCostoTotalSoles.MenuManager = Me.BarManager1
Me.txtCostoTotalSoles.Name = "txtCostoTotalSoles"
Me.txtCostoTotalSoles.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.txtCostoTotalSoles.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.txtCostoTotalSoles.Properties.Appearance.Options.UseBackColor = True
Me.txtCostoTotalSoles.Properties.Appearance.Options.UseFont = True
Me.txtCostoTotalSoles.Properties.Appearance.Options.UseTextOptions = True
Me.txtCostoTotalSoles.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtCostoTotalSoles.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtCostoTotalSoles.Properties.Mask.EditMask = "n2"
Me.txtCostoTotalSoles.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
Me.txtCostoTotalSoles.Size = New System.Drawing.Size(91, 20)
Me.txtCostoTotalSoles.TabIndex = 67
'
'LabelControl6
'
Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl6.Location = New System.Drawing.Point(397, 325)
Me.LabelControl6.Name = "LabelControl6"
Me.LabelControl6.Size = New System.Drawing.Size(32, 14)
Me.LabelControl6.TabIndex = 66
Me.LabelControl6.Text = "US$ :"
'
'txtCostoUnitarioEntregeadoDolares
'
Me.txtCostoUnitarioEntregeadoDolares.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.txtCostoUnitarioEntregeadoDolares.EditValue = "0.0"
Me.txtCostoUnitarioEntregeadoDolares.Location = New System.Drawing.Point(433, 322)
Me.txtCostoUnitarioEntregeadoDolares.MenuManager = Me.BarManager1
Me.txtCostoUnitarioEntregeadoDolares.Name = "txtCostoUnitarioEntregeadoDolares"
Me.txtCostoUnitarioEntregeadoDolares.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.txtCostoUnitarioEntregeadoDolares.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.txtCostoUnitarioEntregeadoDolares.Properties.Appearance.Options.UseBackColor = True
Me.txtCostoUnitarioEntregeadoDolares.Properties.Appearance.Options.UseFont = True
Me.txtCostoUnitarioEntregeadoDolares.Properties.Appearance.Options.UseTextOptions = True
Me.txtCostoUnitarioEntregeadoDolares.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtCostoUnitarioEntregeadoDolares.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtCostoUnitarioEntregeadoDolares.Properties.Mask.EditMask = "n2"
Me.txtCostoUnitarioEntregeadoDolares.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
Me.txtCostoUnitarioEntregeadoDolares.Size = New System.Drawing.Size(91, 20)
Me.txtCostoUnitarioEntregeadoDolares.TabIndex = 65
'
'LabelControl5
'
Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl5.Location = New System.Drawing.Point(397, 299)
Me.LabelControl5.Name = "LabelControl5"
Me.LabelControl5.Size = New System.Drawing.Size(32, 14)
Me.LabelControl5.TabIndex = 64
Me.LabelControl5.Text = "US$ :"
'
'txtCostoUnitarioProduccionDolares
'
Me.txtCostoUnitarioProduccionDolares.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.txtCostoUnitarioProduccionDolares.EditValue = "0.0"
Me.txtCostoUnitarioProduccionDolares.Location = New System.Drawing.Point(433, 296)
Me.txtCostoUnitarioProduccionDolares.MenuManager = Me.BarManager1
Me.txtCostoUnitarioProduccionDolares.Name = "txtCostoUnitarioProduccionDolares"
Me.txtCostoUnitarioProduccionDolares.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.txtCostoUnitarioProduccionDolares.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.txtCostoUnitarioProduccionDolares.Properties.Appearance.Options.UseBackColor = True
Me.txtCostoUnitarioProduccionDolares.Properties.Appearance.Options.UseFont = True
Me.txtCostoUnitarioProduccionDolares.Properties.Appearance.Options.UseTextOptions = True
Me.txtCostoUnitarioProduccionDolares.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtCostoUnitarioProduccionDolares.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtCostoUnitarioProduccionDolares.Properties.Mask.EditMask = "n2"
Me.txtCostoUnitarioProduccionDolares.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
Me.txtCostoUnitarioProduccionDolares.Size = New System.Drawing.Size(91, 20)
Me.txtCostoUnitarioProduccionDolares.TabIndex = 63
'
'LabelControl4
'
Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl4.Location = New System.Drawing.Point(262, 323)
Me.LabelControl4.Name = "LabelControl4"
Me.LabelControl4.Size = New System.Drawing.Size(23, 14)
Me.LabelControl4.TabIndex = 62
Me.LabelControl4.Text = "S/ :"
'
'txtCostoUnitarioEntregeadoSoles
'
Me.txtCostoUnitarioEntregeadoSoles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.txtCostoUnitarioEntregeadoSoles.EditValue = "0.0"
Me.txtCostoUnitarioEntregeadoSoles.Location = New System.Drawing.Point(290, 321)
Me.txtCostoUnitarioEntregeadoSoles.MenuManager = Me.BarManager1
Me.txtCostoUnitarioEntregeadoSoles.Name = "txtCostoUnitarioEntregeadoSoles"
Me.txtCostoUnitarioEntregeadoSoles.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.txtCostoUnitarioEntregeadoSoles.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.txtCostoUnitarioEntregeadoSoles.Properties.Appearance.Options.UseBackColor = True
Me.txtCostoUnitarioEntregeadoSoles.Properties.Appearance.Options.UseFont = True
Me.txtCostoUnitarioEntregeadoSoles.Properties.Appearance.Options.UseTextOptions = True
Me.txtCostoUnitarioEntregeadoSoles.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtCostoUnitarioEntregeadoSoles.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtCostoUnitarioEntregeadoSoles.Properties.Mask.EditMask = "n2"
Me.txtCostoUnitarioEntregeadoSoles.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
Me.txtCostoUnitarioEntregeadoSoles.Size = New System.Drawing.Size(91, 20)
Me.txtCostoUnitarioEntregeadoSoles.TabIndex = 61
'
'LabelControl3
'
Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl3.Location = New System.Drawing.Point(262, 297)
Me.LabelControl3.Name = "LabelControl3"
Me.LabelControl3.Size = New System.Drawing.Size(23, 14)
Me.LabelControl3.TabIndex = 60
Me.LabelControl3.Text = "S/ :"
'
'txtCostoUnitarioProduccionSoles
'
Me.txtCostoUnitarioProduccionSoles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.txtCostoUnitarioProduccionSoles.EditValue = "0.0"
Me.txtCostoUnitarioProduccionSoles.Location = New System.Drawing.Point(290, 295)
Me.txtCostoUnitarioProduccionSoles.MenuManager = Me.BarManager1
Me.txtCostoUnitarioProduccionSoles.Name = "txtCostoUnitarioProduccionSoles"
Me.txtCostoUnitarioProduccionSoles.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.txtCostoUnitarioProduccionSoles.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.txtCostoUnitarioProduccionSoles.Properties.Appearance.Options.UseBackColor = True
Me.txtCostoUnitarioProduccionSoles.Properties.Appearance.Options.UseFont = True
Me.txtCostoUnitarioProduccionSoles.Properties.Appearance.Options.UseTextOptions = True
Me.txtCostoUnitarioProduccionSoles.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtCostoUnitarioProduccionSoles.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtCostoUnitarioProduccionSoles.Properties.Mask.EditMask = "n2"
Me.txtCostoUnitarioProduccionSoles.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
Me.txtCostoUnitarioProduccionSoles.Size = New System.Drawing.Size(91, 20)
Me.txtCostoUnitarioProduccionSoles.TabIndex = 59
'
'LabelControl2
'
Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl2.Location = New System.Drawing.Point(16, 324)
Me.LabelControl2.Name = "LabelControl2"
Me.LabelControl2.Size = New System.Drawing.Size(136, 14)
Me.LabelControl2.TabIndex = 58
Me.LabelControl2.Text = "Unidades Entragadas :"
'
'txtUnidadesEntregadas
'
Me.txtUnidadesEntregadas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.txtUnidadesEntregadas.EditValue = "0.0"
Me.txtUnidadesEntregadas.Location = New System.Drawing.Point(155, 321)
Me.txtUnidadesEntregadas.MenuManager = Me.BarManager1
Me.txtUnidadesEntregadas.Name = "txtUnidadesEntregadas"
Me.txtUnidadesEntregadas.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
Me.txtUnidadesEntregadas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.txtUnidadesEntregadas.Properties.Appearance.Options.UseBackColor = True
Me.txtUnidadesEntregadas.Properties.Appearance.Options.UseFont = True
Me.txtUnidadesEntregadas.Properties.Appearance.Options.UseTextOptions = True
Me.txtUnidadesEntregadas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtUnidadesEntregadas.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtUnidadesEntregadas.Properties.Mask.EditMask = "n2"
Me.txtUnidadesEntregadas.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
Me.txtUnidadesEntregadas.Size = New System.Drawing.Size(91, 20)
Me.txtUnidadesEntregadas.TabIndex = 57
'
'LabelControl1
'
Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
Me.LabelControl1.Location = New System.Drawing.Point(19, 298)
Me.LabelControl1.Name = "LabelControl1"
Me.LabelControl1.Size = New System.Drawing.Size(133, 14)
Me.LabelControl1.TabIndex = 56
Me.LabelControl1.Text = "Unidades  a Producir :"
'
'txtUnidadesProduccion
'
Me.txtUnidadesProduccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.txtUnidadesProduccion.EditValue = "0.0"
Me.txtUnidadesProduccion.Location = New System.Drawing.Point(155, 295)
Me.txtUnidadesProduccion.MenuManager = Me.BarManager1
Me.txtUnidadesProduccion.Name = "txtUnidadesProduccion"
Me.txtUnidadesProduccion.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
Me.txtUnidadesProduccion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.txtUnidadesProduccion.Properties.Appearance.Options.UseBackColor = True
Me.txtUnidadesProduccion.Properties.Appearance.Options.UseFont = True
Me.txtUnidadesProduccion.Properties.Appearance.Options.UseTextOptions = True
Me.txtUnidadesProduccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.txtUnidadesProduccion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtUnidadesProduccion.Properties.Mask.EditMask = "n2"
Me.txtUnidadesProduccion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
Me.txtUnidadesProduccion.Size = New System.Drawing.Size(91, 20)
Me.txtUnidadesProduccion.TabIndex = 55
'
'SplitContainerControl1
'
Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 3)
Me.SplitContainerControl1.LookAndFeel.SkinName = "Office 2010 Blue"
Me.SplitContainerControl1.LookAndFeel.UseDefaultLookAndFeel = False
Me.SplitContainerControl1.Name = "SplitContainerControl1"
'
'SplitContainerControl1.Panel1
'
Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnEditarConsumo)
Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnAnularConsumo)
Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnNuevoConsumo)
Me.SplitContainerControl1.Panel1.Controls.Add(Me.gcConsumos)
Me.SplitContainerControl1.Panel1.Text = "Panel1"
'
'SplitContainerControl1.Panel2
'
Me.SplitContainerControl1.Panel2.Controls.Add(Me.gcDetalleConsumo)
Me.SplitContainerControl1.Panel2.Text = "Panel2"
Me.SplitContainerControl1.Size = New System.Drawing.Size(796, 257)
Me.SplitContainerControl1.SplitterPosition = 333
Me.SplitContainerControl1.TabIndex = 0
Me.SplitContainerControl1.Text = "SplitContainerControl1"
'
'btnEditarConsumo
'
Me.btnEditarConsumo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.btnEditarConsumo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
Me.btnEditarConsumo.Appearance.Options.UseFont = True
Me.btnEditarConsumo.Image = My.Resources.Resources.edit
Me.btnEditarConsumo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
Me.btnEditarConsumo.Location = New System.Drawing.Point(88, 216)
Me.btnEditarConsumo.LookAndFeel.SkinName = "Office 2010 Silver"
Me.btnEditarConsumo.LookAndFeel.UseDefaultLookAndFeel = False
Me.btnEditarConsumo.Name = "btnEditarConsumo"
Me.btnEditarConsumo.Size = New System.Drawing.Size(72, 30)
Me.btnEditarConsumo.TabIndex = 196
Me.btnEditarConsumo.Text = "Editar"
'
'btnAnularConsumo
'
Me.btnAnularConsumo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.btnAnularConsumo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
Me.btnAnularConsumo.Appearance.Options.UseFont = True
Me.btnAnularConsumo.Image = My.Resources.Resources.delete1
Me.btnAnularConsumo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
Me.btnAnularConsumo.Location = New System.Drawing.Point(166, 216)
Me.btnAnularConsumo.LookAndFeel.SkinName = "Office 2010 Silver"
Me.btnAnularConsumo.LookAndFeel.UseDefaultLookAndFeel = False
Me.btnAnularConsumo.Name = "btnAnularConsumo"
Me.btnAnularConsumo.Size = New System.Drawing.Size(81, 30)
Me.btnAnularConsumo.TabIndex = 195
Me.btnAnularConsumo.Text = "Anular"
'
'btnNuevoConsumo
'
Me.btnNuevoConsumo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.btnNuevoConsumo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
Me.btnNuevoConsumo.Appearance.Options.UseFont = True
Me.btnNuevoConsumo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
Me.btnNuevoConsumo.Location = New System.Drawing.Point(10, 216)
Me.btnNuevoConsumo.LookAndFeel.SkinName = "Office 2010 Silver"
Me.btnNuevoConsumo.LookAndFeel.UseDefaultLookAndFeel = False
Me.btnNuevoConsumo.Name = "btnNuevoConsumo"
Me.btnNuevoConsumo.Size = New System.Drawing.Size(72, 30)
Me.btnNuevoConsumo.TabIndex = 194
Me.btnNuevoConsumo.Text = "Nuevo"
'
'gcConsumos
'
Me.gcConsumos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.gcConsumos.Location = New System.Drawing.Point(3, 3)
Me.gcConsumos.LookAndFeel.SkinName = "Office 2010 Silver"
Me.gcConsumos.LookAndFeel.UseDefaultLookAndFeel = False
Me.gcConsumos.MainView = Me.gvConsumos
Me.gcConsumos.Name = "gcConsumos"
Me.gcConsumos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkFlag})
Me.gcConsumos.Size = New System.Drawing.Size(329, 207)
Me.gcConsumos.TabIndex = 2
Me.gcConsumos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvConsumos})
'
'gvConsumos
'
Me.gvConsumos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.gvConsumos.Appearance.HeaderPanel.Options.UseFont = True
Me.gvConsumos.Appearance.HeaderPanel.Options.UseTextOptions = True
Me.gvConsumos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.gvConsumos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn2, Me.GridColumn25, Me.GridColumn26, Me.ColEstado, Me.GridColumn28})
StyleFormatCondition7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
StyleFormatCondition7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
StyleFormatCondition7.Appearance.Options.UseBackColor = True
StyleFormatCondition7.Appearance.Options.UseFont = True
StyleFormatCondition7.ApplyToRow = True
StyleFormatCondition7.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
StyleFormatCondition7.Value1 = "05"
Me.gvConsumos.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition7})
Me.gvConsumos.GridControl = Me.gcConsumos
Me.gvConsumos.Name = "gvConsumos"
Me.gvConsumos.OptionsBehavior.Editable = False
Me.gvConsumos.OptionsCustomization.AllowFilter = False
Me.gvConsumos.OptionsView.ColumnAutoWidth = False
Me.gvConsumos.OptionsView.ShowAutoFilterRow = True
Me.gvConsumos.OptionsView.ShowGroupPanel = False
'
'GridColumn3
'
Me.GridColumn3.Caption = "idkardex"
Me.GridColumn3.FieldName = "idkardex"
Me.GridColumn3.Name = "GridColumn3"
'
'GridColumn2
'
Me.GridColumn2.Caption = "Documento"
Me.GridColumn2.FieldName = "documento"
Me.GridColumn2.Name = "GridColumn2"
Me.GridColumn2.Visible = True
Me.GridColumn2.VisibleIndex = 0
'
'GridColumn25
'
Me.GridColumn25.Caption = "Fecha"
Me.GridColumn25.FieldName = "fecha"
Me.GridColumn25.Name = "GridColumn25"
Me.GridColumn25.Visible = True
Me.GridColumn25.VisibleIndex = 1
'
'GridColumn26
'
Me.GridColumn26.Caption = "Glosa"
Me.GridColumn26.FieldName = "glosa"
Me.GridColumn26.Name = "GridColumn26"
Me.GridColumn26.Visible = True
Me.GridColumn26.VisibleIndex = 2
'
'ColEstado
'
Me.ColEstado.Caption = "codigo_Estado"
Me.ColEstado.FieldName = "codigo_estado"
Me.ColEstado.Name = "ColEstado"
'
'GridColumn28
'
Me.GridColumn28.Caption = "idalmacen"
Me.GridColumn28.FieldName = "idalmacen"
Me.GridColumn28.Name = "GridColumn28"
'
'chkEstado
'
Me.chkEstado.AutoHeight = False
Me.chkEstado.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.chkEstado.Name = "chkEstado"
Me.chkEstado.ValueChecked = "01"
Me.chkEstado.ValueUnchecked = "02"
'
'chkFlag
'
Me.chkFlag.AutoHeight = False
Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.chkFlag.Name = "chkFlag"
Me.chkFlag.ValueChecked = "S"
Me.chkFlag.ValueUnchecked = "N"
'
'gcDetalleConsumo
'
Me.gcDetalleConsumo.Cursor = System.Windows.Forms.Cursors.Hand
Me.gcDetalleConsumo.Dock = System.Windows.Forms.DockStyle.Fill
Me.gcDetalleConsumo.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
Me.gcDetalleConsumo.Location = New System.Drawing.Point(0, 0)
Me.gcDetalleConsumo.LookAndFeel.SkinName = "Office 2010 Black"
Me.gcDetalleConsumo.LookAndFeel.UseDefaultLookAndFeel = False
Me.gcDetalleConsumo.MainView = Me.gvDetalleConsumo
Me.gcDetalleConsumo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
Me.gcDetalleConsumo.Name = "gcDetalleConsumo"
Me.gcDetalleConsumo.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtDec, Me.cbUM, Me.cbPartida, Me.cbMaquinarias, Me.txtGlosaDetalle})
Me.gcDetalleConsumo.Size = New System.Drawing.Size(457, 257)
Me.gcDetalleConsumo.TabIndex = 12
Me.gcDetalleConsumo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalleConsumo})
'
'gvDetalleConsumo
'
Me.gvDetalleConsumo.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.gvDetalleConsumo.Appearance.FooterPanel.Options.UseFont = True
Me.gvDetalleConsumo.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.gvDetalleConsumo.Appearance.HeaderPanel.Options.UseFont = True
Me.gvDetalleConsumo.Appearance.HeaderPanel.Options.UseTextOptions = True
Me.gvDetalleConsumo.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.gvDetalleConsumo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSecuencia, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.colCantOC, Me.colCantReq, Me.ColCantidad, Me.ColCajas, Me.ColBotellas, Me.colPU, Me.colTotalSoles, Me.colTotalDolares, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn27, Me.colStock, Me.colCodigoCompra, Me.colPartida, Me.colCodigoBotella, Me.colCodigoCaja, Me.colPrecioPublico, Me.colMaquinaria, Me.colCodigoBarras, Me.colObservaciones, Me.colCodigoDestino, Me.GridColumn29})
Me.gvDetalleConsumo.FixedLineWidth = 1
Me.gvDetalleConsumo.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
StyleFormatCondition8.ApplyToRow = True
StyleFormatCondition8.Column = Me.ColCantidad
StyleFormatCondition8.Condition = DevExpress.XtraGrid.FormatConditionEnum.Greater
StyleFormatCondition8.Value1 = "1"
Me.gvDetalleConsumo.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition8})
Me.gvDetalleConsumo.GridControl = Me.gcDetalleConsumo
Me.gvDetalleConsumo.GroupCount = 1
Me.gvDetalleConsumo.GroupFormat = "{2}  {1}"
Me.gvDetalleConsumo.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
Me.gvDetalleConsumo.Name = "gvDetalleConsumo"
Me.gvDetalleConsumo.OptionsBehavior.AllowIncrementalSearch = True
Me.gvDetalleConsumo.OptionsBehavior.AutoExpandAllGroups = True
Me.gvDetalleConsumo.OptionsMenu.EnableColumnMenu = False
Me.gvDetalleConsumo.OptionsMenu.EnableFooterMenu = False
Me.gvDetalleConsumo.OptionsMenu.EnableGroupPanelMenu = False
Me.gvDetalleConsumo.OptionsNavigation.EnterMoveNextColumn = True
Me.gvDetalleConsumo.OptionsPrint.AutoWidth = False
Me.gvDetalleConsumo.OptionsPrint.PrintDetails = True
Me.gvDetalleConsumo.OptionsPrint.PrintFilterInfo = True
Me.gvDetalleConsumo.OptionsSelection.MultiSelect = True
Me.gvDetalleConsumo.OptionsView.AutoCalcPreviewLineCount = True
Me.gvDetalleConsumo.OptionsView.ColumnAutoWidth = False
Me.gvDetalleConsumo.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
Me.gvDetalleConsumo.OptionsView.ShowAutoFilterRow = True
Me.gvDetalleConsumo.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
Me.gvDetalleConsumo.OptionsView.ShowFooter = True
Me.gvDetalleConsumo.OptionsView.ShowGroupPanel = False
Me.gvDetalleConsumo.PaintStyleName = "Skin"
Me.gvDetalleConsumo.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn29, DevExpress.Data.ColumnSortOrder.Ascending)})
'
'colSecuencia
'
Me.colSecuencia.Caption = "N° Item"
Me.colSecuencia.ColumnEdit = Me.txtDec
Me.colSecuencia.DisplayFormat.FormatString = "n"
Me.colSecuencia.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colSecuencia.FieldName = "secuencia"
Me.colSecuencia.Name = "colSecuencia"
Me.colSecuencia.OptionsColumn.AllowEdit = False
Me.colSecuencia.Width = 68
'
'GridColumn4
'
Me.GridColumn4.Caption = "Código"
Me.GridColumn4.FieldName = "codigo_producto"
Me.GridColumn4.Name = "GridColumn4"
Me.GridColumn4.OptionsColumn.ReadOnly = True
Me.GridColumn4.Visible = True
Me.GridColumn4.VisibleIndex = 0
Me.GridColumn4.Width = 50
'
'GridColumn5
'
Me.GridColumn5.Caption = "Descripción"
Me.GridColumn5.FieldName = "producto"
Me.GridColumn5.Name = "GridColumn5"
Me.GridColumn5.OptionsColumn.AllowEdit = False
Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", "Total de registros: {0: #,#0}")})
Me.GridColumn5.Visible = True
Me.GridColumn5.VisibleIndex = 1
Me.GridColumn5.Width = 125
'
'GridColumn6
'
Me.GridColumn6.Caption = "U.M."
Me.GridColumn6.ColumnEdit = Me.cbUM
Me.GridColumn6.FieldName = "codigo_unimed"
Me.GridColumn6.Name = "GridColumn6"
Me.GridColumn6.OptionsColumn.AllowEdit = False
Me.GridColumn6.Visible = True
Me.GridColumn6.VisibleIndex = 2
Me.GridColumn6.Width = 36
'
'cbUM
'
Me.cbUM.AutoHeight = False
Me.cbUM.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
Me.cbUM.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
Me.cbUM.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("unidad_medida", "unidad_medida"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
Me.cbUM.DisplayMember = "abreviado"
Me.cbUM.LookAndFeel.SkinName = "Office 2010 Black"
Me.cbUM.LookAndFeel.UseWindowsXPTheme = True
Me.cbUM.Name = "cbUM"
Me.cbUM.NullText = ""
Me.cbUM.ShowFooter = False
Me.cbUM.ShowHeader = False
Me.cbUM.ShowLines = False
Me.cbUM.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
Me.cbUM.ValueMember = "codigo_unimed"
'
'colCantOC
'
Me.colCantOC.AppearanceCell.Options.UseTextOptions = True
Me.colCantOC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.colCantOC.Caption = "Cant. O.C."
Me.colCantOC.ColumnEdit = Me.txtDec
Me.colCantOC.DisplayFormat.FormatString = "n4"
Me.colCantOC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colCantOC.FieldName = "cantidad_oc"
Me.colCantOC.GroupFormat.FormatString = "n4"
Me.colCantOC.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colCantOC.Name = "colCantOC"
Me.colCantOC.OptionsColumn.AllowEdit = False
Me.colCantOC.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_oc", "{0: #,#.0000}")})
Me.colCantOC.Width = 65
'
'colCantReq
'
Me.colCantReq.AppearanceCell.Options.UseTextOptions = True
Me.colCantReq.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.colCantReq.Caption = "Cant. Req."
Me.colCantReq.ColumnEdit = Me.txtDec
Me.colCantReq.DisplayFormat.FormatString = "n4"
Me.colCantReq.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colCantReq.FieldName = "cantidad_req"
Me.colCantReq.GroupFormat.FormatString = "n4"
Me.colCantReq.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colCantReq.Name = "colCantReq"
Me.colCantReq.OptionsColumn.AllowEdit = False
Me.colCantReq.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_req", "{0: #,#.0000}")})
Me.colCantReq.Width = 69
'
'ColCajas
'
Me.ColCajas.Caption = "Cajas"
Me.ColCajas.FieldName = "cajas"
Me.ColCajas.Name = "ColCajas"
'
'ColBotellas
'
Me.ColBotellas.Caption = "Botellas"
Me.ColBotellas.FieldName = "botellas"
Me.ColBotellas.Name = "ColBotellas"
'
'colPU
'
Me.colPU.AppearanceCell.Options.UseTextOptions = True
Me.colPU.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.colPU.Caption = "P.U."
Me.colPU.ColumnEdit = Me.txtDec
Me.colPU.FieldName = "precio_unitario"
Me.colPU.Name = "colPU"
Me.colPU.OptionsColumn.AllowEdit = False
Me.colPU.Visible = True
Me.colPU.VisibleIndex = 6
Me.colPU.Width = 33
'
'colTotalSoles
'
Me.colTotalSoles.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.colTotalSoles.AppearanceCell.Options.UseBackColor = True
Me.colTotalSoles.AppearanceCell.Options.UseTextOptions = True
Me.colTotalSoles.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.colTotalSoles.Caption = "Total S/."
Me.colTotalSoles.ColumnEdit = Me.txtDec
Me.colTotalSoles.DisplayFormat.FormatString = "#,0.00######"
Me.colTotalSoles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colTotalSoles.FieldName = "costo_movimiento"
Me.colTotalSoles.Name = "colTotalSoles"
Me.colTotalSoles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "costo_movimiento", "{0: #,0.00}")})
Me.colTotalSoles.Visible = True
Me.colTotalSoles.VisibleIndex = 7
Me.colTotalSoles.Width = 41
'
'colTotalDolares
'
Me.colTotalDolares.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.colTotalDolares.AppearanceCell.Options.UseBackColor = True
Me.colTotalDolares.Caption = "Total US$"
Me.colTotalDolares.ColumnEdit = Me.txtDec
Me.colTotalDolares.DisplayFormat.FormatString = "#,0.00######"
Me.colTotalDolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colTotalDolares.FieldName = "costo_movimientod"
Me.colTotalDolares.Name = "colTotalDolares"
Me.colTotalDolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "costo_movimientod", "{0: #,0.00}")})
Me.colTotalDolares.Visible = True
Me.colTotalDolares.VisibleIndex = 8
'
'GridColumn7
'
Me.GridColumn7.Caption = "cantidad_atendida_orden_compra"
Me.GridColumn7.DisplayFormat.FormatString = "n4"
Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.GridColumn7.FieldName = "cantidad_atendida_orden_compra"
Me.GridColumn7.GroupFormat.FormatString = "n4"
Me.GridColumn7.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.GridColumn7.Name = "GridColumn7"
Me.GridColumn7.OptionsColumn.AllowEdit = False
Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_atendida_orden_compra", "{0: #,#.0000}")})
Me.GridColumn7.Width = 208
'
'GridColumn8
'
Me.GridColumn8.Caption = "idorden"
Me.GridColumn8.FieldName = "idorden"
Me.GridColumn8.Name = "GridColumn8"
Me.GridColumn8.OptionsColumn.AllowEdit = False
Me.GridColumn8.Width = 55
'
'GridColumn9
'
Me.GridColumn9.Caption = "cantidad_atendida_requerimiento"
Me.GridColumn9.DisplayFormat.FormatString = "n4"
Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.GridColumn9.FieldName = "cantidad_atendida_requerimiento"
Me.GridColumn9.GroupFormat.FormatString = "n4"
Me.GridColumn9.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.GridColumn9.Name = "GridColumn9"
Me.GridColumn9.OptionsColumn.AllowEdit = False
Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_atendida_requerimiento", "{0: #,#.0000}")})
Me.GridColumn9.Width = 206
'
'GridColumn27
'
Me.GridColumn27.Caption = "idrequerimiento"
Me.GridColumn27.FieldName = "idrequerimiento"
Me.GridColumn27.Name = "GridColumn27"
Me.GridColumn27.OptionsColumn.AllowEdit = False
Me.GridColumn27.Width = 103
'
'colStock
'
Me.colStock.AppearanceCell.Options.UseTextOptions = True
Me.colStock.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
Me.colStock.Caption = "Stock"
Me.colStock.ColumnEdit = Me.txtDec
Me.colStock.DisplayFormat.FormatString = "n4"
Me.colStock.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colStock.FieldName = "stock_fecha"
Me.colStock.GroupFormat.FormatString = "n4"
Me.colStock.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.colStock.Name = "colStock"
Me.colStock.OptionsColumn.AllowEdit = False
Me.colStock.OptionsFilter.AllowFilter = False
Me.colStock.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "stock_fecha", "{0: #,0.0000}")})
Me.colStock.Visible = True
Me.colStock.VisibleIndex = 5
Me.colStock.Width = 44
'
'colCodigoCompra
'
Me.colCodigoCompra.Caption = "Cod. Compra"
Me.colCodigoCompra.FieldName = "codigo_compra"
Me.colCodigoCompra.Name = "colCodigoCompra"
Me.colCodigoCompra.OptionsColumn.AllowEdit = False
Me.colCodigoCompra.Width = 83
'
'colPartida
'
Me.colPartida.Caption = "Partida"
Me.colPartida.ColumnEdit = Me.cbPartida
Me.colPartida.FieldName = "partida"
Me.colPartida.Name = "colPartida"
Me.colPartida.Width = 53
'
'cbPartida
'
Me.cbPartida.AutoHeight = False
Me.cbPartida.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
Me.cbPartida.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
Me.cbPartida.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("partida", "partida", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
Me.cbPartida.DisplayMember = "descripcion"
Me.cbPartida.Name = "cbPartida"
Me.cbPartida.NullText = ""
Me.cbPartida.ShowFooter = False
Me.cbPartida.ShowHeader = False
Me.cbPartida.ShowLines = False
Me.cbPartida.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
Me.cbPartida.ValueMember = "partida"
'
'colCodigoBotella
'
Me.colCodigoBotella.Caption = "Codigo Botella"
Me.colCodigoBotella.FieldName = "codigo_botella"
Me.colCodigoBotella.Name = "colCodigoBotella"
Me.colCodigoBotella.OptionsColumn.AllowEdit = False
'
'colCodigoCaja
'
Me.colCodigoCaja.Caption = "Codigo Caja"
Me.colCodigoCaja.FieldName = "codigo_caja"
Me.colCodigoCaja.Name = "colCodigoCaja"
Me.colCodigoCaja.OptionsColumn.AllowEdit = False
'
'colPrecioPublico
'
Me.colPrecioPublico.Caption = "Precio Publico"
Me.colPrecioPublico.FieldName = "precio_venta"
Me.colPrecioPublico.Name = "colPrecioPublico"
Me.colPrecioPublico.OptionsColumn.AllowEdit = False
'
'colMaquinaria
'
Me.colMaquinaria.Caption = "Maquinaria"
Me.colMaquinaria.ColumnEdit = Me.cbMaquinarias
Me.colMaquinaria.FieldName = "idmaquinaria"
Me.colMaquinaria.Name = "colMaquinaria"
'
'cbMaquinarias
'
Me.cbMaquinarias.AutoHeight = False
Me.cbMaquinarias.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
Me.cbMaquinarias.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmaquinaria", "idmaquinaria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("maquinaria", "Maquinaria")})
Me.cbMaquinarias.DisplayMember = "maquinaria"
Me.cbMaquinarias.Name = "cbMaquinarias"
Me.cbMaquinarias.NullText = ""
Me.cbMaquinarias.ShowFooter = False
Me.cbMaquinarias.ShowHeader = False
Me.cbMaquinarias.ShowLines = False
Me.cbMaquinarias.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
Me.cbMaquinarias.ValueMember = "idmaquinaria"
'
'colCodigoBarras
'
Me.colCodigoBarras.Caption = "Código Barras"
Me.colCodigoBarras.FieldName = "codigo_barras"
Me.colCodigoBarras.Name = "colCodigoBarras"
Me.colCodigoBarras.OptionsColumn.AllowEdit = False
'
'colObservaciones
'
Me.colObservaciones.Caption = "Observación"
Me.colObservaciones.ColumnEdit = Me.txtGlosaDetalle
Me.colObservaciones.FieldName = "glosa_detalle"
Me.colObservaciones.Name = "colObservaciones"
Me.colObservaciones.Visible = True
Me.colObservaciones.VisibleIndex = 4
'
'txtGlosaDetalle
'
Me.txtGlosaDetalle.AutoHeight = False
Me.txtGlosaDetalle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtGlosaDetalle.Name = "txtGlosaDetalle"
'
'colCodigoDestino
'
Me.colCodigoDestino.Caption = "Código Destino"
Me.colCodigoDestino.FieldName = "codigo_producto_conversion"
Me.colCodigoDestino.Name = "colCodigoDestino"
'
'GridColumn29
'
Me.GridColumn29.Caption = "Documento"
Me.GridColumn29.FieldName = "documento"
Me.GridColumn29.Name = "GridColumn29"
Me.GridColumn29.Visible = True
Me.GridColumn29.VisibleIndex = 9
'
'XtraTabPage1
'
Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl3)
Me.XtraTabPage1.Name = "XtraTabPage1"
Me.XtraTabPage1.Size = New System.Drawing.Size(796, 354)
Me.XtraTabPage1.Text = "Servicios de Proveedor"
'
'SplitContainerControl3
'
Me.SplitContainerControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.SplitContainerControl3.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
Me.SplitContainerControl3.Horizontal = False
Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 5)
Me.SplitContainerControl3.LookAndFeel.SkinName = "Office 2010 Blue"
Me.SplitContainerControl3.LookAndFeel.UseDefaultLookAndFeel = False
Me.SplitContainerControl3.Name = "SplitContainerControl3"
'
'SplitContainerControl3.Panel1
'
Me.SplitContainerControl3.Panel1.Controls.Add(Me.btnQuitarServicio)
Me.SplitContainerControl3.Panel1.Controls.Add(Me.gcOrden)
Me.SplitContainerControl3.Panel1.Controls.Add(Me.btnNuevoServicio)
Me.SplitContainerControl3.Panel1.Controls.Add(Me.btnAgregarServicio)
Me.SplitContainerControl3.Panel1.Text = "Panel1"
'
'SplitContainerControl3.Panel2
'
Me.SplitContainerControl3.Panel2.Controls.Add(Me.gcDetalleOC)
Me.SplitContainerControl3.Panel2.Text = "Panel2"
Me.SplitContainerControl3.Size = New System.Drawing.Size(789, 349)
Me.SplitContainerControl3.SplitterPosition = 177
Me.SplitContainerControl3.TabIndex = 1
Me.SplitContainerControl3.Text = "SplitContainerControl3"
'
'btnQuitarServicio
'
Me.btnQuitarServicio.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
Me.btnQuitarServicio.Appearance.Options.UseFont = True
Me.btnQuitarServicio.Appearance.Options.UseTextOptions = True
Me.btnQuitarServicio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
Me.btnQuitarServicio.Image = My.Resources.Resources.delete1
Me.btnQuitarServicio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
Me.btnQuitarServicio.Location = New System.Drawing.Point(11, 97)
Me.btnQuitarServicio.LookAndFeel.SkinName = "Office 2010 Silver"
Me.btnQuitarServicio.LookAndFeel.UseDefaultLookAndFeel = False
Me.btnQuitarServicio.Name = "btnQuitarServicio"
Me.btnQuitarServicio.Size = New System.Drawing.Size(86, 41)
Me.btnQuitarServicio.TabIndex = 200
Me.btnQuitarServicio.Text = "Quitar Servicio"
'
'gcOrden
'
Me.gcOrden.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.gcOrden.Location = New System.Drawing.Point(103, 3)
Me.gcOrden.LookAndFeel.SkinName = "Office 2010 Blue"
Me.gcOrden.LookAndFeel.UseDefaultLookAndFeel = False
Me.gcOrden.MainView = Me.gvOrden
Me.gcOrden.MenuManager = Me.BarManager1
Me.gcOrden.Name = "gcOrden"
Me.gcOrden.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK})
Me.gcOrden.Size = New System.Drawing.Size(686, 174)
Me.gcOrden.TabIndex = 199
Me.gcOrden.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOrden})
'
'gvOrden
'
Me.gvOrden.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.gvOrden.Appearance.HeaderPanel.Options.UseFont = True
Me.gvOrden.Appearance.HeaderPanel.Options.UseTextOptions = True
Me.gvOrden.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.gvOrden.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn43})
Me.gvOrden.GridControl = Me.gcOrden
Me.gvOrden.Name = "gvOrden"
Me.gvOrden.OptionsBehavior.Editable = False
Me.gvOrden.OptionsView.ColumnAutoWidth = False
Me.gvOrden.OptionsView.ShowGroupPanel = False
'
'GridColumn11
'
Me.GridColumn11.Caption = "Tipo Doc."
Me.GridColumn11.FieldName = "tipo_documento"
Me.GridColumn11.Name = "GridColumn11"
Me.GridColumn11.OptionsColumn.AllowEdit = False
Me.GridColumn11.Visible = True
Me.GridColumn11.VisibleIndex = 0
'
'GridColumn12
'
Me.GridColumn12.Caption = "Nro Orden"
Me.GridColumn12.FieldName = "documento"
Me.GridColumn12.Name = "GridColumn12"
Me.GridColumn12.OptionsColumn.AllowEdit = False
Me.GridColumn12.Visible = True
Me.GridColumn12.VisibleIndex = 1
'
'GridColumn30
'
Me.GridColumn30.Caption = "Fecha Emisión"
Me.GridColumn30.DisplayFormat.FormatString = "d"
Me.GridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
Me.GridColumn30.FieldName = "fecha_emision"
Me.GridColumn30.Name = "GridColumn30"
Me.GridColumn30.OptionsColumn.AllowEdit = False
Me.GridColumn30.Visible = True
Me.GridColumn30.VisibleIndex = 2
'
'GridColumn31
'
Me.GridColumn31.Caption = "Proveedor"
Me.GridColumn31.FieldName = "persona"
Me.GridColumn31.Name = "GridColumn31"
Me.GridColumn31.OptionsColumn.AllowEdit = False
Me.GridColumn31.Visible = True
Me.GridColumn31.VisibleIndex = 3
'
'GridColumn32
'
Me.GridColumn32.Caption = "Moneda"
Me.GridColumn32.FieldName = "moneda"
Me.GridColumn32.Name = "GridColumn32"
Me.GridColumn32.OptionsColumn.AllowEdit = False
Me.GridColumn32.Visible = True
Me.GridColumn32.VisibleIndex = 4
'
'GridColumn33
'
Me.GridColumn33.Caption = "Importe Total S/."
Me.GridColumn33.DisplayFormat.FormatString = "#,0.00"
Me.GridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.GridColumn33.FieldName = "importe_soles"
Me.GridColumn33.Name = "GridColumn33"
Me.GridColumn33.OptionsColumn.AllowEdit = False
Me.GridColumn33.Visible = True
Me.GridColumn33.VisibleIndex = 5
'
'GridColumn34
'
Me.GridColumn34.Caption = "Importe Total US$"
Me.GridColumn34.DisplayFormat.FormatString = "#,0.00"
Me.GridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.GridColumn34.FieldName = "importe_dolares"
Me.GridColumn34.Name = "GridColumn34"
Me.GridColumn34.Visible = True
Me.GridColumn34.VisibleIndex = 6
'
'GridColumn43
'
Me.GridColumn43.Caption = "Glosa"
Me.GridColumn43.FieldName = "observacion"
Me.GridColumn43.Name = "GridColumn43"
Me.GridColumn43.Visible = True
Me.GridColumn43.VisibleIndex = 7
'
'chkOK
'
Me.chkOK.AutoHeight = False
Me.chkOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.chkOK.Name = "chkOK"
'
'btnNuevoServicio
'
Me.btnNuevoServicio.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
Me.btnNuevoServicio.Appearance.Options.UseFont = True
Me.btnNuevoServicio.Appearance.Options.UseTextOptions = True
Me.btnNuevoServicio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
Me.btnNuevoServicio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
Me.btnNuevoServicio.Location = New System.Drawing.Point(11, 50)
Me.btnNuevoServicio.LookAndFeel.SkinName = "Office 2010 Silver"
Me.btnNuevoServicio.LookAndFeel.UseDefaultLookAndFeel = False
Me.btnNuevoServicio.Name = "btnNuevoServicio"
Me.btnNuevoServicio.Size = New System.Drawing.Size(86, 41)
Me.btnNuevoServicio.TabIndex = 198
Me.btnNuevoServicio.Text = "Nuevo Servicio"
'
'btnAgregarServicio
'
Me.btnAgregarServicio.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
Me.btnAgregarServicio.Appearance.Options.UseFont = True
Me.btnAgregarServicio.Appearance.Options.UseTextOptions = True
Me.btnAgregarServicio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
Me.btnAgregarServicio.Image = My.Resources.Resources.edit
Me.btnAgregarServicio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
Me.btnAgregarServicio.Location = New System.Drawing.Point(11, 3)
Me.btnAgregarServicio.LookAndFeel.SkinName = "Office 2010 Silver"
Me.btnAgregarServicio.LookAndFeel.UseDefaultLookAndFeel = False
Me.btnAgregarServicio.Name = "btnAgregarServicio"
Me.btnAgregarServicio.Size = New System.Drawing.Size(86, 41)
Me.btnAgregarServicio.TabIndex = 197
Me.btnAgregarServicio.Text = "Agregar Servicio"
'
'gcDetalleOC
'
Me.gcDetalleOC.Dock = System.Windows.Forms.DockStyle.Fill
Me.gcDetalleOC.Location = New System.Drawing.Point(0, 0)
Me.gcDetalleOC.MainView = Me.gvDetalleOC
Me.gcDetalleOC.MenuManager = Me.BarManager1
Me.gcDetalleOC.Name = "gcDetalleOC"
Me.gcDetalleOC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
Me.gcDetalleOC.Size = New System.Drawing.Size(789, 166)
Me.gcDetalleOC.TabIndex = 1
Me.gcDetalleOC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalleOC})
'
'gvDetalleOC
'
Me.gvDetalleOC.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.gvDetalleOC.Appearance.HeaderPanel.Options.UseFont = True
Me.gvDetalleOC.Appearance.HeaderPanel.Options.UseTextOptions = True
Me.gvDetalleOC.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.gvDetalleOC.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn44, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48})
Me.gvDetalleOC.GridControl = Me.gcDetalleOC
Me.gvDetalleOC.Name = "gvDetalleOC"
Me.gvDetalleOC.OptionsView.ColumnAutoWidth = False
Me.gvDetalleOC.OptionsView.ShowGroupPanel = False
'
'GridColumn13
'
Me.GridColumn13.Caption = "Código"
Me.GridColumn13.FieldName = "codigo_producto"
Me.GridColumn13.Name = "GridColumn13"
Me.GridColumn13.Visible = True
Me.GridColumn13.VisibleIndex = 0
'
'GridColumn14
'
Me.GridColumn14.Caption = "Descripción"
Me.GridColumn14.FieldName = "producto"
Me.GridColumn14.Name = "GridColumn14"
Me.GridColumn14.Visible = True
Me.GridColumn14.VisibleIndex = 1
'
'GridColumn15
'
Me.GridColumn15.Caption = "U.M."
Me.GridColumn15.ColumnEdit = Me.RepositoryItemLookUpEdit1
Me.GridColumn15.FieldName = "codigo_unimed"
Me.GridColumn15.Name = "GridColumn15"
Me.GridColumn15.Visible = True
Me.GridColumn15.VisibleIndex = 2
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
'GridColumn44
'
Me.GridColumn44.Caption = "Cantidad"
Me.GridColumn44.FieldName = "cantidad"
Me.GridColumn44.Name = "GridColumn44"
Me.GridColumn44.Visible = True
Me.GridColumn44.VisibleIndex = 3
'
'GridColumn46
'
Me.GridColumn46.Caption = "P.U."
Me.GridColumn46.DisplayFormat.FormatString = "#,0.00######"
Me.GridColumn46.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
Me.GridColumn46.FieldName = "precio_unitario"
Me.GridColumn46.Name = "GridColumn46"
Me.GridColumn46.Visible = True
Me.GridColumn46.VisibleIndex = 5
'
'GridColumn47
'
Me.GridColumn47.Caption = "% Dscto"
Me.GridColumn47.FieldName = "porc_descuento"
Me.GridColumn47.Name = "GridColumn47"
Me.GridColumn47.Visible = True
Me.GridColumn47.VisibleIndex = 6
'
'GridColumn48
'
Me.GridColumn48.Caption = "Total"
Me.GridColumn48.FieldName = "importe_total"
Me.GridColumn48.Name = "GridColumn48"
Me.GridColumn48.Visible = True
Me.GridColumn48.VisibleIndex = 7
'
'XtraTabPage3
'
Me.XtraTabPage3.Controls.Add(Me.SplitContainerControl4)
Me.XtraTabPage3.Name = "XtraTabPage3"
Me.XtraTabPage3.Size = New System.Drawing.Size(796, 354)
Me.XtraTabPage3.Text = "Devoluciones"
'
'SplitContainerControl4
'
Me.SplitContainerControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.SplitContainerControl4.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 3)
Me.SplitContainerControl4.LookAndFeel.SkinName = "Office 2010 Blue"
Me.SplitContainerControl4.LookAndFeel.UseDefaultLookAndFeel = False
Me.SplitContainerControl4.Name = "SplitContainerControl4"
'
'SplitContainerControl4.Panel1
'
Me.SplitContainerControl4.Panel1.Controls.Add(Me.GridControl5)
Me.SplitContainerControl4.Panel1.Text = "Panel1"
'
'SplitContainerControl4.Panel2
'
Me.SplitContainerControl4.Panel2.Controls.Add(Me.SplitContainerControl5)
Me.SplitContainerControl4.Panel2.Text = "Panel2"
Me.SplitContainerControl4.Size = New System.Drawing.Size(793, 287)
Me.SplitContainerControl4.SplitterPosition = 380
Me.SplitContainerControl4.TabIndex = 1
Me.SplitContainerControl4.Text = "SplitContainerControl4"
'
'GridControl5
'
Me.GridControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.GridControl5.Location = New System.Drawing.Point(3, 0)
Me.GridControl5.LookAndFeel.SkinName = "Office 2010 Blue"
Me.GridControl5.LookAndFeel.UseDefaultLookAndFeel = False
Me.GridControl5.MainView = Me.GridView5
Me.GridControl5.Name = "GridControl5"
Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit9, Me.RepositoryItemCheckEdit10})
Me.GridControl5.Size = New System.Drawing.Size(377, 232)
Me.GridControl5.TabIndex = 2
Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
'
'GridView5
'
Me.GridView5.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.GridView5.Appearance.HeaderPanel.Options.UseFont = True
Me.GridView5.Appearance.HeaderPanel.Options.UseTextOptions = True
Me.GridView5.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
Me.GridView5.GridControl = Me.GridControl5
Me.GridView5.Name = "GridView5"
Me.GridView5.OptionsBehavior.Editable = False
Me.GridView5.OptionsCustomization.AllowFilter = False
Me.GridView5.OptionsView.ColumnAutoWidth = False
Me.GridView5.OptionsView.ShowAutoFilterRow = True
Me.GridView5.OptionsView.ShowGroupPanel = False
'
'GridColumn16
'
Me.GridColumn16.Caption = "Activo"
Me.GridColumn16.ColumnEdit = Me.RepositoryItemCheckEdit9
Me.GridColumn16.FieldName = "CODIGO_ESTADO"
Me.GridColumn16.Name = "GridColumn16"
Me.GridColumn16.Visible = True
Me.GridColumn16.VisibleIndex = 0
'
'RepositoryItemCheckEdit9
'
Me.RepositoryItemCheckEdit9.AutoHeight = False
Me.RepositoryItemCheckEdit9.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.RepositoryItemCheckEdit9.Name = "RepositoryItemCheckEdit9"
Me.RepositoryItemCheckEdit9.ValueChecked = "01"
Me.RepositoryItemCheckEdit9.ValueUnchecked = "02"
'
'GridColumn17
'
Me.GridColumn17.Caption = "GridColumn2"
Me.GridColumn17.ColumnEdit = Me.RepositoryItemCheckEdit10
Me.GridColumn17.Name = "GridColumn17"
Me.GridColumn17.Visible = True
Me.GridColumn17.VisibleIndex = 1
'
'RepositoryItemCheckEdit10
'
Me.RepositoryItemCheckEdit10.AutoHeight = False
Me.RepositoryItemCheckEdit10.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.RepositoryItemCheckEdit10.Name = "RepositoryItemCheckEdit10"
Me.RepositoryItemCheckEdit10.ValueChecked = "S"
Me.RepositoryItemCheckEdit10.ValueUnchecked = "N"
'
'GridColumn18
'
Me.GridColumn18.Caption = "id"
Me.GridColumn18.Name = "GridColumn18"
'
'SplitContainerControl5
'
Me.SplitContainerControl5.Dock = System.Windows.Forms.DockStyle.Fill
Me.SplitContainerControl5.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
Me.SplitContainerControl5.Horizontal = False
Me.SplitContainerControl5.Location = New System.Drawing.Point(0, 0)
Me.SplitContainerControl5.LookAndFeel.SkinName = "Office 2010 Blue"
Me.SplitContainerControl5.LookAndFeel.UseDefaultLookAndFeel = False
Me.SplitContainerControl5.Name = "SplitContainerControl5"
'
'SplitContainerControl5.Panel1
'
Me.SplitContainerControl5.Panel1.Controls.Add(Me.GridControl6)
Me.SplitContainerControl5.Panel1.Text = "Panel1"
'
'SplitContainerControl5.Panel2
'
Me.SplitContainerControl5.Panel2.Controls.Add(Me.GridControl7)
Me.SplitContainerControl5.Panel2.Text = "Panel2"
Me.SplitContainerControl5.Size = New System.Drawing.Size(407, 287)
Me.SplitContainerControl5.SplitterPosition = 144
Me.SplitContainerControl5.TabIndex = 0
Me.SplitContainerControl5.Text = "SplitContainerControl5"
'
'GridControl6
'
Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
Me.GridControl6.Location = New System.Drawing.Point(0, 0)
Me.GridControl6.LookAndFeel.SkinName = "Office 2010 Blue"
Me.GridControl6.LookAndFeel.UseDefaultLookAndFeel = False
Me.GridControl6.MainView = Me.GridView6
Me.GridControl6.Name = "GridControl6"
Me.GridControl6.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit11, Me.RepositoryItemCheckEdit12})
Me.GridControl6.Size = New System.Drawing.Size(407, 144)
Me.GridControl6.TabIndex = 3
Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
'
'GridView6
'
Me.GridView6.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.GridView6.Appearance.HeaderPanel.Options.UseFont = True
Me.GridView6.Appearance.HeaderPanel.Options.UseTextOptions = True
Me.GridView6.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn20, Me.GridColumn21})
Me.GridView6.GridControl = Me.GridControl6
Me.GridView6.Name = "GridView6"
Me.GridView6.OptionsBehavior.Editable = False
Me.GridView6.OptionsCustomization.AllowFilter = False
Me.GridView6.OptionsView.ColumnAutoWidth = False
Me.GridView6.OptionsView.ShowAutoFilterRow = True
Me.GridView6.OptionsView.ShowGroupPanel = False
'
'GridColumn19
'
Me.GridColumn19.Caption = "Activo"
Me.GridColumn19.ColumnEdit = Me.RepositoryItemCheckEdit11
Me.GridColumn19.FieldName = "CODIGO_ESTADO"
Me.GridColumn19.Name = "GridColumn19"
Me.GridColumn19.Visible = True
Me.GridColumn19.VisibleIndex = 0
'
'RepositoryItemCheckEdit11
'
Me.RepositoryItemCheckEdit11.AutoHeight = False
Me.RepositoryItemCheckEdit11.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.RepositoryItemCheckEdit11.Name = "RepositoryItemCheckEdit11"
Me.RepositoryItemCheckEdit11.ValueChecked = "01"
Me.RepositoryItemCheckEdit11.ValueUnchecked = "02"
'
'GridColumn20
'
Me.GridColumn20.Caption = "GridColumn2"
Me.GridColumn20.ColumnEdit = Me.RepositoryItemCheckEdit12
Me.GridColumn20.Name = "GridColumn20"
Me.GridColumn20.Visible = True
Me.GridColumn20.VisibleIndex = 1
'
'RepositoryItemCheckEdit12
'
Me.RepositoryItemCheckEdit12.AutoHeight = False
Me.RepositoryItemCheckEdit12.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.RepositoryItemCheckEdit12.Name = "RepositoryItemCheckEdit12"
Me.RepositoryItemCheckEdit12.ValueChecked = "S"
Me.RepositoryItemCheckEdit12.ValueUnchecked = "N"
'
'GridColumn21
'
Me.GridColumn21.Caption = "id"
Me.GridColumn21.Name = "GridColumn21"
'
'GridControl7
'
Me.GridControl7.Dock = System.Windows.Forms.DockStyle.Fill
Me.GridControl7.Location = New System.Drawing.Point(0, 0)
Me.GridControl7.LookAndFeel.SkinName = "Office 2010 Blue"
Me.GridControl7.LookAndFeel.UseDefaultLookAndFeel = False
Me.GridControl7.MainView = Me.GridView7
Me.GridControl7.Name = "GridControl7"
Me.GridControl7.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit13, Me.RepositoryItemCheckEdit14})
Me.GridControl7.Size = New System.Drawing.Size(407, 137)
Me.GridControl7.TabIndex = 3
Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
'
'GridView7
'
Me.GridView7.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.GridView7.Appearance.HeaderPanel.Options.UseFont = True
Me.GridView7.Appearance.HeaderPanel.Options.UseTextOptions = True
Me.GridView7.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn22, Me.GridColumn23, Me.GridColumn24})
Me.GridView7.GridControl = Me.GridControl7
Me.GridView7.Name = "GridView7"
Me.GridView7.OptionsBehavior.Editable = False
Me.GridView7.OptionsCustomization.AllowFilter = False
Me.GridView7.OptionsView.ColumnAutoWidth = False
Me.GridView7.OptionsView.ShowAutoFilterRow = True
Me.GridView7.OptionsView.ShowGroupPanel = False
'
'GridColumn22
'
Me.GridColumn22.Caption = "Activo"
Me.GridColumn22.ColumnEdit = Me.RepositoryItemCheckEdit13
Me.GridColumn22.FieldName = "CODIGO_ESTADO"
Me.GridColumn22.Name = "GridColumn22"
Me.GridColumn22.Visible = True
Me.GridColumn22.VisibleIndex = 0
'
'RepositoryItemCheckEdit13
'
Me.RepositoryItemCheckEdit13.AutoHeight = False
Me.RepositoryItemCheckEdit13.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.RepositoryItemCheckEdit13.Name = "RepositoryItemCheckEdit13"
Me.RepositoryItemCheckEdit13.ValueChecked = "01"
Me.RepositoryItemCheckEdit13.ValueUnchecked = "02"
'
'GridColumn23
'
Me.GridColumn23.Caption = "GridColumn2"
Me.GridColumn23.ColumnEdit = Me.RepositoryItemCheckEdit14
Me.GridColumn23.Name = "GridColumn23"
Me.GridColumn23.Visible = True
Me.GridColumn23.VisibleIndex = 1
'
'RepositoryItemCheckEdit14
'
Me.RepositoryItemCheckEdit14.AutoHeight = False
Me.RepositoryItemCheckEdit14.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.RepositoryItemCheckEdit14.Name = "RepositoryItemCheckEdit14"
Me.RepositoryItemCheckEdit14.ValueChecked = "S"
Me.RepositoryItemCheckEdit14.ValueUnchecked = "N"
'
'GridColumn24
'
Me.GridColumn24.Caption = "id"
Me.GridColumn24.Name = "GridColumn24"
'
'XtraTabPage4
'
Me.XtraTabPage4.Controls.Add(Me.gcReceta)
Me.XtraTabPage4.Name = "XtraTabPage4"
Me.XtraTabPage4.Size = New System.Drawing.Size(796, 354)
Me.XtraTabPage4.Text = "Receta de Insumos"
'
'gcReceta
'
Me.gcReceta.Location = New System.Drawing.Point(11, 9)
Me.gcReceta.MainView = Me.gvReceta
Me.gcReceta.MenuManager = Me.BarManager1
Me.gcReceta.Name = "gcReceta"
Me.gcReceta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbUnidad})
Me.gcReceta.Size = New System.Drawing.Size(778, 342)
Me.gcReceta.TabIndex = 349
Me.gcReceta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReceta})
'
'gvReceta
'
Me.gvReceta.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
Me.gvReceta.Appearance.HeaderPanel.Options.UseFont = True
Me.gvReceta.Appearance.HeaderPanel.Options.UseTextOptions = True
Me.gvReceta.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
Me.gvReceta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42})
Me.gvReceta.GridControl = Me.gcReceta
Me.gvReceta.Name = "gvReceta"
Me.gvReceta.OptionsBehavior.Editable = False
Me.gvReceta.OptionsView.ColumnAutoWidth = False
Me.gvReceta.OptionsView.ShowGroupPanel = False
'
'GridColumn10
'
Me.GridColumn10.Caption = "idproducto"
Me.GridColumn10.FieldName = "idproducto"
Me.GridColumn10.Name = "GridColumn10"
'
'GridColumn35
'
Me.GridColumn35.Caption = "Cantidad"
Me.GridColumn35.FieldName = "cantidad"
Me.GridColumn35.Name = "GridColumn35"
Me.GridColumn35.Visible = True
Me.GridColumn35.VisibleIndex = 1
'
'GridColumn36
'
Me.GridColumn36.Caption = "Código"
Me.GridColumn36.FieldName = "codigo_producto"
Me.GridColumn36.Name = "GridColumn36"
Me.GridColumn36.Visible = True
Me.GridColumn36.VisibleIndex = 0
'
'GridColumn37
'
Me.GridColumn37.Caption = "U.M."
Me.GridColumn37.ColumnEdit = Me.cbUnidad
Me.GridColumn37.FieldName = "codigo_unimed"
Me.GridColumn37.Name = "GridColumn37"
Me.GridColumn37.Visible = True
Me.GridColumn37.VisibleIndex = 2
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
'GridColumn38
'
Me.GridColumn38.Caption = "Descripción"
Me.GridColumn38.FieldName = "producto"
Me.GridColumn38.Name = "GridColumn38"
Me.GridColumn38.Visible = True
Me.GridColumn38.VisibleIndex = 3
'
'GridColumn39
'
Me.GridColumn39.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.GridColumn39.AppearanceCell.Options.UseBackColor = True
Me.GridColumn39.Caption = "Costo Unt. S/."
Me.GridColumn39.Name = "GridColumn39"
Me.GridColumn39.Visible = True
Me.GridColumn39.VisibleIndex = 4
'
'GridColumn40
'
Me.GridColumn40.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.GridColumn40.AppearanceCell.Options.UseBackColor = True
Me.GridColumn40.Caption = "Costo Unt. US$"
Me.GridColumn40.Name = "GridColumn40"
Me.GridColumn40.Visible = True
Me.GridColumn40.VisibleIndex = 5
'
'GridColumn41
'
Me.GridColumn41.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.GridColumn41.AppearanceCell.Options.UseBackColor = True
Me.GridColumn41.Caption = "Costo Total S/."
Me.GridColumn41.Name = "GridColumn41"
Me.GridColumn41.Visible = True
Me.GridColumn41.VisibleIndex = 6
'
'GridColumn42
'
Me.GridColumn42.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.GridColumn42.AppearanceCell.Options.UseBackColor = True
Me.GridColumn42.Caption = "Costo Total US$"
Me.GridColumn42.Name = "GridColumn42"
Me.GridColumn42.Visible = True
Me.GridColumn42.VisibleIndex = 7
'
'LabelControl7
'
Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
Me.LabelControl7.Location = New System.Drawing.Point(26, 41)
Me.LabelControl7.Name = "LabelControl7"
Me.LabelControl7.Size = New System.Drawing.Size(58, 14)
Me.LabelControl7.TabIndex = 56
Me.LabelControl7.Text = "Producto :"
'
'txtProducto
'
Me.txtProducto.Location = New System.Drawing.Point(89, 38)
Me.txtProducto.MenuManager = Me.BarManager1
Me.txtProducto.Name = "txtProducto"
Me.txtProducto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtProducto.Size = New System.Drawing.Size(568, 20)
Me.txtProducto.TabIndex = 55
'
'LabelControl8
'
Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
Me.LabelControl8.Location = New System.Drawing.Point(36, 14)
Me.LabelControl8.Name = "LabelControl8"
Me.LabelControl8.Size = New System.Drawing.Size(48, 14)
Me.LabelControl8.TabIndex = 54
Me.LabelControl8.Text = "Nro OT :"
'
'txtNroOT
'
Me.txtNroOT.Location = New System.Drawing.Point(89, 12)
Me.txtNroOT.MenuManager = Me.BarManager1
Me.txtNroOT.Name = "txtNroOT"
Me.txtNroOT.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtNroOT.Size = New System.Drawing.Size(91, 20)
Me.txtNroOT.TabIndex = 53
'
'LabelControl9
'
Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
Me.LabelControl9.Location = New System.Drawing.Point(187, 15)
Me.LabelControl9.Name = "LabelControl9"
Me.LabelControl9.Size = New System.Drawing.Size(64, 14)
Me.LabelControl9.TabIndex = 58
Me.LabelControl9.Text = "Proveedor :"
'
'cboProveedor
'
Me.cboProveedor.Agregar = False
Me.cboProveedor.CargarTodo = True
Me.cboProveedor.Codigo = Nothing
Me.cboProveedor.Descripcion = Nothing
Me.cboProveedor.Editar = False
Me.cboProveedor.Filtro = "a.tipo_persona=2"
Me.cboProveedor.Flag_Masivo = False
Me.cboProveedor.Flag_Sede_Central = False
Me.cboProveedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
Me.cboProveedor.Location = New System.Drawing.Point(255, 12)
Me.cboProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.COMPRAS
Me.cboProveedor.Mostrar_Codigo = False
Me.cboProveedor.Name = "cboProveedor"
Me.cboProveedor.Siguiente_Control = True
Me.cboProveedor.Size = New System.Drawing.Size(402, 22)
Me.cboProveedor.TabIndex = 63
Me.cboProveedor.Tabla = Nothing
Me.cboProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
Me.cboProveedor.VerRegistro = False
'
'GridColumn1
'
Me.GridColumn1.Caption = "Activo"
Me.GridColumn1.ColumnEdit = Me.chkEstado
Me.GridColumn1.FieldName = "CODIGO_ESTADO"
Me.GridColumn1.Name = "GridColumn1"
Me.GridColumn1.Visible = True
Me.GridColumn1.VisibleIndex = 3
'
'BackgroundWorker1
'
'
'GastosFabricacion
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(802, 476)
Me.Controls.Add(Me.cboProveedor)
Me.Controls.Add(Me.LabelControl9)
Me.Controls.Add(Me.LabelControl7)
Me.Controls.Add(Me.txtProducto)
Me.Controls.Add(Me.LabelControl8)
Me.Controls.Add(Me.txtNroOT)
Me.Controls.Add(Me.XtraTabControl1)
Me.Controls.Add(Me.barDockControlLeft)
Me.Controls.Add(Me.barDockControlRight)
Me.Controls.Add(Me.barDockControlBottom)
Me.Controls.Add(Me.barDockControlTop)
Me.Name = "GastosFabricacion"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
Me.XtraTabControl1.ResumeLayout(False)
Me.XtraTabPage2.ResumeLayout(False)
Me.XtraTabPage2.PerformLayout()
CType(Me.txtCostoTotalDolares.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCostoTotalSoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCostoUnitarioEntregeadoDolares.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCostoUnitarioProduccionDolares.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCostoUnitarioEntregeadoSoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtCostoUnitarioProduccionSoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtUnidadesEntregadas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtUnidadesProduccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
Me.SplitContainerControl1.ResumeLayout(False)
CType(Me.gcConsumos, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.gvConsumos, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.gcDetalleConsumo, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.gvDetalleConsumo, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cbUM, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cbPartida, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cbMaquinarias, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtGlosaDetalle, System.ComponentModel.ISupportInitialize).EndInit()
Me.XtraTabPage1.ResumeLayout(False)
CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
Me.SplitContainerControl3.ResumeLayout(False)
CType(Me.gcOrden, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.gvOrden, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkOK, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.gcDetalleOC, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.gvDetalleOC, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
Me.XtraTabPage3.ResumeLayout(False)
CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).EndInit()
Me.SplitContainerControl4.ResumeLayout(False)
CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemCheckEdit9, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemCheckEdit10, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).EndInit()
Me.SplitContainerControl5.ResumeLayout(False)
CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemCheckEdit11, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemCheckEdit12, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemCheckEdit13, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.RepositoryItemCheckEdit14, System.ComponentModel.ISupportInitialize).EndInit()
Me.XtraTabPage4.ResumeLayout(False)
CType(Me.gcReceta, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.gvReceta, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.cbUnidad, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtNroOT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub

End Class
