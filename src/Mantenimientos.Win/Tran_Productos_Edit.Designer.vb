Partial Class Tran_Productos_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Productos_Edit))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colAcuerdo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.codCodEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ch = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.gcProductos = New DevExpress.XtraGrid.GridControl()
        Me.gvProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCars = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaquinaria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboMaquinaria = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCuentaActivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaGasto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.cboPartida = New UC_Buscador_Nuevo()
        Me.lblPartida = New DevExpress.XtraEditors.LabelControl()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEntrega = New DevExpress.XtraEditors.TextEdit()
        Me.cboAlmacen = New UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ckAcuerdos = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCentroCosto = New DevExpress.XtraEditors.TextEdit()
        Me.lblCentroCosto = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEntrega = New DevExpress.XtraEditors.DateEdit()
        Me.lblporc = New DevExpress.XtraEditors.LabelControl()
        Me.btnEliminaCC = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregaCC = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPorcentajeCC = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboCentroCosto = New UC_Buscador_Nuevo()
        Me.lblCC = New DevExpress.XtraEditors.LabelControl()
        Me.cboPlanCuentas = New UC_Buscador_Nuevo()
        Me.btnLimpiaCC = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDistribucion = New DevExpress.XtraEditors.SimpleButton()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.cbTipoCompra = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblTipoCompra = New DevExpress.XtraEditors.LabelControl()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.GridSplitContainer2 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.btnCentroCosto = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMaquinaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAcuerdos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCentroCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEntrega.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentajeCC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.GridSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'colAcuerdo
        '
        Me.colAcuerdo.Caption = "Acuerdo"
        Me.colAcuerdo.ColumnEdit = Me.chkFlag
        Me.colAcuerdo.FieldName = "flag_acuerdo"
        Me.colAcuerdo.Name = "colAcuerdo"
        Me.colAcuerdo.OptionsColumn.AllowEdit = False
        Me.colAcuerdo.Visible = True
        Me.colAcuerdo.VisibleIndex = 10
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'codCodEstado
        '
        Me.codCodEstado.Caption = "Activo"
        Me.codCodEstado.ColumnEdit = Me.ch
        Me.codCodEstado.FieldName = "codigo_estado"
        Me.codCodEstado.Name = "codCodEstado"
        Me.codCodEstado.OptionsColumn.AllowEdit = False
        Me.codCodEstado.Visible = True
        Me.codCodEstado.VisibleIndex = 15
        Me.codCodEstado.Width = 48
        '
        'ch
        '
        Me.ch.AutoHeight = False
        Me.ch.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch.Name = "ch"
        Me.ch.ValueChecked = "01"
        Me.ch.ValueUnchecked = "02"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnGrabar, Me.btnExportar, Me.BarEditItem1, Me.btnImportar, Me.btnActualizar})
        Me.BarManager1.MaxItemId = 59
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 84), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Aceptar [F1]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 50
        Me.btnExportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnActualizar.Id = 57
        Me.btnActualizar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar [F6]"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnImportar.Id = 56
        Me.btnImportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnImportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImportar.LargeGlyph = My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 53
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarEditItem1.Width = 90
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1239, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 601)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1239, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 601)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1239, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 601)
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
        'gcProductos
        '
        Me.gcProductos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProductos.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.gcProductos.Location = New System.Drawing.Point(0, 0)
        Me.gcProductos.LookAndFeel.SkinName = "Blue"
        Me.gcProductos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcProductos.MainView = Me.gvProductos
        Me.gcProductos.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcProductos.Name = "gcProductos"
        Me.gcProductos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check, Me.ch, Me.txtDec, Me.chkFlag, Me.cboMaquinaria})
        Me.gcProductos.Size = New System.Drawing.Size(1239, 369)
        Me.gcProductos.TabIndex = 76856
        Me.gcProductos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProductos})
        '
        'gvProductos
        '
        Me.gvProductos.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos.Appearance.FooterPanel.Options.UseFont = True
        Me.gvProductos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProductos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProductos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.codCodEstado, Me.GridColumn9, Me.colCars, Me.GridColumn11, Me.GridColumn12, Me.GridColumn1, Me.colCantidad, Me.colMoneda, Me.colImporte, Me.colDescuento, Me.colStock, Me.colAcuerdo, Me.GridColumn13, Me.colMaquinaria, Me.colCuentaActivo, Me.colCuentaGasto, Me.colCuentaCosto})
        Me.gvProductos.FixedLineWidth = 1
        Me.gvProductos.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colAcuerdo
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "S"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colAcuerdo
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "N"
        Me.gvProductos.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.gvProductos.GridControl = Me.gcProductos
        Me.gvProductos.GroupFormat = ""
        Me.gvProductos.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvProductos.Name = "gvProductos"
        Me.gvProductos.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvProductos.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.gvProductos.OptionsPrint.AutoWidth = False
        Me.gvProductos.OptionsPrint.PrintDetails = True
        Me.gvProductos.OptionsPrint.PrintFilterInfo = True
        Me.gvProductos.OptionsSelection.MultiSelect = True
        Me.gvProductos.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvProductos.OptionsView.ColumnAutoWidth = False
        Me.gvProductos.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvProductos.OptionsView.ShowAutoFilterRow = True
        Me.gvProductos.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvProductos.OptionsView.ShowFooter = True
        Me.gvProductos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Ok"
        Me.GridColumn20.ColumnEdit = Me.check
        Me.GridColumn20.FieldName = "ok"
        Me.GridColumn20.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 27
        '
        'check
        '
        Me.check.AutoHeight = False
        Me.check.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check.Name = "check"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Código"
        Me.GridColumn3.FieldName = "codigo_producto"
        Me.GridColumn3.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 50
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Descripción"
        Me.GridColumn4.FieldName = "producto"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", "Total de registros: {0: #,#0}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 115
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "U.M."
        Me.GridColumn5.FieldName = "unidad_medida"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 36
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Categoria"
        Me.GridColumn6.FieldName = "categoria"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 11
        Me.GridColumn6.Width = 67
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Linea"
        Me.GridColumn7.FieldName = "linea"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 12
        Me.GridColumn7.Width = 42
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Sub Linea"
        Me.GridColumn8.FieldName = "sublinea"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 13
        Me.GridColumn8.Width = 66
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "codigo_generico"
        Me.GridColumn9.FieldName = "codigo_generico"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Width = 105
        '
        'colCars
        '
        Me.colCars.Caption = "Cod. Barras"
        Me.colCars.FieldName = "codigo_barras"
        Me.colCars.Name = "colCars"
        Me.colCars.OptionsColumn.AllowEdit = False
        Me.colCars.Visible = True
        Me.colCars.VisibleIndex = 3
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "codigo_unimed"
        Me.GridColumn11.FieldName = "codigo_unimed"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Width = 98
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "flag_inafecto"
        Me.GridColumn12.FieldName = "flag_inafecto"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Width = 86
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idauditoria"
        Me.GridColumn1.FieldNameSortGroup = "idauditoria"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Width = 73
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.colCantidad.AppearanceCell.Options.UseBackColor = True
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.ColumnEdit = Me.txtDec
        Me.colCantidad.DisplayFormat.FormatString = "n4"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.GroupFormat.FormatString = "n4"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 4
        Me.colCantidad.Width = 41
        '
        'txtDec
        '
        Me.txtDec.Appearance.Options.UseTextOptions = True
        Me.txtDec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDec.AutoHeight = False
        Me.txtDec.DisplayFormat.FormatString = "n4"
        Me.txtDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.EditFormat.FormatString = "n4"
        Me.txtDec.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.Mask.EditMask = "n4"
        Me.txtDec.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDec.Mask.UseMaskAsDisplayFormat = True
        Me.txtDec.Name = "txtDec"
        '
        'colMoneda
        '
        Me.colMoneda.Caption = "Moneda"
        Me.colMoneda.FieldName = "moneda_abreviado"
        Me.colMoneda.Name = "colMoneda"
        Me.colMoneda.OptionsColumn.AllowEdit = False
        Me.colMoneda.Visible = True
        Me.colMoneda.VisibleIndex = 7
        '
        'colImporte
        '
        Me.colImporte.Caption = "Importe"
        Me.colImporte.FieldName = "importe"
        Me.colImporte.Name = "colImporte"
        Me.colImporte.OptionsColumn.AllowEdit = False
        Me.colImporte.Visible = True
        Me.colImporte.VisibleIndex = 8
        '
        'colDescuento
        '
        Me.colDescuento.Caption = "% Descuento"
        Me.colDescuento.FieldName = "porc_descuento"
        Me.colDescuento.Name = "colDescuento"
        Me.colDescuento.OptionsColumn.AllowEdit = False
        Me.colDescuento.Visible = True
        Me.colDescuento.VisibleIndex = 9
        Me.colDescuento.Width = 88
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
        Me.colStock.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "stock_fecha", "{0: #,#.0000}")})
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 6
        Me.colStock.Width = 44
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Cod. Compra"
        Me.GridColumn13.FieldName = "codigo_compra"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 14
        Me.GridColumn13.Width = 83
        '
        'colMaquinaria
        '
        Me.colMaquinaria.Caption = "Maquinaria"
        Me.colMaquinaria.ColumnEdit = Me.cboMaquinaria
        Me.colMaquinaria.FieldName = "idmaquinaria"
        Me.colMaquinaria.Name = "colMaquinaria"
        '
        'cboMaquinaria
        '
        Me.cboMaquinaria.AutoHeight = False
        Me.cboMaquinaria.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMaquinaria.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmaquinaria", "idmaquinaria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("maquinaria", "Name2")})
        Me.cboMaquinaria.DisplayMember = "maquinaria"
        Me.cboMaquinaria.Name = "cboMaquinaria"
        Me.cboMaquinaria.ShowFooter = False
        Me.cboMaquinaria.ShowHeader = False
        Me.cboMaquinaria.ShowLines = False
        Me.cboMaquinaria.ValueMember = "idmaquinaria"
        '
        'colCuentaActivo
        '
        Me.colCuentaActivo.Caption = "Cuenta Activo"
        Me.colCuentaActivo.FieldName = "cuenta_activo"
        Me.colCuentaActivo.Name = "colCuentaActivo"
        Me.colCuentaActivo.Visible = True
        Me.colCuentaActivo.VisibleIndex = 16
        '
        'colCuentaGasto
        '
        Me.colCuentaGasto.Caption = "Cuenta Gasto"
        Me.colCuentaGasto.FieldName = "cuenta_gasto"
        Me.colCuentaGasto.Name = "colCuentaGasto"
        Me.colCuentaGasto.Visible = True
        Me.colCuentaGasto.VisibleIndex = 17
        '
        'colCuentaCosto
        '
        Me.colCuentaCosto.Caption = "Cuenta Costo"
        Me.colCuentaCosto.FieldName = "cuenta_costo"
        Me.colCuentaCosto.Name = "colCuentaCosto"
        Me.colCuentaCosto.Visible = True
        Me.colCuentaCosto.VisibleIndex = 18
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.gcProductos
        '
        'XtraGridBlending2
        '
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Row", 255)
        '
        'cboPartida
        '
        Me.cboPartida.ActivaLimpiarSinBusqueda = False
        Me.cboPartida.Agregar = False
        Me.cboPartida.CargarTodo = True
        Me.cboPartida.Codigo = Nothing
        Me.cboPartida.Descripcion = Nothing
        Me.cboPartida.Editar = False
        Me.cboPartida.Filtro = Nothing
        Me.cboPartida.Flag_Masivo = False
        Me.cboPartida.Flag_Sede_Central = False
        Me.cboPartida.Fuente = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartida.Location = New System.Drawing.Point(101, 152)
        Me.cboPartida.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboPartida.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboPartida.Mostrar_Codigo = False
        Me.cboPartida.Name = "cboPartida"
        Me.cboPartida.Siguiente_Control = True
        Me.cboPartida.Size = New System.Drawing.Size(428, 22)
        Me.cboPartida.TabIndex = 6
        Me.cboPartida.Tabla = Nothing
        Me.cboPartida.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Partida
        Me.cboPartida.VerRegistro = False
        Me.cboPartida.Visible = False
        '
        'lblPartida
        '
        Me.lblPartida.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartida.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblPartida.Location = New System.Drawing.Point(43, 156)
        Me.lblPartida.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblPartida.Name = "lblPartida"
        Me.lblPartida.Size = New System.Drawing.Size(45, 15)
        Me.lblPartida.TabIndex = 201
        Me.lblPartida.Text = "Partida :"
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(101, 4)
        Me.cbCategoria.Margin = New System.Windows.Forms.Padding(4)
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
        Me.cbCategoria.Size = New System.Drawing.Size(428, 22)
        Me.cbCategoria.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Location = New System.Drawing.Point(53, 37)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 15)
        Me.LabelControl1.TabIndex = 211
        Me.LabelControl1.Text = "Linea :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Location = New System.Drawing.Point(24, 8)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl4.TabIndex = 207
        Me.LabelControl4.Text = "Categoria :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(101, 32)
        Me.cbLinea.Margin = New System.Windows.Forms.Padding(4)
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
        Me.cbLinea.Size = New System.Drawing.Size(428, 22)
        Me.cbLinea.TabIndex = 1
        '
        'txtFlitro
        '
        Me.txtFlitro.EditValue = ""
        Me.txtFlitro.EnterMoveNextControl = True
        Me.txtFlitro.Location = New System.Drawing.Point(101, 183)
        Me.txtFlitro.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtFlitro.Size = New System.Drawing.Size(428, 22)
        Me.txtFlitro.TabIndex = 7
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Location = New System.Drawing.Point(27, 188)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(58, 15)
        Me.LabelControl9.TabIndex = 210
        Me.LabelControl9.Text = "Filtrar por :"
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnBuscar.Location = New System.Drawing.Point(537, 176)
        Me.btnBuscar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(101, 38)
        Me.btnBuscar.TabIndex = 6
        Me.btnBuscar.Text = "Buscar"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Location = New System.Drawing.Point(7, 128)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl2.TabIndex = 216
        Me.LabelControl2.Text = "Direc. Entreg. :"
        '
        'txtEntrega
        '
        Me.txtEntrega.Location = New System.Drawing.Point(101, 123)
        Me.txtEntrega.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEntrega.MenuManager = Me.BarManager1
        Me.txtEntrega.Name = "txtEntrega"
        Me.txtEntrega.Size = New System.Drawing.Size(428, 20)
        Me.txtEntrega.TabIndex = 5
        '
        'cboAlmacen
        '
        Me.cboAlmacen.ActivaLimpiarSinBusqueda = False
        Me.cboAlmacen.Agregar = False
        Me.cboAlmacen.CargarTodo = True
        Me.cboAlmacen.Codigo = Nothing
        Me.cboAlmacen.Descripcion = ""
        Me.cboAlmacen.Editar = False
        Me.cboAlmacen.Filtro = Nothing
        Me.cboAlmacen.Flag_Masivo = False
        Me.cboAlmacen.Flag_Sede_Central = False
        Me.cboAlmacen.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAlmacen.Location = New System.Drawing.Point(101, 92)
        Me.cboAlmacen.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboAlmacen.Modulo = TelviZo.BusinessEntities.General.eModulo.Almacen
        Me.cboAlmacen.Mostrar_Codigo = False
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Siguiente_Control = True
        Me.cboAlmacen.Size = New System.Drawing.Size(428, 22)
        Me.cboAlmacen.TabIndex = 4
        Me.cboAlmacen.Tabla = Nothing
        Me.cboAlmacen.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacen
        Me.cboAlmacen.VerRegistro = True
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Location = New System.Drawing.Point(5, 97)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 15)
        Me.LabelControl3.TabIndex = 555564
        Me.LabelControl3.Text = "Alm. Entrega :"
        '
        'ckAcuerdos
        '
        Me.ckAcuerdos.Location = New System.Drawing.Point(537, -4)
        Me.ckAcuerdos.Margin = New System.Windows.Forms.Padding(4)
        Me.ckAcuerdos.MenuManager = Me.BarManager1
        Me.ckAcuerdos.Name = "ckAcuerdos"
        Me.ckAcuerdos.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.ckAcuerdos.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.ckAcuerdos.Properties.Appearance.Options.UseFont = True
        Me.ckAcuerdos.Properties.Appearance.Options.UseForeColor = True
        Me.ckAcuerdos.Properties.Appearance.Options.UseTextOptions = True
        Me.ckAcuerdos.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ckAcuerdos.Properties.AutoHeight = False
        Me.ckAcuerdos.Properties.Caption = "Filtrar codigos con Acuerdos"
        Me.ckAcuerdos.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ckAcuerdos.Size = New System.Drawing.Size(132, 51)
        Me.ckAcuerdos.TabIndex = 555569
        '
        'txtCentroCosto
        '
        Me.txtCentroCosto.Location = New System.Drawing.Point(101, 63)
        Me.txtCentroCosto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCentroCosto.MenuManager = Me.BarManager1
        Me.txtCentroCosto.Name = "txtCentroCosto"
        Me.txtCentroCosto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCentroCosto.Size = New System.Drawing.Size(185, 20)
        Me.txtCentroCosto.TabIndex = 1
        Me.txtCentroCosto.Visible = False
        '
        'lblCentroCosto
        '
        Me.lblCentroCosto.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblCentroCosto.Location = New System.Drawing.Point(7, 66)
        Me.lblCentroCosto.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCentroCosto.Name = "lblCentroCosto"
        Me.lblCentroCosto.Size = New System.Drawing.Size(75, 13)
        Me.lblCentroCosto.TabIndex = 555589
        Me.lblCentroCosto.Text = "Cuenta Cont.  :"
        Me.lblCentroCosto.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl5.Location = New System.Drawing.Point(330, 64)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl5.TabIndex = 555588
        Me.LabelControl5.Text = "F. Entrega :"
        '
        'deFechaEntrega
        '
        Me.deFechaEntrega.EditValue = Nothing
        Me.deFechaEntrega.EnterMoveNextControl = True
        Me.deFechaEntrega.Location = New System.Drawing.Point(419, 61)
        Me.deFechaEntrega.Margin = New System.Windows.Forms.Padding(4)
        Me.deFechaEntrega.Name = "deFechaEntrega"
        Me.deFechaEntrega.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaEntrega.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaEntrega.Properties.Appearance.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaEntrega.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEntrega.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEntrega.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaEntrega.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaEntrega.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaEntrega.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaEntrega.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaEntrega.Size = New System.Drawing.Size(110, 22)
        Me.deFechaEntrega.TabIndex = 3
        '
        'lblporc
        '
        Me.lblporc.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblporc.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblporc.Location = New System.Drawing.Point(1214, 13)
        Me.lblporc.Margin = New System.Windows.Forms.Padding(4)
        Me.lblporc.Name = "lblporc"
        Me.lblporc.Size = New System.Drawing.Size(11, 15)
        Me.lblporc.TabIndex = 555613
        Me.lblporc.Text = "%"
        Me.lblporc.Visible = False
        '
        'btnEliminaCC
        '
        Me.btnEliminaCC.Image = My.Resources.Resources.delete1
        Me.btnEliminaCC.Location = New System.Drawing.Point(1172, 73)
        Me.btnEliminaCC.Margin = New System.Windows.Forms.Padding(4)
        Me.btnEliminaCC.Name = "btnEliminaCC"
        Me.btnEliminaCC.Size = New System.Drawing.Size(42, 29)
        Me.btnEliminaCC.TabIndex = 555611
        Me.btnEliminaCC.Text = "[F8]"
        '
        'btnAgregaCC
        '
        Me.btnAgregaCC.Image = My.Resources.Resources.add3
        Me.btnAgregaCC.Location = New System.Drawing.Point(1172, 39)
        Me.btnAgregaCC.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAgregaCC.Name = "btnAgregaCC"
        Me.btnAgregaCC.Size = New System.Drawing.Size(39, 29)
        Me.btnAgregaCC.TabIndex = 555610
        Me.btnAgregaCC.Text = "[F7]"
        '
        'txtPorcentajeCC
        '
        Me.txtPorcentajeCC.EditValue = "0"
        Me.txtPorcentajeCC.Location = New System.Drawing.Point(1172, 10)
        Me.txtPorcentajeCC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPorcentajeCC.MenuManager = Me.BarManager1
        Me.txtPorcentajeCC.Name = "txtPorcentajeCC"
        Me.txtPorcentajeCC.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorcentajeCC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcentajeCC.Properties.Mask.EditMask = "n"
        Me.txtPorcentajeCC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcentajeCC.Size = New System.Drawing.Size(39, 20)
        Me.txtPorcentajeCC.TabIndex = 10
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.LookAndFeel.SkinName = "Blue"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.LookAndFeel.UseWindowsXPTheme = True
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(435, 174)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn21, Me.GridColumn2, Me.GridColumn22})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Centro de Costo"
        Me.GridColumn19.FieldName = "centro_costo"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 0
        Me.GridColumn19.Width = 96
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Porcentaje %"
        Me.GridColumn21.DisplayFormat.FormatString = "n"
        Me.GridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn21.FieldName = "porcentaje"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "porcentaje", "Total %: {0: #,#.00}")})
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 1
        Me.GridColumn21.Width = 90
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Peso"
        Me.GridColumn2.FieldName = "peso"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Descripcion"
        Me.GridColumn22.FieldName = "descripcion"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 3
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
        Me.cboCentroCosto.Fuente = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCentroCosto.Location = New System.Drawing.Point(837, 8)
        Me.cboCentroCosto.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboCentroCosto.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboCentroCosto.Mostrar_Codigo = False
        Me.cboCentroCosto.Name = "cboCentroCosto"
        Me.cboCentroCosto.Siguiente_Control = True
        Me.cboCentroCosto.Size = New System.Drawing.Size(328, 22)
        Me.cboCentroCosto.TabIndex = 9
        Me.cboCentroCosto.Tabla = Nothing
        Me.cboCentroCosto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Centro_Costo
        Me.cboCentroCosto.VerRegistro = False
        '
        'lblCC
        '
        Me.lblCC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblCC.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblCC.Location = New System.Drawing.Point(732, 13)
        Me.lblCC.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCC.Name = "lblCC"
        Me.lblCC.Size = New System.Drawing.Size(80, 14)
        Me.lblCC.TabIndex = 555619
        Me.lblCC.Text = "Centro Costo :"
        '
        'cboPlanCuentas
        '
        Me.cboPlanCuentas.ActivaLimpiarSinBusqueda = False
        Me.cboPlanCuentas.Agregar = False
        Me.cboPlanCuentas.CargarTodo = True
        Me.cboPlanCuentas.Codigo = Nothing
        Me.cboPlanCuentas.Descripcion = Nothing
        Me.cboPlanCuentas.Editar = False
        Me.cboPlanCuentas.Filtro = Nothing
        Me.cboPlanCuentas.Flag_Masivo = False
        Me.cboPlanCuentas.Flag_Sede_Central = False
        Me.cboPlanCuentas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPlanCuentas.Location = New System.Drawing.Point(101, 61)
        Me.cboPlanCuentas.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboPlanCuentas.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboPlanCuentas.Mostrar_Codigo = False
        Me.cboPlanCuentas.Name = "cboPlanCuentas"
        Me.cboPlanCuentas.Siguiente_Control = True
        Me.cboPlanCuentas.Size = New System.Drawing.Size(220, 22)
        Me.cboPlanCuentas.TabIndex = 2
        Me.cboPlanCuentas.Tabla = Nothing
        Me.cboPlanCuentas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PlanCuentas
        Me.cboPlanCuentas.VerRegistro = False
        Me.cboPlanCuentas.Visible = False
        '
        'btnLimpiaCC
        '
        Me.btnLimpiaCC.Image = My.Resources.Resources.trash_can
        Me.btnLimpiaCC.Location = New System.Drawing.Point(1172, 108)
        Me.btnLimpiaCC.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLimpiaCC.Name = "btnLimpiaCC"
        Me.btnLimpiaCC.Size = New System.Drawing.Size(42, 32)
        Me.btnLimpiaCC.TabIndex = 555629
        Me.btnLimpiaCC.Visible = False
        '
        'btnDistribucion
        '
        Me.btnDistribucion.Image = My.Resources.Resources.chart_up
        Me.btnDistribucion.Location = New System.Drawing.Point(1172, 145)
        Me.btnDistribucion.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDistribucion.Name = "btnDistribucion"
        Me.btnDistribucion.Size = New System.Drawing.Size(42, 32)
        Me.btnDistribucion.TabIndex = 555646
        Me.btnDistribucion.Visible = False
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(537, 36)
        Me.rgFiltro.Margin = New System.Windows.Forms.Padding(4)
        Me.rgFiltro.MenuManager = Me.BarManager1
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgFiltro.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.Appearance.Options.UseForeColor = True
        Me.rgFiltro.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.rgFiltro.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.rgFiltro.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.White
        Me.rgFiltro.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.rgFiltro.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.White
        Me.rgFiltro.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cod. Compra"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código")})
        Me.rgFiltro.Properties.LookAndFeel.SkinName = "Black"
        Me.rgFiltro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgFiltro.Size = New System.Drawing.Size(143, 144)
        Me.rgFiltro.TabIndex = 8
        '
        'cbTipoCompra
        '
        Me.cbTipoCompra.Location = New System.Drawing.Point(101, 63)
        Me.cbTipoCompra.Margin = New System.Windows.Forms.Padding(4)
        Me.cbTipoCompra.MenuManager = Me.BarManager1
        Me.cbTipoCompra.Name = "cbTipoCompra"
        Me.cbTipoCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoCompra.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_compra", "tipo_compra"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idtipocompra", "idtipocompra", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbTipoCompra.Properties.DisplayMember = "tipo_compra"
        Me.cbTipoCompra.Properties.NullText = ""
        Me.cbTipoCompra.Properties.ShowFooter = False
        Me.cbTipoCompra.Properties.ShowHeader = False
        Me.cbTipoCompra.Properties.ValueMember = "idtipocompra"
        Me.cbTipoCompra.Size = New System.Drawing.Size(220, 20)
        Me.cbTipoCompra.TabIndex = 555651
        Me.cbTipoCompra.Visible = False
        '
        'lblTipoCompra
        '
        Me.lblTipoCompra.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblTipoCompra.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTipoCompra.Location = New System.Drawing.Point(2, 66)
        Me.lblTipoCompra.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTipoCompra.Name = "lblTipoCompra"
        Me.lblTipoCompra.Size = New System.Drawing.Size(78, 15)
        Me.lblTipoCompra.TabIndex = 555652
        Me.lblTipoCompra.Text = "Tipo Compra :"
        Me.lblTipoCompra.Visible = False
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.gcProductos
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 222)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.gcProductos)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1239, 369)
        Me.GridSplitContainer1.TabIndex = 555657
        '
        'GridSplitContainer2
        '
        Me.GridSplitContainer2.Grid = Me.GridControl1
        Me.GridSplitContainer2.Location = New System.Drawing.Point(732, 38)
        Me.GridSplitContainer2.Name = "GridSplitContainer2"
        Me.GridSplitContainer2.Panel1.Controls.Add(Me.GridControl1)
        Me.GridSplitContainer2.Size = New System.Drawing.Size(435, 174)
        Me.GridSplitContainer2.TabIndex = 555658
        '
        'btnCentroCosto
        '
        Me.btnCentroCosto.Image = My.Resources.Resources.tablet
        Me.btnCentroCosto.Location = New System.Drawing.Point(1172, 180)
        Me.btnCentroCosto.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCentroCosto.Name = "btnCentroCosto"
        Me.btnCentroCosto.Size = New System.Drawing.Size(42, 32)
        Me.btnCentroCosto.TabIndex = 555663
        '
        'Tran_Productos_Edit
        '
        Me.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1239, 635)
        Me.Controls.Add(Me.btnCentroCosto)
        Me.Controls.Add(Me.lblTipoCompra)
        Me.Controls.Add(Me.cbTipoCompra)
        Me.Controls.Add(Me.btnDistribucion)
        Me.Controls.Add(Me.btnLimpiaCC)
        Me.Controls.Add(Me.cboPlanCuentas)
        Me.Controls.Add(Me.lblCC)
        Me.Controls.Add(Me.cboCentroCosto)
        Me.Controls.Add(Me.lblporc)
        Me.Controls.Add(Me.btnEliminaCC)
        Me.Controls.Add(Me.btnAgregaCC)
        Me.Controls.Add(Me.txtPorcentajeCC)
        Me.Controls.Add(Me.GridSplitContainer2)
        Me.Controls.Add(Me.txtCentroCosto)
        Me.Controls.Add(Me.lblCentroCosto)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.deFechaEntrega)
        Me.Controls.Add(Me.ckAcuerdos)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboAlmacen)
        Me.Controls.Add(Me.txtEntrega)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.cbCategoria)
        Me.Controls.Add(Me.rgFiltro)
        Me.Controls.Add(Me.cboPartida)
        Me.Controls.Add(Me.lblPartida)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.txtFlitro)
        Me.Controls.Add(Me.cbLinea)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.SkinName = "Black"
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MinimizeBox = False
        Me.Name = "Tran_Productos_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Productos"
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMaquinaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAcuerdos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCentroCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEntrega.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentajeCC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.GridSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents gvProductos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents codCodEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colCars As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colAcuerdo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

    Friend WithEvents gcProductos As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colMaquinaria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboMaquinaria As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCuentaActivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaGasto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaCosto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents cboPartida As UC_Buscador_Nuevo
    Friend WithEvents lblPartida As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbCategoria As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtFlitro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEntrega As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboAlmacen As UC_Buscador_Nuevo
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckAcuerdos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCentroCosto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCentroCosto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEntrega As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblporc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEliminaCC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregaCC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPorcentajeCC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboCentroCosto As UC_Buscador_Nuevo
    Friend WithEvents lblCC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPlanCuentas As UC_Buscador_Nuevo
    Friend WithEvents btnLimpiaCC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDistribucion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rgFiltro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cbTipoCompra As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblTipoCompra As DevExpress.XtraEditors.LabelControl
    Public WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridSplitContainer2 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents btnCentroCosto As DevExpress.XtraEditors.SimpleButton
End Class
