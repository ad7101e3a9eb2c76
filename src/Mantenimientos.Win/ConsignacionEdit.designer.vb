Partial Class ConsignacionEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConsignacionEdit))
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.ColCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAgregarVarios = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGeneraGuias = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnVerAsiento = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar3 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescuento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInafecto = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cbFormaPago = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.deFechaVencimiento = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.busCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCajas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.chIncluyeIGV = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cbIGV = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.lbProyecto = New DevExpress.XtraEditors.LabelControl()
        Me.busProyecto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.busDocRef = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.chIgvDiferido = New DevExpress.XtraEditors.CheckEdit()
        Me.cboVendedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescuentoGlobal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.busAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInafecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chIncluyeIGV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbIGV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImpuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chIgvDiferido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescuentoGlobal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.busAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColCantidad
        '
        Me.ColCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.ColCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColCantidad.Caption = "Cant."
        Me.ColCantidad.DisplayFormat.FormatString = "n4"
        Me.ColCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCantidad.FieldName = "cantidad"
        Me.ColCantidad.GroupFormat.FormatString = "n4"
        Me.ColCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCantidad.Name = "ColCantidad"
        Me.ColCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.ColCantidad.Visible = True
        Me.ColCantidad.VisibleIndex = 2
        Me.ColCantidad.Width = 41
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.btnSalir, Me.btnExportar, Me.btnImprimir, Me.btnNuevo, Me.btnEditar, Me.btnEliminar, Me.btnVerAsiento, Me.BarButtonItem1, Me.btnAgregarVarios, Me.btnGeneraGuias, Me.BarLargeButtonItem2, Me.btnImportar})
        Me.BarManager1.MaxItemId = 98
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2, Me.RepositoryItemMarqueeProgressBar3})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregarVarios, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGeneraGuias, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerAsiento, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnNuevo
        '
        Me.btnNuevo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.Appearance.Options.UseFont = True
        Me.btnNuevo.Caption = "[F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevo.Id = 88
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEditar.Appearance.Options.UseFont = True
        Me.btnEditar.Caption = "[F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditar.Id = 90
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = CType(resources.GetObject("btnEditar.LargeGlyph"), System.Drawing.Image)
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAgregarVarios
        '
        Me.btnAgregarVarios.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregarVarios.Appearance.Options.UseFont = True
        Me.btnAgregarVarios.Caption = "[F7]"
        Me.btnAgregarVarios.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAgregarVarios.Id = 94
        Me.btnAgregarVarios.LargeGlyph = CType(resources.GetObject("btnAgregarVarios.LargeGlyph"), System.Drawing.Image)
        Me.btnAgregarVarios.Name = "btnAgregarVarios"
        '
        'btnEliminar
        '
        Me.btnEliminar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.Appearance.Options.UseFont = True
        Me.btnEliminar.Caption = "[F3]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminar.Id = 91
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnExportar
        '
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Caption = "[F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 80
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Guardar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 75
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Caption = "Imprimir [F6]"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 86
        Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImprimir.LargeGlyph = CType(resources.GetObject("btnImprimir.LargeGlyph"), System.Drawing.Image)
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnGeneraGuias
        '
        Me.btnGeneraGuias.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGeneraGuias.Appearance.Options.UseFont = True
        Me.btnGeneraGuias.Caption = "Generar Guías"
        Me.btnGeneraGuias.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGeneraGuias.Id = 95
        Me.btnGeneraGuias.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnGeneraGuias.Name = "btnGeneraGuias"
        '
        'btnVerAsiento
        '
        Me.btnVerAsiento.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnVerAsiento.Appearance.Options.UseFont = True
        Me.btnVerAsiento.Caption = "Ver Asiento [F10]"
        Me.btnVerAsiento.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnVerAsiento.Id = 92
        Me.btnVerAsiento.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F10)
        Me.btnVerAsiento.LargeGlyph = CType(resources.GetObject("btnVerAsiento.LargeGlyph"), System.Drawing.Image)
        Me.btnVerAsiento.Name = "btnVerAsiento"
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImportar.Id = 97
        Me.btnImportar.LargeGlyph = My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 76
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Options.UseFont = True
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1046, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 453)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1046, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 453)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1046, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 453)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "[F7]"
        Me.BarButtonItem1.Id = 93
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Caption = "BarLargeButtonItem2"
        Me.BarLargeButtonItem2.Id = 96
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.AutoHeight = False
        Me.cbTipoDoc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoDoc.Name = "cbTipoDoc"
        Me.cbTipoDoc.NullText = "[Tipo Doc]"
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
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'RepositoryItemMarqueeProgressBar3
        '
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar3.Name = "RepositoryItemMarqueeProgressBar3"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style07
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.EditValue = ""
        Me.txtTotal.EnterMoveNextControl = True
        Me.txtTotal.Location = New System.Drawing.Point(701, 425)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Properties.EditFormat.FormatString = "n"
        Me.txtTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotal.Properties.Mask.EditMask = "n"
        Me.txtTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotal.Properties.MaxLength = 20
        Me.txtTotal.Properties.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtTotal.TabIndex = 172
        Me.txtTotal.TabStop = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(739, 409)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl19.TabIndex = 171
        Me.LabelControl19.Text = "Total"
        '
        'txtDescuento
        '
        Me.txtDescuento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDescuento.EditValue = ""
        Me.txtDescuento.EnterMoveNextControl = True
        Me.txtDescuento.Location = New System.Drawing.Point(301, 425)
        Me.txtDescuento.Name = "txtDescuento"
        Me.txtDescuento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescuento.Properties.Appearance.Options.UseFont = True
        Me.txtDescuento.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescuento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDescuento.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescuento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescuento.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtDescuento.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDescuento.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDescuento.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDescuento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescuento.Properties.DisplayFormat.FormatString = "n"
        Me.txtDescuento.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDescuento.Properties.EditFormat.FormatString = "n"
        Me.txtDescuento.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDescuento.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDescuento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDescuento.Properties.Mask.EditMask = "n"
        Me.txtDescuento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDescuento.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDescuento.Properties.MaxLength = 20
        Me.txtDescuento.Properties.ReadOnly = True
        Me.txtDescuento.Size = New System.Drawing.Size(100, 22)
        Me.txtDescuento.TabIndex = 168
        Me.txtDescuento.TabStop = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Location = New System.Drawing.Point(307, 409)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl17.TabIndex = 167
        Me.LabelControl17.Text = "Dsctos Regist."
        '
        'txtInafecto
        '
        Me.txtInafecto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtInafecto.EditValue = ""
        Me.txtInafecto.EnterMoveNextControl = True
        Me.txtInafecto.Location = New System.Drawing.Point(192, 425)
        Me.txtInafecto.Name = "txtInafecto"
        Me.txtInafecto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInafecto.Properties.Appearance.Options.UseFont = True
        Me.txtInafecto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtInafecto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtInafecto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtInafecto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInafecto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtInafecto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtInafecto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtInafecto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtInafecto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtInafecto.Properties.DisplayFormat.FormatString = "n"
        Me.txtInafecto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtInafecto.Properties.EditFormat.FormatString = "n"
        Me.txtInafecto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtInafecto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtInafecto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtInafecto.Properties.Mask.EditMask = "n"
        Me.txtInafecto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtInafecto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtInafecto.Properties.MaxLength = 20
        Me.txtInafecto.Properties.ReadOnly = True
        Me.txtInafecto.Size = New System.Drawing.Size(100, 22)
        Me.txtInafecto.TabIndex = 166
        Me.txtInafecto.TabStop = False
        '
        'txtObs
        '
        Me.txtObs.EditValue = ""
        Me.txtObs.EnterMoveNextControl = True
        Me.txtObs.Location = New System.Drawing.Point(88, 122)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.Appearance.Options.UseTextOptions = True
        Me.txtObs.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtObs.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs.Properties.LookAndFeel.SkinName = "Black"
        Me.txtObs.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtObs.Properties.MaxLength = 100
        Me.txtObs.Size = New System.Drawing.Size(813, 22)
        Me.txtObs.TabIndex = 13
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Location = New System.Drawing.Point(218, 409)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl16.TabIndex = 165
        Me.LabelControl16.Text = "Inafecto"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSubTotal.EditValue = ""
        Me.txtSubTotal.EnterMoveNextControl = True
        Me.txtSubTotal.Location = New System.Drawing.Point(81, 425)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSubTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSubTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSubTotal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotal.Properties.DisplayFormat.FormatString = "n"
        Me.txtSubTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSubTotal.Properties.EditFormat.FormatString = "n"
        Me.txtSubTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSubTotal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSubTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSubTotal.Properties.Mask.EditMask = "n"
        Me.txtSubTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSubTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtSubTotal.Properties.MaxLength = 20
        Me.txtSubTotal.Properties.ReadOnly = True
        Me.txtSubTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtSubTotal.TabIndex = 164
        Me.txtSubTotal.TabStop = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(102, 409)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl15.TabIndex = 131
        Me.LabelControl15.Text = "Sub Total"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(5, 95)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl10.TabIndex = 138
        Me.LabelControl10.Text = "Forma Pago :"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.EnterMoveNextControl = True
        Me.cbFormaPago.Location = New System.Drawing.Point(88, 92)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.Appearance.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbFormaPago.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbFormaPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbFormaPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_forpag", "codigo_forpag", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("forma_pago", "forma_pago")})
        Me.cbFormaPago.Properties.DisplayMember = "forma_pago"
        Me.cbFormaPago.Properties.LookAndFeel.SkinName = "Black"
        Me.cbFormaPago.Properties.NullText = ""
        Me.cbFormaPago.Properties.ShowFooter = False
        Me.cbFormaPago.Properties.ShowHeader = False
        Me.cbFormaPago.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbFormaPago.Properties.ValueMember = "codigo_forpag"
        Me.cbFormaPago.Size = New System.Drawing.Size(386, 22)
        Me.cbFormaPago.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(5, 125)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Observación :"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'deFechaVencimiento
        '
        Me.deFechaVencimiento.EditValue = Nothing
        Me.deFechaVencimiento.EnterMoveNextControl = True
        Me.deFechaVencimiento.Location = New System.Drawing.Point(480, 93)
        Me.deFechaVencimiento.Name = "deFechaVencimiento"
        Me.deFechaVencimiento.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaVencimiento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaVencimiento.Properties.Appearance.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaVencimiento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaVencimiento.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaVencimiento.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaVencimiento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaVencimiento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaVencimiento.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaVencimiento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaVencimiento.Size = New System.Drawing.Size(90, 21)
        Me.deFechaVencimiento.TabIndex = 10
        Me.deFechaVencimiento.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(38, 37)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 157
        Me.LabelControl2.Text = "Fecha :"
        '
        'deFechaEmision
        '
        Me.deFechaEmision.EditValue = Nothing
        Me.deFechaEmision.EnterMoveNextControl = True
        Me.deFechaEmision.Location = New System.Drawing.Point(89, 35)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaEmision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaEmision.Properties.Appearance.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deFechaEmision.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.deFechaEmision.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaEmision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEmision.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaEmision.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaEmision.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaEmision.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaEmision.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEmision.Size = New System.Drawing.Size(90, 21)
        Me.deFechaEmision.TabIndex = 4
        '
        'busCliente
        '
        Me.busCliente.Agregar = False
        Me.busCliente.CargarTodo = True
        Me.busCliente.Codigo = Nothing
        Me.busCliente.Descripcion = Nothing
        Me.busCliente.Editar = False
        Me.busCliente.Filtro = "a.tipo_persona=1"
        Me.busCliente.Flag_Masivo = False
        Me.busCliente.Flag_Sede_Central = False
        Me.busCliente.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busCliente.Location = New System.Drawing.Point(87, 62)
        Me.busCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimiento
        Me.busCliente.Mostrar_Codigo = False
        Me.busCliente.Name = "busCliente"
        Me.busCliente.Siguiente_Control = True
        Me.busCliente.Size = New System.Drawing.Size(450, 22)
        Me.busCliente.TabIndex = 0
        Me.busCliente.Tabla = Nothing
        Me.busCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.busCliente.VerRegistro = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Location = New System.Drawing.Point(35, 65)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl14.TabIndex = 160
        Me.LabelControl14.Text = "Cliente :"
        '
        'cbMoneda
        '
        Me.cbMoneda.EnterMoveNextControl = True
        Me.cbMoneda.Location = New System.Drawing.Point(255, 35)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.Appearance.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbMoneda.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbMoneda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMoneda.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbMoneda.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMoneda.Properties.NullText = ""
        Me.cbMoneda.Properties.ShowFooter = False
        Me.cbMoneda.Properties.ShowHeader = False
        Me.cbMoneda.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Size = New System.Drawing.Size(187, 22)
        Me.cbMoneda.TabIndex = 2
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Location = New System.Drawing.Point(194, 39)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl22.TabIndex = 159
        Me.LabelControl22.Text = "Moneda :"
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BarDockControl2.Size = New System.Drawing.Size(0, 0)
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcPrincipal.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 150)
        Me.gcPrincipal.LookAndFeel.SkinName = "Black"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.Size = New System.Drawing.Size(1046, 253)
        Me.gcPrincipal.TabIndex = 12
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.FooterPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn8, Me.ColCantidad, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn9, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn4, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn3, Me.GridColumn6, Me.GridColumn7, Me.GridColumn1, Me.GridColumn2, Me.GridColumn21, Me.GridColumn22, Me.ColCajas, Me.ColBotellas, Me.GridColumn5, Me.GridColumn23, Me.GridColumn24})
        Me.gvPrincipal.FixedLineWidth = 1
        Me.gvPrincipal.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.ColCantidad
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Greater
        StyleFormatCondition3.Value1 = 1
        Me.gvPrincipal.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition3})
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.GroupFormat = "{2}  {1}"
        Me.gvPrincipal.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvPrincipal.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.gvPrincipal.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvPrincipal.OptionsPrint.AutoWidth = False
        Me.gvPrincipal.OptionsPrint.PrintDetails = True
        Me.gvPrincipal.OptionsPrint.PrintFilterInfo = True
        Me.gvPrincipal.OptionsSelection.MultiSelect = True
        Me.gvPrincipal.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvPrincipal.OptionsView.ShowFooter = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        Me.gvPrincipal.PaintStyleName = "Skin"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "secuencia"
        Me.GridColumn13.FieldName = "secuencia"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Width = 68
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "codigo_producto"
        Me.GridColumn8.FieldName = "codigo_producto"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Width = 107
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.Caption = "P.U."
        Me.GridColumn10.DisplayFormat.FormatString = "n"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "precio_unitario"
        Me.GridColumn10.GroupFormat.FormatString = "n"
        Me.GridColumn10.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precio_unitario", "{0: #,#.00}")})
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        Me.GridColumn10.Width = 33
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.Caption = "% Dscto"
        Me.GridColumn11.DisplayFormat.FormatString = "n"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "porc_descuento"
        Me.GridColumn11.GroupFormat.FormatString = "n"
        Me.GridColumn11.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 4
        Me.GridColumn11.Width = 60
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.Caption = "Total"
        Me.GridColumn12.DisplayFormat.FormatString = "n"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "importe_total"
        Me.GridColumn12.GroupFormat.FormatString = "n"
        Me.GridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total", "{0: #,#.00}")})
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 8
        Me.GridColumn12.Width = 41
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "codigo_unimed"
        Me.GridColumn9.FieldName = "codigo_unimed"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Width = 98
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "mensualidad"
        Me.GridColumn14.FieldName = "mensualidad"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Width = 84
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "anio_afiliado"
        Me.GridColumn15.FieldName = "anio_afiliado"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Width = 84
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "mes_afiliado"
        Me.GridColumn16.FieldName = "mes_afiliado"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Width = 84
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "placa_afiliado"
        Me.GridColumn17.FieldName = "placa_afiliado"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Width = 90
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "flag_inafecto"
        Me.GridColumn4.FieldName = "flag_inafecto"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Width = 86
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "cuenta"
        Me.GridColumn18.FieldName = "cuenta"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Width = 51
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "partida"
        Me.GridColumn19.FieldName = "partida"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Width = 53
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "codigo_concepto"
        Me.GridColumn20.FieldName = "codigo_concepto"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Width = 108
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.Caption = "Dscto"
        Me.GridColumn3.DisplayFormat.FormatString = "n"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "descuento"
        Me.GridColumn3.GroupFormat.FormatString = "n"
        Me.GridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "descuento", "{0: #,#.00}")})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 44
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.Caption = "Sub Total"
        Me.GridColumn6.DisplayFormat.FormatString = "n"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "importe_subtotal"
        Me.GridColumn6.GroupFormat.FormatString = "n"
        Me.GridColumn6.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_subtotal", "{0: #,#.00}")})
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 65
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "IGV"
        Me.GridColumn7.DisplayFormat.FormatString = "n"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "importe_impuesto"
        Me.GridColumn7.GroupFormat.FormatString = "n"
        Me.GridColumn7.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_impuesto", "{0: #,#.00}")})
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 32
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Codigo"
        Me.GridColumn1.FieldName = "codigo_producto"
        Me.GridColumn1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 50
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Descripción"
        Me.GridColumn2.FieldName = "producto"
        Me.GridColumn2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "secuencia", "Total de registros: {0: #,#0}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 115
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Tipo"
        Me.GridColumn21.FieldName = "tipo"
        Me.GridColumn21.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Width = 36
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Glosa"
        Me.GridColumn22.FieldName = "glosa"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 9
        Me.GridColumn22.Width = 43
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
        'GridColumn5
        '
        Me.GridColumn5.Caption = "N° Guía"
        Me.GridColumn5.FieldName = "guia_remision"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 10
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn23.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn23.Caption = "Cantidad Devuelta"
        Me.GridColumn23.FieldName = "cantidad_devuelta"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 11
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn24.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn24.Caption = "Cantidad Facturada"
        Me.GridColumn24.FieldName = "cantidad_facturada"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 12
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-173, 179)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 186
        Me.cmdSalir.Text = "cmdSalir"
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.gcPrincipal
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(22, 11)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl3.TabIndex = 276
        Me.LabelControl3.Text = "Almacén :"
        '
        'btnCliente
        '
        Me.btnCliente.Image = My.Resources.Resources.user
        Me.btnCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCliente.Location = New System.Drawing.Point(541, 59)
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(28, 28)
        Me.btnCliente.TabIndex = 1
        Me.btnCliente.TabStop = False
        '
        'chIncluyeIGV
        '
        Me.chIncluyeIGV.EditValue = "S"
        Me.chIncluyeIGV.Location = New System.Drawing.Point(652, 92)
        Me.chIncluyeIGV.Name = "chIncluyeIGV"
        Me.chIncluyeIGV.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chIncluyeIGV.Properties.Appearance.Options.UseFont = True
        Me.chIncluyeIGV.Properties.Caption = "Precios incl. IGV"
        Me.chIncluyeIGV.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chIncluyeIGV.Properties.LookAndFeel.SkinName = "Black"
        Me.chIncluyeIGV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chIncluyeIGV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chIncluyeIGV.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chIncluyeIGV.Properties.ValueChecked = "N"
        Me.chIncluyeIGV.Properties.ValueUnchecked = "S"
        Me.chIncluyeIGV.Size = New System.Drawing.Size(131, 22)
        Me.chIncluyeIGV.TabIndex = 2223
        Me.chIncluyeIGV.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(634, 409)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl6.TabIndex = 2233
        Me.LabelControl6.Text = "% IGV"
        '
        'cbIGV
        '
        Me.cbIGV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbIGV.EnterMoveNextControl = True
        Me.cbIGV.Location = New System.Drawing.Point(621, 425)
        Me.cbIGV.Name = "cbIGV"
        Me.cbIGV.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbIGV.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cbIGV.Properties.Appearance.Options.UseBackColor = True
        Me.cbIGV.Properties.Appearance.Options.UseFont = True
        Me.cbIGV.Properties.Appearance.Options.UseTextOptions = True
        Me.cbIGV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbIGV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbIGV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cbIGV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbIGV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cbIGV.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbIGV.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbIGV.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbIGV.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.cbIGV.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbIGV.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbIGV.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbIGV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbIGV.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbIGV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbIGV.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tasa_igv", "tasa_igv")})
        Me.cbIGV.Properties.DisplayMember = "tasa_igv"
        Me.cbIGV.Properties.LookAndFeel.SkinName = "Black"
        Me.cbIGV.Properties.NullText = ""
        Me.cbIGV.Properties.ShowFooter = False
        Me.cbIGV.Properties.ShowHeader = False
        Me.cbIGV.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbIGV.Properties.ValueMember = "tasa_igv"
        Me.cbIGV.Size = New System.Drawing.Size(70, 22)
        Me.cbIGV.TabIndex = 2232
        Me.cbIGV.TabStop = False
        '
        'txtImpuesto
        '
        Me.txtImpuesto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtImpuesto.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtImpuesto.Enabled = False
        Me.txtImpuesto.EnterMoveNextControl = True
        Me.txtImpuesto.Location = New System.Drawing.Point(515, 425)
        Me.txtImpuesto.Name = "txtImpuesto"
        Me.txtImpuesto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImpuesto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpuesto.Properties.Appearance.Options.UseBackColor = True
        Me.txtImpuesto.Properties.Appearance.Options.UseFont = True
        Me.txtImpuesto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImpuesto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImpuesto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImpuesto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImpuesto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImpuesto.Properties.DisplayFormat.FormatString = "n"
        Me.txtImpuesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImpuesto.Properties.EditFormat.FormatString = "n"
        Me.txtImpuesto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImpuesto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtImpuesto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtImpuesto.Properties.Mask.EditMask = "n"
        Me.txtImpuesto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImpuesto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImpuesto.Properties.MaxLength = 20
        Me.txtImpuesto.Size = New System.Drawing.Size(100, 22)
        Me.txtImpuesto.TabIndex = 2231
        Me.txtImpuesto.TabStop = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(556, 409)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl18.TabIndex = 2230
        Me.LabelControl18.Text = "IGV"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTipoCambio.EnterMoveNextControl = True
        Me.txtTipoCambio.Location = New System.Drawing.Point(498, 36)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.Appearance.Options.UseFont = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambio.Properties.DisplayFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.EditFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTipoCambio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTipoCambio.Properties.Mask.EditMask = "n4"
        Me.txtTipoCambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTipoCambio.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTipoCambio.Properties.MaxLength = 20
        Me.txtTipoCambio.Size = New System.Drawing.Size(71, 22)
        Me.txtTipoCambio.TabIndex = 8
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(459, 38)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl1.TabIndex = 2235
        Me.LabelControl1.Text = "T.C. :"
        '
        'txtNumero
        '
        Me.txtNumero.EditValue = 0
        Me.txtNumero.EnterMoveNextControl = True
        Me.txtNumero.Location = New System.Drawing.Point(352, 8)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.Options.UseBackColor = True
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumero.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumero.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNumero.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtNumero.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNumero.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtNumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumero.Properties.DisplayFormat.FormatString = "f0"
        Me.txtNumero.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumero.Properties.EditFormat.FormatString = "f0"
        Me.txtNumero.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumero.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNumero.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumero.Properties.Mask.EditMask = "f0"
        Me.txtNumero.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumero.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNumero.Properties.MaxLength = 200
        Me.txtNumero.Size = New System.Drawing.Size(90, 22)
        Me.txtNumero.TabIndex = 2242
        '
        'lbProyecto
        '
        Me.lbProyecto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProyecto.Location = New System.Drawing.Point(586, 38)
        Me.lbProyecto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbProyecto.Name = "lbProyecto"
        Me.lbProyecto.Size = New System.Drawing.Size(60, 16)
        Me.lbProyecto.TabIndex = 2244
        Me.lbProyecto.Text = "Proyecto :"
        Me.lbProyecto.Visible = False
        '
        'busProyecto
        '
        Me.busProyecto.Agregar = False
        Me.busProyecto.CargarTodo = True
        Me.busProyecto.Codigo = Nothing
        Me.busProyecto.Descripcion = Nothing
        Me.busProyecto.Editar = False
        Me.busProyecto.Filtro = Nothing
        Me.busProyecto.Flag_Masivo = False
        Me.busProyecto.Flag_Sede_Central = False
        Me.busProyecto.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busProyecto.Location = New System.Drawing.Point(651, 36)
        Me.busProyecto.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimiento
        Me.busProyecto.Mostrar_Codigo = False
        Me.busProyecto.Name = "busProyecto"
        Me.busProyecto.Siguiente_Control = True
        Me.busProyecto.Size = New System.Drawing.Size(250, 22)
        Me.busProyecto.TabIndex = 11
        Me.busProyecto.Tabla = Nothing
        Me.busProyecto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proyecto
        Me.busProyecto.VerRegistro = False
        Me.busProyecto.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(585, 68)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl9.TabIndex = 2252
        Me.LabelControl9.Text = "Doc. Ref. :"
        Me.LabelControl9.Visible = False
        '
        'busDocRef
        '
        Me.busDocRef.Agregar = False
        Me.busDocRef.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.busDocRef.Appearance.Options.UseBackColor = True
        Me.busDocRef.CargarTodo = True
        Me.busDocRef.Codigo = Nothing
        Me.busDocRef.Descripcion = Nothing
        Me.busDocRef.Editar = False
        Me.busDocRef.Enabled = False
        Me.busDocRef.Filtro = Nothing
        Me.busDocRef.Flag_Masivo = False
        Me.busDocRef.Flag_Sede_Central = False
        Me.busDocRef.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busDocRef.Location = New System.Drawing.Point(651, 65)
        Me.busDocRef.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimiento
        Me.busDocRef.Mostrar_Codigo = False
        Me.busDocRef.Name = "busDocRef"
        Me.busDocRef.Siguiente_Control = True
        Me.busDocRef.Size = New System.Drawing.Size(186, 22)
        Me.busDocRef.TabIndex = 4
        Me.busDocRef.Tabla = Nothing
        Me.busDocRef.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.DocumentoRef
        Me.busDocRef.VerRegistro = False
        Me.busDocRef.Visible = False
        '
        'chIgvDiferido
        '
        Me.chIgvDiferido.EditValue = "N"
        Me.chIgvDiferido.Location = New System.Drawing.Point(789, 94)
        Me.chIgvDiferido.Name = "chIgvDiferido"
        Me.chIgvDiferido.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chIgvDiferido.Properties.Appearance.Options.UseFont = True
        Me.chIgvDiferido.Properties.Caption = "IGV Diferido"
        Me.chIgvDiferido.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chIgvDiferido.Properties.LookAndFeel.SkinName = "Black"
        Me.chIgvDiferido.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chIgvDiferido.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chIgvDiferido.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chIgvDiferido.Properties.ValueChecked = "S"
        Me.chIgvDiferido.Properties.ValueUnchecked = "N"
        Me.chIgvDiferido.Size = New System.Drawing.Size(112, 22)
        Me.chIgvDiferido.TabIndex = 2254
        Me.chIgvDiferido.TabStop = False
        Me.chIgvDiferido.Visible = False
        '
        'cboVendedor
        '
        Me.cboVendedor.Agregar = False
        Me.cboVendedor.CargarTodo = True
        Me.cboVendedor.Codigo = Nothing
        Me.cboVendedor.Descripcion = Nothing
        Me.cboVendedor.Editar = False
        Me.cboVendedor.Filtro = Nothing
        Me.cboVendedor.Flag_Masivo = False
        Me.cboVendedor.Flag_Sede_Central = False
        Me.cboVendedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedor.Location = New System.Drawing.Point(651, 8)
        Me.cboVendedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimiento
        Me.cboVendedor.Mostrar_Codigo = False
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Siguiente_Control = True
        Me.cboVendedor.Size = New System.Drawing.Size(250, 22)
        Me.cboVendedor.TabIndex = 2262
        Me.cboVendedor.Tabla = Nothing
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.cboVendedor.VerRegistro = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl7.Location = New System.Drawing.Point(584, 11)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl7.TabIndex = 2264
        Me.LabelControl7.Text = "Vendedor :"
        '
        'txtDescuentoGlobal
        '
        Me.txtDescuentoGlobal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDescuentoGlobal.EditValue = "0.00"
        Me.txtDescuentoGlobal.EnterMoveNextControl = True
        Me.txtDescuentoGlobal.Location = New System.Drawing.Point(407, 425)
        Me.txtDescuentoGlobal.Name = "txtDescuentoGlobal"
        Me.txtDescuentoGlobal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtDescuentoGlobal.Properties.Appearance.Options.UseFont = True
        Me.txtDescuentoGlobal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescuentoGlobal.Properties.DisplayFormat.FormatString = "n"
        Me.txtDescuentoGlobal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDescuentoGlobal.Properties.EditFormat.FormatString = "n"
        Me.txtDescuentoGlobal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDescuentoGlobal.Properties.Mask.EditMask = "n"
        Me.txtDescuentoGlobal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDescuentoGlobal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDescuentoGlobal.Size = New System.Drawing.Size(100, 22)
        Me.txtDescuentoGlobal.TabIndex = 2271
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(414, 409)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl11.TabIndex = 2272
        Me.LabelControl11.Text = "Dsctos Global"
        '
        'busAlmacen
        '
        Me.busAlmacen.EnterMoveNextControl = True
        Me.busAlmacen.Location = New System.Drawing.Point(88, 8)
        Me.busAlmacen.Name = "busAlmacen"
        Me.busAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.Appearance.Options.UseFont = True
        Me.busAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.busAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.busAlmacen.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.busAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.busAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.busAlmacen.Properties.DisplayMember = "almacen"
        Me.busAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.busAlmacen.Properties.NullText = ""
        Me.busAlmacen.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.busAlmacen.Properties.ShowFooter = False
        Me.busAlmacen.Properties.ShowHeader = False
        Me.busAlmacen.Properties.ValidateOnEnterKey = True
        Me.busAlmacen.Properties.ValueMember = "idalmacen"
        Me.busAlmacen.Size = New System.Drawing.Size(258, 21)
        Me.busAlmacen.TabIndex = 2279
        '
        'ConsignacionEdit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1046, 487)
        Me.Controls.Add(Me.busAlmacen)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtDescuentoGlobal)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cboVendedor)
        Me.Controls.Add(Me.chIgvDiferido)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.busDocRef)
        Me.Controls.Add(Me.lbProyecto)
        Me.Controls.Add(Me.busProyecto)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.cbIGV)
        Me.Controls.Add(Me.txtImpuesto)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.chIncluyeIGV)
        Me.Controls.Add(Me.btnCliente)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.txtDescuento)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtInafecto)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.txtSubTotal)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.busCliente)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.deFechaVencimiento)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "ConsignacionEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Doc. Venta"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInafecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chIncluyeIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chIgvDiferido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuentoGlobal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.busAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
