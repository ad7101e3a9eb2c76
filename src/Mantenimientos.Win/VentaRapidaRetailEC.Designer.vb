Partial Class VentaRapidaRetailEC
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VentaRapidaRetailEC))
        Me.colPrecioUnitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDecimal2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDecimal4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtDecimal = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtObs = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbTienda = New DevExpress.XtraBars.BarStaticItem()
        Me.lbTipoCambio = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.hideContainerLeft = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.EditorRow1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow3 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow4 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow5 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow6 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow7 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow8 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow9 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow10 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow11 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.peFoto = New DevExpress.XtraEditors.PictureEdit()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.btn2doProducto = New DevExpress.XtraEditors.SimpleButton()
        Me.cbDescuentosGlobales = New DevExpress.XtraEditors.LookUpEdit()
        Me.RadioGroupPromociones = New DevExpress.XtraEditors.RadioGroup()
        Me.lblMensajeDescuento = New DevExpress.XtraEditors.LabelControl()
        Me.lblPagaCon = New DevExpress.XtraEditors.LabelControl()
        Me.rgPagaCon = New DevExpress.XtraEditors.RadioGroup()
        Me.rgPuntos = New DevExpress.XtraEditors.RadioGroup()
        Me.lblPuntosAplicados = New DevExpress.XtraEditors.LabelControl()
        Me.rgMoneda = New DevExpress.XtraEditors.RadioGroup()
        Me.txtPuntosAplicados = New DevExpress.XtraEditors.TextEdit()
        Me.txtDsctoPrecio = New DevExpress.XtraEditors.TextEdit()
        Me.txtPuntosDisponibles = New DevExpress.XtraEditors.TextEdit()
        Me.lblPuntosDisponibles = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDsctoPorc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.lbSoles = New DevExpress.XtraEditors.LabelControl()
        Me.lbDolares = New DevExpress.XtraEditors.LabelControl()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.panelVentaRapida = New DevExpress.XtraEditors.PanelControl()
        Me.UcLetras = New Mantenimientos.Win.UC_Letras()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadRegalo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeDescuento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeDescuento2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCupon = New DevExpress.XtraEditors.LabelControl()
        Me.chkGuiaRemision = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrecioDistribuidor = New DevExpress.XtraEditors.CheckEdit()
        Me.btnEditarCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.cbConvenios = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbFecha = New DevExpress.XtraEditors.LabelControl()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonControl2 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCobrar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGuardarDetalle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecuperarDetalle = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNuevo = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProducto = New DevExpress.XtraBars.BarCheckItem()
        Me.btnVendedor = New DevExpress.XtraBars.BarCheckItem()
        Me.btnCliente = New DevExpress.XtraBars.BarCheckItem()
        Me.btnPorcDescuento = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeparacionGuardar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSeparacionListar = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVtaPersonal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVale = New DevExpress.XtraBars.BarCheckItem()
        Me.btnCupon = New DevExpress.XtraBars.BarCheckItem()
        Me.btnEliminarCupon = New DevExpress.XtraBars.BarCheckItem()
        Me.btnTicketRecaudacion = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetalleDescuentoCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.hideContainerBottom = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController()
        Me.lblNombreCliente = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtDecimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecimal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerLeft.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.cbDescuentosGlobales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroupPromociones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgPagaCon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgPuntos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuntosAplicados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDsctoPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuntosDisponibles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDsctoPorc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelVentaRapida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelVentaRapida.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.chkGuiaRemision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrecioDistribuidor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbConvenios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colPrecioUnitario
        '
        Me.colPrecioUnitario.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colPrecioUnitario.AppearanceCell.Options.UseFont = True
        Me.colPrecioUnitario.AppearanceCell.Options.UseTextOptions = True
        Me.colPrecioUnitario.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrecioUnitario.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colPrecioUnitario.AppearanceHeader.Options.UseFont = True
        Me.colPrecioUnitario.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrecioUnitario.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrecioUnitario.Caption = "P.Unit."
        Me.colPrecioUnitario.ColumnEdit = Me.txtDecimal2
        Me.colPrecioUnitario.DisplayFormat.FormatString = "n"
        Me.colPrecioUnitario.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrecioUnitario.FieldName = "precio_unitario"
        Me.colPrecioUnitario.GroupFormat.FormatString = "n"
        Me.colPrecioUnitario.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrecioUnitario.Name = "colPrecioUnitario"
        Me.colPrecioUnitario.OptionsColumn.AllowEdit = False
        Me.colPrecioUnitario.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precio_unitario", "{0: #,#0.00}")})
        Me.colPrecioUnitario.Visible = True
        Me.colPrecioUnitario.VisibleIndex = 2
        Me.colPrecioUnitario.Width = 68
        '
        'txtDecimal2
        '
        Me.txtDecimal2.AutoHeight = False
        Me.txtDecimal2.DisplayFormat.FormatString = "n"
        Me.txtDecimal2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDecimal2.EditFormat.FormatString = "n"
        Me.txtDecimal2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDecimal2.Mask.EditMask = "n"
        Me.txtDecimal2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDecimal2.Mask.UseMaskAsDisplayFormat = True
        Me.txtDecimal2.Name = "txtDecimal2"
        '
        'colStock
        '
        Me.colStock.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colStock.AppearanceCell.Options.UseFont = True
        Me.colStock.AppearanceCell.Options.UseTextOptions = True
        Me.colStock.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStock.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colStock.AppearanceHeader.Options.UseFont = True
        Me.colStock.AppearanceHeader.Options.UseTextOptions = True
        Me.colStock.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "stock"
        Me.colStock.Name = "colStock"
        Me.colStock.OptionsColumn.AllowEdit = False
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 9
        Me.colStock.Width = 62
        '
        'txtDecimal4
        '
        Me.txtDecimal4.AutoHeight = False
        Me.txtDecimal4.DisplayFormat.FormatString = "n"
        Me.txtDecimal4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDecimal4.EditFormat.FormatString = "n"
        Me.txtDecimal4.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDecimal4.Mask.EditMask = "n"
        Me.txtDecimal4.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDecimal4.Mask.UseMaskAsDisplayFormat = True
        Me.txtDecimal4.Name = "txtDecimal4"
        '
        'txtDecimal
        '
        Me.txtDecimal.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDecimal.Appearance.Options.UseFont = True
        Me.txtDecimal.Appearance.Options.UseTextOptions = True
        Me.txtDecimal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDecimal.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDecimal.AppearanceFocused.Options.UseFont = True
        Me.txtDecimal.AppearanceFocused.Options.UseTextOptions = True
        Me.txtDecimal.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDecimal.AutoHeight = False
        Me.txtDecimal.DisplayFormat.FormatString = "n"
        Me.txtDecimal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDecimal.EditFormat.FormatString = "n"
        Me.txtDecimal.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDecimal.Mask.EditMask = "n"
        Me.txtDecimal.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDecimal.Mask.UseMaskAsDisplayFormat = True
        Me.txtDecimal.Name = "txtDecimal"
        '
        'txtObs
        '
        Me.txtObs.Appearance.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.txtObs.Appearance.Options.UseFont = True
        Me.txtObs.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.txtObs.AppearanceFocused.Options.UseFont = True
        Me.txtObs.AutoHeight = False
        Me.txtObs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs.EditFormat.FormatString = "[0-9a-fA-F]"
        Me.txtObs.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtObs.Name = "txtObs"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Blueprint"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbTipoCambio, Me.lbTienda})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 74
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.lbTienda), New DevExpress.XtraBars.LinkPersistInfo(Me.lbTipoCambio)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbTienda
        '
        Me.lbTienda.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbTienda.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbTienda.Id = 73
        Me.lbTienda.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbTienda.ItemAppearance.Normal.Options.UseFont = True
        Me.lbTienda.Name = "lbTienda"
        Me.lbTienda.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lbTipoCambio
        '
        Me.lbTipoCambio.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lbTipoCambio.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbTipoCambio.Caption = "T.C. : 0.0"
        Me.lbTipoCambio.Id = 19
        Me.lbTipoCambio.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTipoCambio.ItemAppearance.Normal.Options.UseFont = True
        Me.lbTipoCambio.Name = "lbTipoCambio"
        Me.lbTipoCambio.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.ForeColor = System.Drawing.Color.Black
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseForeColor = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.ForeColor = System.Drawing.Color.Black
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseForeColor = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.ForeColor = System.Drawing.Color.Black
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Options.UseForeColor = True
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blueprint"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1221, 27)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 590)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1221, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 27)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 563)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1221, 27)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 563)
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerLeft})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel2})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerLeft
        '
        Me.hideContainerLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.hideContainerLeft.Controls.Add(Me.DockPanel1)
        Me.hideContainerLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.hideContainerLeft.Location = New System.Drawing.Point(0, 27)
        Me.hideContainerLeft.Name = "hideContainerLeft"
        Me.hideContainerLeft.Size = New System.Drawing.Size(23, 462)
        Me.hideContainerLeft.Visible = False
        '
        'DockPanel1
        '
        Me.DockPanel1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DockPanel1.Appearance.Options.UseFont = True
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("a8c8ccab-628b-4645-bfb7-202616357e00")
        Me.DockPanel1.Location = New System.Drawing.Point(-200, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockRight = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 462)
        Me.DockPanel1.Text = "Datos del Producto"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.VGridControl1)
        Me.DockPanel1_Container.Controls.Add(Me.peFoto)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(7, 31)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(186, 424)
        Me.DockPanel1_Container.TabIndex = 150
        '
        'VGridControl1
        '
        Me.VGridControl1.Appearance.BandBorder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.BandBorder.Options.UseFont = True
        Me.VGridControl1.Appearance.Category.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.VGridControl1.Appearance.Category.BorderColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.VGridControl1.Appearance.Category.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.Category.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.Category.Options.UseBackColor = True
        Me.VGridControl1.Appearance.Category.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.Category.Options.UseFont = True
        Me.VGridControl1.Appearance.Category.Options.UseForeColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.VGridControl1.Appearance.CategoryExpandButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.VGridControl1.Appearance.CategoryExpandButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseBackColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.CategoryExpandButton.Options.UseFont = True
        Me.VGridControl1.Appearance.DisabledRecordValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.DisabledRecordValue.Options.UseFont = True
        Me.VGridControl1.Appearance.DisabledRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.DisabledRow.Options.UseFont = True
        Me.VGridControl1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.VGridControl1.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.VGridControl1.Appearance.Empty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.Empty.Options.UseBackColor = True
        Me.VGridControl1.Appearance.Empty.Options.UseFont = True
        Me.VGridControl1.Appearance.ExpandButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.VGridControl1.Appearance.ExpandButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.VGridControl1.Appearance.ExpandButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ExpandButton.Options.UseBackColor = True
        Me.VGridControl1.Appearance.ExpandButton.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.ExpandButton.Options.UseFont = True
        Me.VGridControl1.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.VGridControl1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedCell.Options.UseFont = True
        Me.VGridControl1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.VGridControl1.Appearance.FocusedRecord.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.VGridControl1.Appearance.FocusedRecord.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.FocusedRecord.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedRecord.Options.UseFont = True
        Me.VGridControl1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.VGridControl1.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.VGridControl1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.VGridControl1.Appearance.FocusedRow.Options.UseFont = True
        Me.VGridControl1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.VGridControl1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.VGridControl1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.VGridControl1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.VGridControl1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.VGridControl1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.VGridControl1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.VGridControl1.Appearance.HorzLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.HorzLine.Options.UseBackColor = True
        Me.VGridControl1.Appearance.HorzLine.Options.UseFont = True
        Me.VGridControl1.Appearance.ModifiedRecordValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ModifiedRecordValue.Options.UseFont = True
        Me.VGridControl1.Appearance.ModifiedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ModifiedRow.Options.UseFont = True
        Me.VGridControl1.Appearance.PressedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.PressedRow.Options.UseFont = True
        Me.VGridControl1.Appearance.ReadOnlyRecordValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ReadOnlyRecordValue.Options.UseFont = True
        Me.VGridControl1.Appearance.ReadOnlyRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.ReadOnlyRow.Options.UseFont = True
        Me.VGridControl1.Appearance.RecordValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.VGridControl1.Appearance.RecordValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.RecordValue.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.RecordValue.Options.UseBackColor = True
        Me.VGridControl1.Appearance.RecordValue.Options.UseFont = True
        Me.VGridControl1.Appearance.RecordValue.Options.UseForeColor = True
        Me.VGridControl1.Appearance.RowHeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.VGridControl1.Appearance.RowHeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.VGridControl1.Appearance.RowHeaderPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.RowHeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseBackColor = True
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseFont = True
        Me.VGridControl1.Appearance.RowHeaderPanel.Options.UseForeColor = True
        Me.VGridControl1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.VGridControl1.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.VGridControl1.Appearance.VertLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VGridControl1.Appearance.VertLine.Options.UseBackColor = True
        Me.VGridControl1.Appearance.VertLine.Options.UseBorderColor = True
        Me.VGridControl1.Appearance.VertLine.Options.UseFont = True
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.VGridControl1.Location = New System.Drawing.Point(0, 205)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.RecordWidth = 149
        Me.VGridControl1.RowHeaderWidth = 87
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.EditorRow1, Me.EditorRow2, Me.EditorRow3, Me.EditorRow4, Me.EditorRow5, Me.EditorRow6, Me.EditorRow7, Me.EditorRow8, Me.EditorRow9, Me.EditorRow10, Me.EditorRow11})
        Me.VGridControl1.Size = New System.Drawing.Size(186, 219)
        Me.VGridControl1.TabIndex = 37
        Me.VGridControl1.TabStop = False
        '
        'EditorRow1
        '
        Me.EditorRow1.Name = "EditorRow1"
        Me.EditorRow1.Properties.Caption = "Codigo"
        Me.EditorRow1.Properties.FieldName = "codigo_producto"
        Me.EditorRow1.Properties.ReadOnly = True
        '
        'EditorRow2
        '
        Me.EditorRow2.Name = "EditorRow2"
        Me.EditorRow2.Properties.Caption = "Producto"
        Me.EditorRow2.Properties.FieldName = "producto"
        Me.EditorRow2.Properties.ReadOnly = True
        '
        'EditorRow3
        '
        Me.EditorRow3.Name = "EditorRow3"
        Me.EditorRow3.Properties.Caption = "U.M."
        Me.EditorRow3.Properties.FieldName = "unimed"
        Me.EditorRow3.Properties.ReadOnly = True
        '
        'EditorRow4
        '
        Me.EditorRow4.Name = "EditorRow4"
        Me.EditorRow4.Properties.Caption = "color"
        Me.EditorRow4.Properties.FieldName = "color"
        Me.EditorRow4.Properties.ReadOnly = True
        '
        'EditorRow5
        '
        Me.EditorRow5.Height = 17
        Me.EditorRow5.Name = "EditorRow5"
        Me.EditorRow5.Properties.Caption = "Diseño"
        Me.EditorRow5.Properties.FieldName = "diseno"
        Me.EditorRow5.Properties.ReadOnly = True
        '
        'EditorRow6
        '
        Me.EditorRow6.Name = "EditorRow6"
        Me.EditorRow6.Properties.Caption = "Marca"
        Me.EditorRow6.Properties.FieldName = "marca"
        Me.EditorRow6.Properties.ReadOnly = True
        '
        'EditorRow7
        '
        Me.EditorRow7.Name = "EditorRow7"
        Me.EditorRow7.Properties.Caption = "Modelo"
        Me.EditorRow7.Properties.FieldName = "modelo"
        Me.EditorRow7.Properties.ReadOnly = True
        '
        'EditorRow8
        '
        Me.EditorRow8.Name = "EditorRow8"
        Me.EditorRow8.Properties.Caption = "Temporada"
        Me.EditorRow8.Properties.FieldName = "temporada"
        Me.EditorRow8.Properties.ReadOnly = True
        '
        'EditorRow9
        '
        Me.EditorRow9.Name = "EditorRow9"
        Me.EditorRow9.Properties.Caption = "Categoria"
        Me.EditorRow9.Properties.FieldName = "categoria"
        Me.EditorRow9.Properties.ReadOnly = True
        '
        'EditorRow10
        '
        Me.EditorRow10.Name = "EditorRow10"
        Me.EditorRow10.Properties.Caption = "Linea"
        Me.EditorRow10.Properties.FieldName = "linea"
        Me.EditorRow10.Properties.ReadOnly = True
        '
        'EditorRow11
        '
        Me.EditorRow11.Name = "EditorRow11"
        Me.EditorRow11.Properties.Caption = "Sub Linea"
        Me.EditorRow11.Properties.FieldName = "sublinea"
        Me.EditorRow11.Properties.ReadOnly = True
        '
        'peFoto
        '
        Me.peFoto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.peFoto.Location = New System.Drawing.Point(0, 0)
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.peFoto.Size = New System.Drawing.Size(186, 199)
        Me.peFoto.TabIndex = 5000
        '
        'DockPanel2
        '
        Me.DockPanel2.Appearance.ForeColor = System.Drawing.Color.White
        Me.DockPanel2.Appearance.Options.UseForeColor = True
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DockPanel2.ID = New System.Guid("d6dcfa37-77b6-477d-90fa-1a1a9ddde512")
        Me.DockPanel2.Location = New System.Drawing.Point(23, 27)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.AllowDockBottom = False
        Me.DockPanel2.Options.AllowDockFill = False
        Me.DockPanel2.Options.AllowDockLeft = False
        Me.DockPanel2.Options.AllowDockRight = False
        Me.DockPanel2.Options.AllowFloating = False
        Me.DockPanel2.Options.FloatOnDblClick = False
        Me.DockPanel2.Options.ShowAutoHideButton = False
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.Options.ShowMaximizeButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(200, 133)
        Me.DockPanel2.Size = New System.Drawing.Size(1198, 133)
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.btn2doProducto)
        Me.DockPanel2_Container.Controls.Add(Me.cbDescuentosGlobales)
        Me.DockPanel2_Container.Controls.Add(Me.RadioGroupPromociones)
        Me.DockPanel2_Container.Controls.Add(Me.lblMensajeDescuento)
        Me.DockPanel2_Container.Controls.Add(Me.lblPagaCon)
        Me.DockPanel2_Container.Controls.Add(Me.rgPagaCon)
        Me.DockPanel2_Container.Controls.Add(Me.rgPuntos)
        Me.DockPanel2_Container.Controls.Add(Me.lblPuntosAplicados)
        Me.DockPanel2_Container.Controls.Add(Me.rgMoneda)
        Me.DockPanel2_Container.Controls.Add(Me.txtPuntosAplicados)
        Me.DockPanel2_Container.Controls.Add(Me.txtDsctoPrecio)
        Me.DockPanel2_Container.Controls.Add(Me.txtPuntosDisponibles)
        Me.DockPanel2_Container.Controls.Add(Me.lblPuntosDisponibles)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl1)
        Me.DockPanel2_Container.Controls.Add(Me.txtDsctoPorc)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl13)
        Me.DockPanel2_Container.Controls.Add(Me.lbSoles)
        Me.DockPanel2_Container.Controls.Add(Me.lbDolares)
        Me.DockPanel2_Container.Controls.Add(Me.cmdSalir)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(7, 31)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(1184, 95)
        Me.DockPanel2_Container.TabIndex = 126
        '
        'btn2doProducto
        '
        Me.btn2doProducto.Image = CType(resources.GetObject("btn2doProducto.Image"), System.Drawing.Image)
        Me.btn2doProducto.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btn2doProducto.Location = New System.Drawing.Point(238, 24)
        Me.btn2doProducto.Name = "btn2doProducto"
        Me.btn2doProducto.Size = New System.Drawing.Size(45, 45)
        Me.btn2doProducto.TabIndex = 254
        Me.btn2doProducto.TabStop = False
        Me.btn2doProducto.Visible = False
        '
        'cbDescuentosGlobales
        '
        Me.cbDescuentosGlobales.EnterMoveNextControl = True
        Me.cbDescuentosGlobales.Location = New System.Drawing.Point(10, 72)
        Me.cbDescuentosGlobales.Name = "cbDescuentosGlobales"
        Me.cbDescuentosGlobales.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cbDescuentosGlobales.Properties.Appearance.Options.UseFont = True
        Me.cbDescuentosGlobales.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDescuentosGlobales.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbDescuentosGlobales.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDescuentosGlobales.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbDescuentosGlobales.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDescuentosGlobales.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbDescuentosGlobales.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDescuentosGlobales.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbDescuentosGlobales.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDescuentosGlobales.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbDescuentosGlobales.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbDescuentosGlobales.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cbDescuentosGlobales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbDescuentosGlobales.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmotor", "idmotor", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TipoDescuento", "TipoDescuento"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descuento", "Descuento", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbDescuentosGlobales.Properties.DisplayMember = "TipoDescuento"
        Me.cbDescuentosGlobales.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.cbDescuentosGlobales.Properties.NullText = ""
        Me.cbDescuentosGlobales.Properties.ShowFooter = False
        Me.cbDescuentosGlobales.Properties.ShowHeader = False
        Me.cbDescuentosGlobales.Properties.ValueMember = "idmotor"
        Me.cbDescuentosGlobales.Size = New System.Drawing.Size(334, 22)
        Me.cbDescuentosGlobales.TabIndex = 2397
        Me.cbDescuentosGlobales.Visible = False
        '
        'RadioGroupPromociones
        '
        Me.RadioGroupPromociones.Anchor = CType((System.Windows.Forms.AnchorStyles.Top _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioGroupPromociones.Location = New System.Drawing.Point(772, 46)
        Me.RadioGroupPromociones.MenuManager = Me.BarManager1
        Me.RadioGroupPromociones.Name = "RadioGroupPromociones"
        Me.RadioGroupPromociones.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroupPromociones.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioGroupPromociones.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.RadioGroupPromociones.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroupPromociones.Properties.Appearance.Options.UseFont = True
        Me.RadioGroupPromociones.Properties.Appearance.Options.UseForeColor = True
        Me.RadioGroupPromociones.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroupPromociones.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RadioGroupPromociones.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.RadioGroupPromociones.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RadioGroupPromociones.Size = New System.Drawing.Size(408, 26)
        Me.RadioGroupPromociones.TabIndex = 147
        Me.RadioGroupPromociones.Visible = False
        '
        'lblMensajeDescuento
        '
        Me.lblMensajeDescuento.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensajeDescuento.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblMensajeDescuento.Location = New System.Drawing.Point(238, 8)
        Me.lblMensajeDescuento.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblMensajeDescuento.Name = "lblMensajeDescuento"
        Me.lblMensajeDescuento.Size = New System.Drawing.Size(78, 22)
        Me.lblMensajeDescuento.TabIndex = 149
        Me.lblMensajeDescuento.Text = "SSSSSS"
        Me.lblMensajeDescuento.Visible = False
        '
        'lblPagaCon
        '
        Me.lblPagaCon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPagaCon.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPagaCon.Location = New System.Drawing.Point(943, 74)
        Me.lblPagaCon.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPagaCon.Name = "lblPagaCon"
        Me.lblPagaCon.Size = New System.Drawing.Size(83, 19)
        Me.lblPagaCon.TabIndex = 147
        Me.lblPagaCon.Text = "Pago con :"
        Me.lblPagaCon.Visible = False
        '
        'rgPagaCon
        '
        Me.rgPagaCon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgPagaCon.EditValue = "P"
        Me.rgPagaCon.Location = New System.Drawing.Point(1033, 71)
        Me.rgPagaCon.MenuManager = Me.BarManager1
        Me.rgPagaCon.Name = "rgPagaCon"
        Me.rgPagaCon.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPagaCon.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.rgPagaCon.Properties.Appearance.Options.UseBackColor = True
        Me.rgPagaCon.Properties.Appearance.Options.UseFont = True
        Me.rgPagaCon.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgPagaCon.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Puntos"), New DevExpress.XtraEditors.Controls.RadioGroupItem("V", "Vales")})
        Me.rgPagaCon.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.rgPagaCon.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgPagaCon.Size = New System.Drawing.Size(151, 26)
        Me.rgPagaCon.TabIndex = 146
        Me.rgPagaCon.Visible = False
        '
        'rgPuntos
        '
        Me.rgPuntos.EditValue = "N"
        Me.rgPuntos.Location = New System.Drawing.Point(310, 72)
        Me.rgPuntos.MenuManager = Me.BarManager1
        Me.rgPuntos.Name = "rgPuntos"
        Me.rgPuntos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPuntos.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.rgPuntos.Properties.Appearance.Options.UseBackColor = True
        Me.rgPuntos.Properties.Appearance.Options.UseFont = True
        Me.rgPuntos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgPuntos.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Aplicar Puntos"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Acumular", False)})
        Me.rgPuntos.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.rgPuntos.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgPuntos.Size = New System.Drawing.Size(246, 26)
        Me.rgPuntos.TabIndex = 145
        Me.rgPuntos.Visible = False
        '
        'lblPuntosAplicados
        '
        Me.lblPuntosAplicados.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntosAplicados.Location = New System.Drawing.Point(504, 42)
        Me.lblPuntosAplicados.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPuntosAplicados.Name = "lblPuntosAplicados"
        Me.lblPuntosAplicados.Size = New System.Drawing.Size(152, 19)
        Me.lblPuntosAplicados.TabIndex = 148
        Me.lblPuntosAplicados.Text = "Puntos por Aplicar :"
        Me.lblPuntosAplicados.Visible = False
        '
        'rgMoneda
        '
        Me.rgMoneda.EditValue = "01"
        Me.rgMoneda.Location = New System.Drawing.Point(-1, 75)
        Me.rgMoneda.MenuManager = Me.BarManager1
        Me.rgMoneda.Name = "rgMoneda"
        Me.rgMoneda.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.rgMoneda.Properties.Appearance.Options.UseBackColor = True
        Me.rgMoneda.Properties.Appearance.Options.UseFont = True
        Me.rgMoneda.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgMoneda.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("01", "Nuevos Soles S/."), New DevExpress.XtraEditors.Controls.RadioGroupItem("02", "Dolares US$")})
        Me.rgMoneda.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.rgMoneda.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgMoneda.Size = New System.Drawing.Size(277, 22)
        Me.rgMoneda.TabIndex = 126
        Me.rgMoneda.Visible = False
        '
        'txtPuntosAplicados
        '
        Me.txtPuntosAplicados.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtPuntosAplicados.Enabled = False
        Me.txtPuntosAplicados.Location = New System.Drawing.Point(660, 36)
        Me.txtPuntosAplicados.Name = "txtPuntosAplicados"
        Me.txtPuntosAplicados.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtPuntosAplicados.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntosAplicados.Properties.Appearance.Options.UseBackColor = True
        Me.txtPuntosAplicados.Properties.Appearance.Options.UseFont = True
        Me.txtPuntosAplicados.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPuntosAplicados.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPuntosAplicados.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPuntosAplicados.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.Black
        Me.txtPuntosAplicados.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntosAplicados.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPuntosAplicados.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.txtPuntosAplicados.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPuntosAplicados.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPuntosAplicados.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPuntosAplicados.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtPuntosAplicados.Properties.DisplayFormat.FormatString = "n"
        Me.txtPuntosAplicados.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPuntosAplicados.Properties.EditFormat.FormatString = "n"
        Me.txtPuntosAplicados.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPuntosAplicados.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.txtPuntosAplicados.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPuntosAplicados.Properties.Mask.EditMask = "n"
        Me.txtPuntosAplicados.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPuntosAplicados.Properties.ReadOnly = True
        Me.txtPuntosAplicados.Size = New System.Drawing.Size(100, 30)
        Me.txtPuntosAplicados.TabIndex = 147
        Me.txtPuntosAplicados.TabStop = False
        Me.txtPuntosAplicados.Visible = False
        '
        'txtDsctoPrecio
        '
        Me.txtDsctoPrecio.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtDsctoPrecio.Enabled = False
        Me.txtDsctoPrecio.Location = New System.Drawing.Point(131, 36)
        Me.txtDsctoPrecio.Name = "txtDsctoPrecio"
        Me.txtDsctoPrecio.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtDsctoPrecio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDsctoPrecio.Properties.Appearance.Options.UseBackColor = True
        Me.txtDsctoPrecio.Properties.Appearance.Options.UseFont = True
        Me.txtDsctoPrecio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDsctoPrecio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDsctoPrecio.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDsctoPrecio.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.Black
        Me.txtDsctoPrecio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDsctoPrecio.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtDsctoPrecio.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.txtDsctoPrecio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDsctoPrecio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDsctoPrecio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDsctoPrecio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtDsctoPrecio.Properties.DisplayFormat.FormatString = "n"
        Me.txtDsctoPrecio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDsctoPrecio.Properties.EditFormat.FormatString = "n"
        Me.txtDsctoPrecio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDsctoPrecio.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.txtDsctoPrecio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDsctoPrecio.Properties.Mask.EditMask = "n"
        Me.txtDsctoPrecio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDsctoPrecio.Properties.ReadOnly = True
        Me.txtDsctoPrecio.Size = New System.Drawing.Size(100, 30)
        Me.txtDsctoPrecio.TabIndex = 125
        Me.txtDsctoPrecio.TabStop = False
        '
        'txtPuntosDisponibles
        '
        Me.txtPuntosDisponibles.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtPuntosDisponibles.Enabled = False
        Me.txtPuntosDisponibles.Location = New System.Drawing.Point(660, 3)
        Me.txtPuntosDisponibles.Name = "txtPuntosDisponibles"
        Me.txtPuntosDisponibles.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtPuntosDisponibles.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntosDisponibles.Properties.Appearance.Options.UseBackColor = True
        Me.txtPuntosDisponibles.Properties.Appearance.Options.UseFont = True
        Me.txtPuntosDisponibles.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPuntosDisponibles.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPuntosDisponibles.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPuntosDisponibles.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.Black
        Me.txtPuntosDisponibles.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntosDisponibles.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPuntosDisponibles.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.txtPuntosDisponibles.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPuntosDisponibles.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPuntosDisponibles.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPuntosDisponibles.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtPuntosDisponibles.Properties.DisplayFormat.FormatString = "n"
        Me.txtPuntosDisponibles.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPuntosDisponibles.Properties.EditFormat.FormatString = "n"
        Me.txtPuntosDisponibles.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPuntosDisponibles.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.txtPuntosDisponibles.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPuntosDisponibles.Properties.Mask.EditMask = "n"
        Me.txtPuntosDisponibles.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPuntosDisponibles.Properties.ReadOnly = True
        Me.txtPuntosDisponibles.Size = New System.Drawing.Size(100, 30)
        Me.txtPuntosDisponibles.TabIndex = 145
        Me.txtPuntosDisponibles.TabStop = False
        Me.txtPuntosDisponibles.Visible = False
        '
        'lblPuntosDisponibles
        '
        Me.lblPuntosDisponibles.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntosDisponibles.Location = New System.Drawing.Point(496, 8)
        Me.lblPuntosDisponibles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPuntosDisponibles.Name = "lblPuntosDisponibles"
        Me.lblPuntosDisponibles.Size = New System.Drawing.Size(160, 19)
        Me.lblPuntosDisponibles.TabIndex = 146
        Me.lblPuntosDisponibles.Text = "Puntos Disponibles :"
        Me.lblPuntosDisponibles.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(30, 41)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(97, 19)
        Me.LabelControl1.TabIndex = 124
        Me.LabelControl1.Text = "Dscto Total :"
        '
        'txtDsctoPorc
        '
        Me.txtDsctoPorc.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtDsctoPorc.Enabled = False
        Me.txtDsctoPorc.Location = New System.Drawing.Point(131, 3)
        Me.txtDsctoPorc.Name = "txtDsctoPorc"
        Me.txtDsctoPorc.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtDsctoPorc.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDsctoPorc.Properties.Appearance.Options.UseBackColor = True
        Me.txtDsctoPorc.Properties.Appearance.Options.UseFont = True
        Me.txtDsctoPorc.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDsctoPorc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDsctoPorc.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDsctoPorc.Properties.AppearanceReadOnly.BorderColor = System.Drawing.Color.Black
        Me.txtDsctoPorc.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDsctoPorc.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtDsctoPorc.Properties.AppearanceReadOnly.Options.UseBorderColor = True
        Me.txtDsctoPorc.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDsctoPorc.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDsctoPorc.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDsctoPorc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtDsctoPorc.Properties.DisplayFormat.FormatString = "n"
        Me.txtDsctoPorc.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDsctoPorc.Properties.EditFormat.FormatString = "n"
        Me.txtDsctoPorc.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDsctoPorc.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.txtDsctoPorc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDsctoPorc.Properties.Mask.EditMask = "n"
        Me.txtDsctoPorc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDsctoPorc.Properties.ReadOnly = True
        Me.txtDsctoPorc.Size = New System.Drawing.Size(100, 30)
        Me.txtDsctoPorc.TabIndex = 104
        Me.txtDsctoPorc.TabStop = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Location = New System.Drawing.Point(10, 7)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(117, 19)
        Me.LabelControl13.TabIndex = 38
        Me.LabelControl13.Text = "Dscto Total % :"
        '
        'lbSoles
        '
        Me.lbSoles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSoles.Appearance.BorderColor = System.Drawing.Color.Black
        Me.lbSoles.Appearance.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSoles.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbSoles.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbSoles.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lbSoles.Location = New System.Drawing.Point(772, 6)
        Me.lbSoles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbSoles.Name = "lbSoles"
        Me.lbSoles.Size = New System.Drawing.Size(200, 38)
        Me.lbSoles.TabIndex = 21
        Me.lbSoles.Text = "S/. 0.00"
        '
        'lbDolares
        '
        Me.lbDolares.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbDolares.Appearance.BorderColor = System.Drawing.Color.Black
        Me.lbDolares.Appearance.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDolares.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbDolares.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbDolares.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lbDolares.Location = New System.Drawing.Point(980, 6)
        Me.lbDolares.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbDolares.Name = "lbDolares"
        Me.lbDolares.Size = New System.Drawing.Size(200, 38)
        Me.lbDolares.TabIndex = 21
        Me.lbDolares.Text = "US$ 0.00"
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-314, 12)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(48, 17)
        Me.cmdSalir.TabIndex = 123
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.DigitalFont
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'Timer1
        '
        '
        'panelVentaRapida
        '
        Me.panelVentaRapida.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panelVentaRapida.Controls.Add(Me.UcLetras)
        Me.panelVentaRapida.Controls.Add(Me.GridControl1)
        Me.panelVentaRapida.Controls.Add(Me.SplitContainerControl1)
        Me.panelVentaRapida.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelVentaRapida.Location = New System.Drawing.Point(23, 160)
        Me.panelVentaRapida.Name = "panelVentaRapida"
        Me.panelVentaRapida.Size = New System.Drawing.Size(1198, 329)
        Me.panelVentaRapida.TabIndex = 135
        '
        'UcLetras
        '
        Me.UcLetras.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.UcLetras.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UcLetras.Appearance.Options.UseBackColor = True
        Me.UcLetras.Appearance.Options.UseFont = True
        Me.UcLetras.Appearance.Options.UseTextOptions = True
        Me.UcLetras.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.UcLetras.EditValue = Nothing
        Me.UcLetras.Fuente = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UcLetras.Largo = 0
        Me.UcLetras.Location = New System.Drawing.Point(119, 104)
        Me.UcLetras.LookAndFeel.SkinName = "Blueprint"
        Me.UcLetras.LookAndFeel.UseDefaultLookAndFeel = False
        Me.UcLetras.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.UcLetras.Name = "UcLetras"
        Me.UcLetras.Password = False
        Me.UcLetras.Size = New System.Drawing.Size(467, 28)
        Me.UcLetras.TabIndex = 56
        Me.UcLetras.TabStop = False
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.LookAndFeel.SkinName = "Blueprint"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1198, 234)
        Me.GridControl1.TabIndex = 189
        Me.GridControl1.TabStop = False
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView2.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView2.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.Empty.Options.UseBackColor = True
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.GridView2.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.GridView2.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.EvenRow.Options.UseBorderColor = True
        Me.GridView2.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView2.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView2.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView2.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView2.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.GridView2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView2.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView2.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GridView2.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GridView2.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView2.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView2.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView2.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView2.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView2.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GridView2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridView2.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView2.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView2.Appearance.HorzLine.Options.UseBorderColor = True
        Me.GridView2.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView2.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView2.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.Options.UseBorderColor = True
        Me.GridView2.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView2.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.GridView2.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.GridView2.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.GridView2.Appearance.Preview.Options.UseBackColor = True
        Me.GridView2.Appearance.Preview.Options.UseFont = True
        Me.GridView2.Appearance.Preview.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.Row.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView2.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.GridView2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridView2.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridView2.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView2.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView2.Appearance.VertLine.Options.UseBorderColor = True
        Me.GridView2.ColumnPanelRowHeight = 30
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.colCodigo, Me.colNombre, Me.colCantidad, Me.colCantidadRegalo, Me.GridColumn10, Me.colPrecioUnitario, Me.GridColumn12, Me.colPorcentajeDescuento, Me.GridColumn13, Me.GridColumn8, Me.GridColumn9, Me.GridColumn11, Me.colStock, Me.GridColumn6, Me.GridColumn1, Me.GridColumn3, Me.GridColumn15, Me.GridColumn32, Me.GridColumn4, Me.GridColumn5, Me.GridColumn7, Me.colPorcentajeDescuento1, Me.colPorcentajeDescuento2, Me.GridColumn14, Me.GridColumn16, Me.GridColumn17})
        Me.GridView2.FixedLineWidth = 1
        Me.GridView2.FooterPanelHeight = 30
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Appearance.Options.UseTextOptions = True
        StyleFormatCondition1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        StyleFormatCondition1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        StyleFormatCondition1.Column = Me.colPrecioUnitario
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = 0
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.PeachPuff
        StyleFormatCondition2.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Appearance.Options.UseFont = True
        StyleFormatCondition2.Appearance.Options.UseTextOptions = True
        StyleFormatCondition2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colStock
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Less
        StyleFormatCondition2.Value1 = 1
        Me.GridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.GroupFormat = "{2}  {1}"
        Me.GridView2.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView2.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsPrint.PrintDetails = True
        Me.GridView2.OptionsPrint.PrintFilterInfo = True
        Me.GridView2.OptionsSelection.InvertSelection = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.PaintStyleName = "Web"
        Me.GridView2.RowHeight = 30
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "codigo_detalle"
        Me.GridColumn2.FieldName = "codigo_detalle"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Width = 101
        '
        'colCodigo
        '
        Me.colCodigo.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colCodigo.AppearanceCell.Options.UseFont = True
        Me.colCodigo.AppearanceCell.Options.UseTextOptions = True
        Me.colCodigo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCodigo.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colCodigo.AppearanceHeader.Options.UseFont = True
        Me.colCodigo.AppearanceHeader.Options.UseTextOptions = True
        Me.colCodigo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "codigo_producto"
        Me.colCodigo.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.colCodigo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_inafecto", "Inafecto: {0: #,#0.00}")})
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.colCodigo.Width = 82
        '
        'colNombre
        '
        Me.colNombre.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colNombre.AppearanceCell.Options.UseFont = True
        Me.colNombre.AppearanceCell.Options.UseTextOptions = True
        Me.colNombre.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colNombre.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colNombre.AppearanceHeader.Options.UseFont = True
        Me.colNombre.AppearanceHeader.Options.UseTextOptions = True
        Me.colNombre.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNombre.Caption = "Descripción"
        Me.colNombre.FieldName = "producto"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.OptionsColumn.AllowEdit = False
        Me.colNombre.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_afecto", "Afecto: {0: #,#0.00}")})
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 7
        Me.colNombre.Width = 110
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colCantidad.AppearanceCell.Options.UseFont = True
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidad.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colCantidad.AppearanceHeader.Options.UseFont = True
        Me.colCantidad.AppearanceHeader.Options.UseTextOptions = True
        Me.colCantidad.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.ColumnEdit = Me.txtDecimal
        Me.colCantidad.DisplayFormat.FormatString = "n"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.GroupFormat.FormatString = "n"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#0}")})
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 1
        Me.colCantidad.Width = 58
        '
        'colCantidadRegalo
        '
        Me.colCantidadRegalo.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colCantidadRegalo.AppearanceCell.Options.UseFont = True
        Me.colCantidadRegalo.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidadRegalo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidadRegalo.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colCantidadRegalo.AppearanceHeader.Options.UseFont = True
        Me.colCantidadRegalo.AppearanceHeader.Options.UseTextOptions = True
        Me.colCantidadRegalo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCantidadRegalo.Caption = "Regalo"
        Me.colCantidadRegalo.ColumnEdit = Me.txtDecimal
        Me.colCantidadRegalo.DisplayFormat.FormatString = "n"
        Me.colCantidadRegalo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadRegalo.FieldName = "cantidad_regalo"
        Me.colCantidadRegalo.GroupFormat.FormatString = "n"
        Me.colCantidadRegalo.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadRegalo.Name = "colCantidadRegalo"
        Me.colCantidadRegalo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_regalo", "{0: #,#0}")})
        Me.colCantidadRegalo.Visible = True
        Me.colCantidadRegalo.VisibleIndex = 6
        Me.colCantidadRegalo.Width = 72
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "precio_unitario_real"
        Me.GridColumn10.ColumnEdit = Me.txtDecimal
        Me.GridColumn10.FieldName = "precio_unitario_real"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Width = 133
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "porc_descuento_real"
        Me.GridColumn12.ColumnEdit = Me.txtDecimal
        Me.GridColumn12.FieldName = "porc_descuento_real"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Width = 138
        '
        'colPorcentajeDescuento
        '
        Me.colPorcentajeDescuento.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colPorcentajeDescuento.AppearanceCell.Options.UseFont = True
        Me.colPorcentajeDescuento.AppearanceCell.Options.UseTextOptions = True
        Me.colPorcentajeDescuento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPorcentajeDescuento.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colPorcentajeDescuento.AppearanceHeader.Options.UseFont = True
        Me.colPorcentajeDescuento.AppearanceHeader.Options.UseTextOptions = True
        Me.colPorcentajeDescuento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPorcentajeDescuento.Caption = "% Dscto"
        Me.colPorcentajeDescuento.ColumnEdit = Me.txtDecimal4
        Me.colPorcentajeDescuento.DisplayFormat.FormatString = "#0.00##"
        Me.colPorcentajeDescuento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcentajeDescuento.FieldName = "porc_descuento"
        Me.colPorcentajeDescuento.GroupFormat.FormatString = "#0.00##"
        Me.colPorcentajeDescuento.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcentajeDescuento.Name = "colPorcentajeDescuento"
        Me.colPorcentajeDescuento.OptionsColumn.AllowEdit = False
        Me.colPorcentajeDescuento.Width = 83
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridColumn13.AppearanceCell.Options.UseFont = True
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn13.AppearanceHeader.Options.UseFont = True
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "SubTotal"
        Me.GridColumn13.ColumnEdit = Me.txtDecimal
        Me.GridColumn13.DisplayFormat.FormatString = "n"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "importe_subtotal"
        Me.GridColumn13.GroupFormat.FormatString = "n"
        Me.GridColumn13.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_subtotal", "{0: #,#0.00}")})
        Me.GridColumn13.Width = 87
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridColumn8.AppearanceCell.Options.UseFont = True
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn8.AppearanceHeader.Options.UseFont = True
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "Impuesto"
        Me.GridColumn8.ColumnEdit = Me.txtDecimal
        Me.GridColumn8.DisplayFormat.FormatString = "n"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "importe_impuesto"
        Me.GridColumn8.GroupFormat.FormatString = "n"
        Me.GridColumn8.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_impuesto", "{0: #,#0.00}")})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 89
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridColumn9.AppearanceCell.Options.UseFont = True
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn9.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn9.AppearanceHeader.Options.UseFont = True
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "Total"
        Me.GridColumn9.ColumnEdit = Me.txtDecimal
        Me.GridColumn9.DisplayFormat.FormatString = "n"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "importe_total"
        Me.GridColumn9.GroupFormat.FormatString = "n"
        Me.GridColumn9.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total", "{0: #,#0.00}")})
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        Me.GridColumn9.Width = 56
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.Caption = "stock_fecha"
        Me.GridColumn11.FieldName = "stock_fecha"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Width = 87
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "flag_inafecto"
        Me.GridColumn6.FieldName = "flag_inafecto"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Width = 92
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "total_afecto"
        Me.GridColumn1.ColumnEdit = Me.txtDecimal
        Me.GridColumn1.FieldName = "total_afecto"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Width = 88
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "total_inafecto"
        Me.GridColumn3.ColumnEdit = Me.txtDecimal
        Me.GridColumn3.FieldName = "total_inafecto"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Width = 98
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "codigo_unimed"
        Me.GridColumn15.FieldName = "codigo_unimed"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Width = 104
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "flag_no_kardex"
        Me.GridColumn32.FieldName = "flag_no_kardex"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.Width = 107
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "codigo_generico"
        Me.GridColumn4.FieldName = "codigo_generico"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Width = 111
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Motivo Dscto."
        Me.GridColumn5.ColumnEdit = Me.txtObs
        Me.GridColumn5.DisplayFormat.FormatString = "[0-9a-fA-F]"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.GridColumn5.FieldName = "glosa_descuento"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 10
        Me.GridColumn5.Width = 122
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "flag_consignacion"
        Me.GridColumn7.FieldName = "flag_consignacion"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        '
        'colPorcentajeDescuento1
        '
        Me.colPorcentajeDescuento1.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colPorcentajeDescuento1.AppearanceCell.Options.UseFont = True
        Me.colPorcentajeDescuento1.AppearanceCell.Options.UseTextOptions = True
        Me.colPorcentajeDescuento1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPorcentajeDescuento1.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colPorcentajeDescuento1.AppearanceHeader.Options.UseFont = True
        Me.colPorcentajeDescuento1.AppearanceHeader.Options.UseTextOptions = True
        Me.colPorcentajeDescuento1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPorcentajeDescuento1.Caption = "% Dscto 1"
        Me.colPorcentajeDescuento1.ColumnEdit = Me.txtDecimal2
        Me.colPorcentajeDescuento1.DisplayFormat.FormatString = "n"
        Me.colPorcentajeDescuento1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcentajeDescuento1.FieldName = "porc_descuento1"
        Me.colPorcentajeDescuento1.GroupFormat.FormatString = "n"
        Me.colPorcentajeDescuento1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcentajeDescuento1.Name = "colPorcentajeDescuento1"
        Me.colPorcentajeDescuento1.OptionsColumn.AllowEdit = False
        Me.colPorcentajeDescuento1.Visible = True
        Me.colPorcentajeDescuento1.VisibleIndex = 3
        Me.colPorcentajeDescuento1.Width = 96
        '
        'colPorcentajeDescuento2
        '
        Me.colPorcentajeDescuento2.AppearanceCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.colPorcentajeDescuento2.AppearanceCell.Options.UseFont = True
        Me.colPorcentajeDescuento2.AppearanceCell.Options.UseTextOptions = True
        Me.colPorcentajeDescuento2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPorcentajeDescuento2.AppearanceHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colPorcentajeDescuento2.AppearanceHeader.Options.UseFont = True
        Me.colPorcentajeDescuento2.AppearanceHeader.Options.UseTextOptions = True
        Me.colPorcentajeDescuento2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPorcentajeDescuento2.Caption = "% Dscto 2"
        Me.colPorcentajeDescuento2.ColumnEdit = Me.txtDecimal4
        Me.colPorcentajeDescuento2.DisplayFormat.FormatString = "n"
        Me.colPorcentajeDescuento2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcentajeDescuento2.FieldName = "porc_descuento2"
        Me.colPorcentajeDescuento2.GroupFormat.FormatString = "n"
        Me.colPorcentajeDescuento2.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcentajeDescuento2.Name = "colPorcentajeDescuento2"
        Me.colPorcentajeDescuento2.OptionsColumn.AllowEdit = False
        Me.colPorcentajeDescuento2.Visible = True
        Me.colPorcentajeDescuento2.VisibleIndex = 4
        Me.colPorcentajeDescuento2.Width = 96
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "CODIGO_PADRE"
        Me.GridColumn14.FieldName = "CODIGO_PADRE"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "codigo_amarre"
        Me.GridColumn16.FieldName = "codigo_amarre"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "flag_icbper"
        Me.GridColumn17.FieldName = "flag_icbper"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 234)
        Me.SplitContainerControl1.LookAndFeel.SkinName = "Blueprint"
        Me.SplitContainerControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.lblCupon)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.chkGuiaRemision)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.chkPrecioDistribuidor)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnEditarCliente)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.busGeneral)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.lbGeneral)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.cbConvenios)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.lbFecha)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1198, 95)
        Me.SplitContainerControl1.SplitterPosition = 53
        Me.SplitContainerControl1.TabIndex = 95
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Location = New System.Drawing.Point(654, 6)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(245, 38)
        Me.LabelControl2.TabIndex = 2398
        Me.LabelControl2.Text = "Venta Asíncrona"
        '
        'lblCupon
        '
        Me.lblCupon.Appearance.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCupon.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblCupon.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCupon.Location = New System.Drawing.Point(654, 8)
        Me.lblCupon.Name = "lblCupon"
        Me.lblCupon.Size = New System.Drawing.Size(150, 28)
        Me.lblCupon.TabIndex = 253
        Me.lblCupon.Visible = False
        '
        'chkGuiaRemision
        '
        Me.chkGuiaRemision.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkGuiaRemision.Location = New System.Drawing.Point(1058, 3)
        Me.chkGuiaRemision.MenuManager = Me.BarManager1
        Me.chkGuiaRemision.Name = "chkGuiaRemision"
        Me.chkGuiaRemision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkGuiaRemision.Properties.Appearance.Options.UseFont = True
        Me.chkGuiaRemision.Properties.Caption = "Guía Remisión"
        Me.chkGuiaRemision.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkGuiaRemision.Size = New System.Drawing.Size(128, 22)
        Me.chkGuiaRemision.TabIndex = 252
        Me.chkGuiaRemision.Visible = False
        '
        'chkPrecioDistribuidor
        '
        Me.chkPrecioDistribuidor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPrecioDistribuidor.Location = New System.Drawing.Point(1058, 21)
        Me.chkPrecioDistribuidor.MenuManager = Me.BarManager1
        Me.chkPrecioDistribuidor.Name = "chkPrecioDistribuidor"
        Me.chkPrecioDistribuidor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkPrecioDistribuidor.Properties.Appearance.Options.UseFont = True
        Me.chkPrecioDistribuidor.Properties.Caption = "Precio  Distribuidor"
        Me.chkPrecioDistribuidor.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkPrecioDistribuidor.Properties.ValueGrayed = False
        Me.chkPrecioDistribuidor.Size = New System.Drawing.Size(133, 22)
        Me.chkPrecioDistribuidor.TabIndex = 251
        Me.chkPrecioDistribuidor.Visible = False
        '
        'btnEditarCliente
        '
        Me.btnEditarCliente.Image = CType(resources.GetObject("btnEditarCliente.Image"), System.Drawing.Image)
        Me.btnEditarCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnEditarCliente.Location = New System.Drawing.Point(608, 6)
        Me.btnEditarCliente.Name = "btnEditarCliente"
        Me.btnEditarCliente.Size = New System.Drawing.Size(40, 40)
        Me.btnEditarCliente.TabIndex = 250
        Me.btnEditarCliente.TabStop = False
        Me.btnEditarCliente.Visible = False
        '
        'busGeneral
        '
        Me.busGeneral.ActivaLimpiarSinBusqueda = False
        Me.busGeneral.Agregar = False
        Me.busGeneral.CargarTodo = False
        Me.busGeneral.Codigo = Nothing
        Me.busGeneral.Descripcion = Nothing
        Me.busGeneral.Editar = False
        Me.busGeneral.Filtro = "flag_icbper <> 'S' and p.flag_inafecto <> 'S'"
        Me.busGeneral.Flag_Masivo = False
        Me.busGeneral.Flag_Sede_Central = False
        Me.busGeneral.Fuente = New System.Drawing.Font("Arial", 14.25!)
        Me.busGeneral.Location = New System.Drawing.Point(101, 8)
        Me.busGeneral.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busGeneral.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
        Me.busGeneral.Mostrar_Codigo = True
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Siguiente_Control = False
        Me.busGeneral.Size = New System.Drawing.Size(500, 28)
        Me.busGeneral.TabIndex = 0
        Me.busGeneral.Tabla = Nothing
        Me.busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Producto
        Me.busGeneral.VerRegistro = False
        '
        'lbGeneral
        '
        Me.lbGeneral.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGeneral.Location = New System.Drawing.Point(13, 13)
        Me.lbGeneral.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Size = New System.Drawing.Size(81, 19)
        Me.lbGeneral.TabIndex = 1
        Me.lbGeneral.Text = "Producto :"
        '
        'cbConvenios
        '
        Me.cbConvenios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbConvenios.EnterMoveNextControl = True
        Me.cbConvenios.Location = New System.Drawing.Point(852, 9)
        Me.cbConvenios.Name = "cbConvenios"
        Me.cbConvenios.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cbConvenios.Properties.Appearance.Options.UseFont = True
        Me.cbConvenios.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConvenios.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbConvenios.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConvenios.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbConvenios.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConvenios.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbConvenios.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConvenios.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbConvenios.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConvenios.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbConvenios.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbConvenios.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cbConvenios.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbConvenios.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDMOTOR", "IDMOTOR", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DESCRIPCION", "DESCRIPCION"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DESCUENTO", "DESCUENTO", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbConvenios.Properties.DisplayMember = "DESCRIPCION"
        Me.cbConvenios.Properties.LookAndFeel.SkinName = "Blueprint"
        Me.cbConvenios.Properties.NullText = ""
        Me.cbConvenios.Properties.ShowFooter = False
        Me.cbConvenios.Properties.ShowHeader = False
        Me.cbConvenios.Properties.ValueMember = "IDMOTOR"
        Me.cbConvenios.Size = New System.Drawing.Size(334, 22)
        Me.cbConvenios.TabIndex = 2396
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(723, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 24)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Convenios :"
        '
        'lbFecha
        '
        Me.lbFecha.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFecha.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbFecha.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbFecha.Location = New System.Drawing.Point(13, -1)
        Me.lbFecha.LookAndFeel.SkinName = "Blueprint"
        Me.lbFecha.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbFecha.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbFecha.Name = "lbFecha"
        Me.lbFecha.Size = New System.Drawing.Size(93, 37)
        Me.lbFecha.TabIndex = 27
        Me.lbFecha.Text = "Fecha"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonControl2
        '
        Me.RibbonControl2.ApplicationButtonText = Nothing
        Me.RibbonControl2.Controller = Me.BarAndDockingController1
        Me.RibbonControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RibbonControl2.ExpandCollapseItem.Id = 0
        Me.RibbonControl2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl2.ExpandCollapseItem, Me.btnCobrar, Me.btnGuardarDetalle, Me.btnRecuperarDetalle, Me.btnNuevo, Me.btnSalir, Me.btnProducto, Me.btnVendedor, Me.btnCliente, Me.btnPorcDescuento, Me.btnEliminar, Me.btnSeparacionGuardar, Me.btnSeparacionListar, Me.btnVtaPersonal, Me.btnVale, Me.btnCupon, Me.btnEliminarCupon, Me.btnTicketRecaudacion, Me.btnDetalleDescuentoCliente})
        Me.RibbonControl2.Location = New System.Drawing.Point(0, 489)
        Me.RibbonControl2.MaxItemId = 45
        Me.RibbonControl2.Name = "RibbonControl2"
        Me.RibbonControl2.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2})
        Me.RibbonControl2.ShowCategoryInCaption = False
        Me.RibbonControl2.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl2.ShowToolbarCustomizeItem = False
        Me.RibbonControl2.Size = New System.Drawing.Size(1221, 101)
        Me.RibbonControl2.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl2.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnCobrar
        '
        Me.btnCobrar.Caption = "Cobrar   [F5]"
        Me.btnCobrar.Id = 4
        Me.btnCobrar.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCobrar.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnCobrar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCobrar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnCobrar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnCobrar.LargeGlyph = CType(resources.GetObject("btnCobrar.LargeGlyph"), System.Drawing.Image)
        Me.btnCobrar.LargeWidth = 65
        Me.btnCobrar.Name = "btnCobrar"
        '
        'btnGuardarDetalle
        '
        Me.btnGuardarDetalle.Caption = "Guardar Det."
        Me.btnGuardarDetalle.Id = 6
        Me.btnGuardarDetalle.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGuardarDetalle.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnGuardarDetalle.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGuardarDetalle.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGuardarDetalle.LargeGlyph = CType(resources.GetObject("btnGuardarDetalle.LargeGlyph"), System.Drawing.Image)
        Me.btnGuardarDetalle.LargeWidth = 65
        Me.btnGuardarDetalle.Name = "btnGuardarDetalle"
        Me.btnGuardarDetalle.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'btnRecuperarDetalle
        '
        Me.btnRecuperarDetalle.Caption = "Recuperar Det."
        Me.btnRecuperarDetalle.Id = 7
        Me.btnRecuperarDetalle.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnRecuperarDetalle.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnRecuperarDetalle.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnRecuperarDetalle.ItemAppearance.Normal.Options.UseFont = True
        Me.btnRecuperarDetalle.LargeGlyph = CType(resources.GetObject("btnRecuperarDetalle.LargeGlyph"), System.Drawing.Image)
        Me.btnRecuperarDetalle.LargeWidth = 65
        Me.btnRecuperarDetalle.Name = "btnRecuperarDetalle"
        Me.btnRecuperarDetalle.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nueva Vta. [F1]"
        Me.btnNuevo.Id = 8
        Me.btnNuevo.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnNuevo.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.ItemAppearance.Normal.Options.UseFont = True
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.LargeWidth = 65
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnSalir
        '
        Me.btnSalir.Caption = "Salir   [Esc]"
        Me.btnSalir.Id = 9
        Me.btnSalir.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.LargeWidth = 65
        Me.btnSalir.Name = "btnSalir"
        '
        'btnProducto
        '
        Me.btnProducto.BindableChecked = True
        Me.btnProducto.Caption = "Producto [F2]"
        Me.btnProducto.Checked = True
        Me.btnProducto.Id = 10
        Me.btnProducto.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnProducto.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnProducto.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnProducto.ItemAppearance.Normal.Options.UseFont = True
        Me.btnProducto.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnProducto.LargeGlyph = CType(resources.GetObject("btnProducto.LargeGlyph"), System.Drawing.Image)
        Me.btnProducto.LargeWidth = 65
        Me.btnProducto.Name = "btnProducto"
        '
        'btnVendedor
        '
        Me.btnVendedor.Caption = "Vendedor [F3]"
        Me.btnVendedor.Id = 11
        Me.btnVendedor.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnVendedor.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnVendedor.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnVendedor.ItemAppearance.Normal.Options.UseFont = True
        Me.btnVendedor.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnVendedor.LargeGlyph = CType(resources.GetObject("btnVendedor.LargeGlyph"), System.Drawing.Image)
        Me.btnVendedor.LargeWidth = 65
        Me.btnVendedor.Name = "btnVendedor"
        '
        'btnCliente
        '
        Me.btnCliente.Caption = "Cliente  [F4]"
        Me.btnCliente.Id = 12
        Me.btnCliente.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCliente.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnCliente.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCliente.ItemAppearance.Normal.Options.UseFont = True
        Me.btnCliente.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnCliente.LargeGlyph = CType(resources.GetObject("btnCliente.LargeGlyph"), System.Drawing.Image)
        Me.btnCliente.LargeWidth = 65
        Me.btnCliente.Name = "btnCliente"
        '
        'btnPorcDescuento
        '
        Me.btnPorcDescuento.Caption = "Dscto. Manual"
        Me.btnPorcDescuento.Id = 15
        Me.btnPorcDescuento.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnPorcDescuento.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnPorcDescuento.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnPorcDescuento.ItemAppearance.Normal.Options.UseFont = True
        Me.btnPorcDescuento.LargeGlyph = CType(resources.GetObject("btnPorcDescuento.LargeGlyph"), System.Drawing.Image)
        Me.btnPorcDescuento.LargeWidth = 65
        Me.btnPorcDescuento.Name = "btnPorcDescuento"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Elim. Item [F6]"
        Me.btnEliminar.Id = 18
        Me.btnEliminar.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnEliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.LargeWidth = 65
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnSeparacionGuardar
        '
        Me.btnSeparacionGuardar.Caption = "Guardar Sep."
        Me.btnSeparacionGuardar.Id = 21
        Me.btnSeparacionGuardar.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSeparacionGuardar.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnSeparacionGuardar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSeparacionGuardar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSeparacionGuardar.LargeGlyph = CType(resources.GetObject("btnSeparacionGuardar.LargeGlyph"), System.Drawing.Image)
        Me.btnSeparacionGuardar.LargeWidth = 65
        Me.btnSeparacionGuardar.Name = "btnSeparacionGuardar"
        '
        'btnSeparacionListar
        '
        Me.btnSeparacionListar.Caption = "Listar Sep."
        Me.btnSeparacionListar.Id = 22
        Me.btnSeparacionListar.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSeparacionListar.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnSeparacionListar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSeparacionListar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSeparacionListar.LargeGlyph = CType(resources.GetObject("btnSeparacionListar.LargeGlyph"), System.Drawing.Image)
        Me.btnSeparacionListar.LargeWidth = 65
        Me.btnSeparacionListar.Name = "btnSeparacionListar"
        '
        'btnVtaPersonal
        '
        Me.btnVtaPersonal.Caption = "Venta Personal"
        Me.btnVtaPersonal.Id = 23
        Me.btnVtaPersonal.ItemAppearance.Disabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnVtaPersonal.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnVtaPersonal.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnVtaPersonal.ItemAppearance.Normal.Options.UseFont = True
        Me.btnVtaPersonal.LargeGlyph = CType(resources.GetObject("btnVtaPersonal.LargeGlyph"), System.Drawing.Image)
        Me.btnVtaPersonal.LargeWidth = 65
        Me.btnVtaPersonal.Name = "btnVtaPersonal"
        '
        'btnVale
        '
        Me.btnVale.Caption = "  Vale    Consumo"
        Me.btnVale.Id = 25
        Me.btnVale.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVale.ItemAppearance.Normal.Options.UseFont = True
        Me.btnVale.LargeGlyph = My.Resources.Resources.tag_green
        Me.btnVale.LargeWidth = 65
        Me.btnVale.Name = "btnVale"
        '
        'btnCupon
        '
        Me.btnCupon.Caption = "Cupón Kotex"
        Me.btnCupon.Id = 26
        Me.btnCupon.LargeGlyph = My.Resources.Resources.tag_green
        Me.btnCupon.Name = "btnCupon"
        '
        'btnEliminarCupon
        '
        Me.btnEliminarCupon.Caption = "Eliminar Cupón"
        Me.btnEliminarCupon.Id = 27
        Me.btnEliminarCupon.LargeGlyph = My.Resources.Resources.delete1
        Me.btnEliminarCupon.Name = "btnEliminarCupon"
        Me.btnEliminarCupon.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'btnTicketRecaudacion
        '
        Me.btnTicketRecaudacion.Caption = "Comanda Recaudación"
        Me.btnTicketRecaudacion.Id = 43
        Me.btnTicketRecaudacion.LargeGlyph = My.Resources.Resources.Logo_Ticket
        Me.btnTicketRecaudacion.Name = "btnTicketRecaudacion"
        Me.btnTicketRecaudacion.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'btnDetalleDescuentoCliente
        '
        Me.btnDetalleDescuentoCliente.Caption = "Detalle Dscto Cliente"
        Me.btnDetalleDescuentoCliente.Id = 44
        Me.btnDetalleDescuentoCliente.LargeGlyph = My.Resources.Resources.accept_page
        Me.btnDetalleDescuentoCliente.Name = "btnDetalleDescuentoCliente"
        Me.btnDetalleDescuentoCliente.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnProducto)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnVendedor)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnVale)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCupon)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCliente)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnEliminarCupon)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Text = "Paso 1"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnTicketRecaudacion)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCobrar)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        Me.RibbonPageGroup5.Text = "Paso 2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDetalleDescuentoCliente, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnNuevo)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnPorcDescuento, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnVtaPersonal, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnSeparacionGuardar, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnSeparacionListar)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnGuardarDetalle, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnRecuperarDetalle)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnEliminar, True)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnSalir)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Opciones"
        '
        'hideContainerBottom
        '
        Me.hideContainerBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.hideContainerBottom.Location = New System.Drawing.Point(0, 574)
        Me.hideContainerBottom.Name = "hideContainerBottom"
        Me.hideContainerBottom.Size = New System.Drawing.Size(1066, 19)
        '
        'BarAndDockingController2
        '
        Me.BarAndDockingController2.LookAndFeel.SkinName = "Blueprint"
        Me.BarAndDockingController2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController2.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController2.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController2.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'lblNombreCliente
        '
        Me.lblNombreCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNombreCliente.Appearance.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblNombreCliente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNombreCliente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNombreCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNombreCliente.Location = New System.Drawing.Point(30, 33)
        Me.lblNombreCliente.LookAndFeel.SkinName = "Blueprint"
        Me.lblNombreCliente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNombreCliente.Name = "lblNombreCliente"
        Me.lblNombreCliente.Size = New System.Drawing.Size(1184, 24)
        Me.lblNombreCliente.TabIndex = 143
        '
        'VentaRapidaRetailEC
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1221, 590)
        Me.Controls.Add(Me.lblNombreCliente)
        Me.Controls.Add(Me.panelVentaRapida)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.hideContainerLeft)
        Me.Controls.Add(Me.RibbonControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blueprint"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "VentaRapidaRetailEC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.txtDecimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecimal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerLeft.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel2_Container.PerformLayout()
        CType(Me.cbDescuentosGlobales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroupPromociones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgPagaCon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgPuntos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuntosAplicados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDsctoPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuntosDisponibles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDsctoPorc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelVentaRapida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelVentaRapida.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.chkGuiaRemision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrecioDistribuidor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbConvenios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
