<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tran_Proforma_Concurso
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Proforma_Concurso))
        Dim StyleFormatCondition1 As DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition = New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition = New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition = New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition = New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.colPUAntiguo = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPrecioUnitario = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAprobar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGenerarOC = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStockActual = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCodigoCompra = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.ColFormaPago = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colProveedor = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colFechaEntrega = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField9 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colCondicionPago = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colFechaEnvio = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colFechaRecepcion = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colMoneda = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colPorcDescuento = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colImpuesto = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField19 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.colAprobado = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.chkAprobado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colObservaciones = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.txtObs = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PivotGridField15 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.txtCantidadAprobada = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCodigoSolicitud = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ccComparativo = New DevExpress.XtraCharts.ChartControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAprobado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadAprobada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ccComparativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colPUAntiguo
        '
        Me.colPUAntiguo.Appearance.Value.Options.UseTextOptions = True
        Me.colPUAntiguo.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPUAntiguo.AreaIndex = 8
        Me.colPUAntiguo.Caption = "P.U. Antiguo"
        Me.colPUAntiguo.CellFormat.FormatString = "n"
        Me.colPUAntiguo.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPUAntiguo.FieldName = "precio_unitario"
        Me.colPUAntiguo.Name = "colPUAntiguo"
        Me.colPUAntiguo.Options.AllowEdit = False
        Me.colPUAntiguo.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.colPUAntiguo.Visible = False
        '
        'colPrecioUnitario
        '
        Me.colPrecioUnitario.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colPrecioUnitario.AreaIndex = 1
        Me.colPrecioUnitario.Caption = "P.U."
        Me.colPrecioUnitario.CellFormat.FormatString = "n"
        Me.colPrecioUnitario.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrecioUnitario.FieldName = "precio_x"
        Me.colPrecioUnitario.Name = "colPrecioUnitario"
        Me.colPrecioUnitario.Options.AllowEdit = False
        Me.colPrecioUnitario.Options.ShowGrandTotal = False
        Me.colPrecioUnitario.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        Me.colPrecioUnitario.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Blue"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnGrabar, Me.btnAprobar, Me.btnGenerarOC, Me.btnImprimir})
        Me.BarManager1.MaxItemId = 92
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemProgressBar1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.Appearance.Options.UseFont = True
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAprobar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGenerarOC, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnGrabar
        '
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.Id = 88
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = My.Resources.Resources.save
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnAprobar
        '
        Me.btnAprobar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAprobar.Appearance.Options.UseFont = True
        Me.btnAprobar.Caption = "Aprobar Cuadro"
        Me.btnAprobar.Id = 89
        Me.btnAprobar.LargeGlyph = My.Resources.Resources.accept2
        Me.btnAprobar.Name = "btnAprobar"
        '
        'btnGenerarOC
        '
        Me.btnGenerarOC.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGenerarOC.Appearance.Options.UseFont = True
        Me.btnGenerarOC.Caption = "Generar OC"
        Me.btnGenerarOC.Id = 90
        Me.btnGenerarOC.LargeGlyph = My.Resources.Resources.folder_accept
        Me.btnGenerarOC.Name = "btnGenerarOC"
        '
        'btnImprimir
        '
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnImprimir.Id = 91
        Me.btnImprimir.LargeGlyph = My.Resources.Resources.printer_accept
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnExportar
        '
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.Id = 76
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.Id = 74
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
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlTop.Size = New System.Drawing.Size(910, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 539)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlBottom.Size = New System.Drawing.Size(910, 51)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 539)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(910, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 539)
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Caption = "Analisis de Ventas"
        Me.BarStaticItem1.Glyph = CType(resources.GetObject("BarStaticItem1.Glyph"), System.Drawing.Image)
        Me.BarStaticItem1.Id = 77
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-186, 308)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(58, 19)
        Me.cmdSalir.TabIndex = 8
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'btnStockActual
        '
        Me.btnStockActual.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnStockActual.Appearance.Options.UseFont = True
        Me.btnStockActual.Caption = "Ver Stock Actual [F2]"
        Me.btnStockActual.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnStockActual.Id = 87
        Me.btnStockActual.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnStockActual.LargeGlyph = CType(resources.GetObject("btnStockActual.LargeGlyph"), System.Drawing.Image)
        Me.btnStockActual.Name = "btnStockActual"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtTipoCambio)
        Me.GroupControl1.Controls.Add(Me.cbMoneda)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Location = New System.Drawing.Point(0, -2)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(910, 43)
        Me.GroupControl1.TabIndex = 13
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(374, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(74, 15)
        Me.LabelControl1.TabIndex = 233
        Me.LabelControl1.Text = "Tipo cambio :"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.Location = New System.Drawing.Point(454, 10)
        Me.txtTipoCambio.MenuManager = Me.BarManager1
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTipoCambio.Properties.Appearance.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.ReadOnly = True
        Me.txtTipoCambio.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTipoCambio.Size = New System.Drawing.Size(80, 20)
        Me.txtTipoCambio.TabIndex = 232
        '
        'cbMoneda
        '
        Me.cbMoneda.EnterMoveNextControl = True
        Me.cbMoneda.Location = New System.Drawing.Point(69, 9)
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
        Me.cbMoneda.Size = New System.Drawing.Size(292, 22)
        Me.cbMoneda.TabIndex = 231
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(14, 12)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 15)
        Me.LabelControl5.TabIndex = 228
        Me.LabelControl5.Text = "Moneda :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 37)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Blue"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(910, 504)
        Me.XtraTabControl1.TabIndex = 18
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PivotGridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(905, 479)
        Me.XtraTabPage1.Text = "COMPARATIVO"
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.DataHeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.DataHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.BackColor = System.Drawing.Color.Linen
        Me.PivotGridControl1.Appearance.FieldHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseBackColor = True
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.FieldHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.FieldValue.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.FieldValue.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FocusedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.HeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Options.UseFont = True
        Me.PivotGridControl1.Appearance.RowHeaderArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.RowHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.SelectedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.SelectedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.TotalCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PivotGridControl1.Appearance.TotalCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseBackColor = True
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseFont = True
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField2, Me.PivotGridField3, Me.colCodigoCompra, Me.PivotGridField5, Me.ColFormaPago, Me.colProveedor, Me.colFechaEntrega, Me.PivotGridField9, Me.colPUAntiguo, Me.colCondicionPago, Me.colFechaEnvio, Me.colFechaRecepcion, Me.colMoneda, Me.colPorcDescuento, Me.colImpuesto, Me.PivotGridField19, Me.colAprobado, Me.colObservaciones, Me.PivotGridField15, Me.colCodigoSolicitud, Me.colPrecioUnitario, Me.PivotGridField21, Me.PivotGridField4, Me.PivotGridField6})
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[flag_aprobado] == True"
        StyleFormatCondition1.Field = Me.colPUAntiguo
        StyleFormatCondition1.FieldName = "colPUAntiguo"
        StyleFormatCondition1.Value1 = True
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Field = Me.colPrecioUnitario
        StyleFormatCondition2.FieldName = "colPrecioUnitario"
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Field = Me.colPrecioUnitario
        StyleFormatCondition3.FieldName = "colPrecioUnitario"
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Field = Me.colPrecioUnitario
        StyleFormatCondition4.FieldName = "colPrecioUnitario"
        Me.PivotGridControl1.FormatConditions.AddRange(New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3, StyleFormatCondition4})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.LookAndFeel.SkinName = "Blue"
        Me.PivotGridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PivotGridControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsChartDataSource.FieldValuesProvideMode = DevExpress.XtraPivotGrid.PivotChartFieldValuesProvideMode.DisplayText
        Me.PivotGridControl1.OptionsChartDataSource.ProvideColumnCustomTotals = False
        Me.PivotGridControl1.OptionsChartDataSource.ProvideColumnGrandTotals = False
        Me.PivotGridControl1.OptionsChartDataSource.ProvideColumnTotals = False
        Me.PivotGridControl1.OptionsChartDataSource.ProvideRowCustomTotals = False
        Me.PivotGridControl1.OptionsChartDataSource.ProvideRowGrandTotals = False
        Me.PivotGridControl1.OptionsChartDataSource.ProvideRowTotals = False
        Me.PivotGridControl1.OptionsChartDataSource.SelectionOnly = False
        Me.PivotGridControl1.OptionsPrint.MergeRowFieldValues = False
        Me.PivotGridControl1.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(5, 2, 5, 2)
        Me.PivotGridControl1.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
        Me.PivotGridControl1.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintHorzLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintRowHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintUnusedFilterFields = False
        Me.PivotGridControl1.OptionsPrint.PrintVertLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.UsePrintAppearance = True
        Me.PivotGridControl1.OptionsPrint.VerticalContentSplitting = DevExpress.XtraPrinting.VerticalContentSplitting.Exact
        Me.PivotGridControl1.OptionsView.ShowColumnGrandTotalHeader = False
        Me.PivotGridControl1.OptionsView.ShowColumnGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowColumnTotals = False
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotalHeader = False
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
        Me.PivotGridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkAprobado, Me.txtCantidadAprobada, Me.txtObs})
        Me.PivotGridControl1.Size = New System.Drawing.Size(905, 479)
        Me.PivotGridControl1.TabIndex = 3
        '
        'PivotGridField1
        '
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Caption = "idpersona"
        Me.PivotGridField1.FieldName = "idpersona"
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.Options.AllowEdit = False
        Me.PivotGridField1.Visible = False
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField2.AreaIndex = 0
        Me.PivotGridField2.Caption = "Código"
        Me.PivotGridField2.FieldName = "codigo_producto"
        Me.PivotGridField2.Name = "PivotGridField2"
        Me.PivotGridField2.Options.AllowEdit = False
        Me.PivotGridField2.Width = 70
        '
        'PivotGridField3
        '
        Me.PivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField3.AreaIndex = 1
        Me.PivotGridField3.Caption = "Producto"
        Me.PivotGridField3.FieldName = "producto"
        Me.PivotGridField3.Name = "PivotGridField3"
        Me.PivotGridField3.Options.AllowEdit = False
        '
        'colCodigoCompra
        '
        Me.colCodigoCompra.AreaIndex = 0
        Me.colCodigoCompra.Caption = "Cod. Compra"
        Me.colCodigoCompra.FieldName = "codigo_compra"
        Me.colCodigoCompra.Name = "colCodigoCompra"
        Me.colCodigoCompra.Options.AllowEdit = False
        '
        'PivotGridField5
        '
        Me.PivotGridField5.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField5.AreaIndex = 0
        Me.PivotGridField5.Caption = "flag_inafecto"
        Me.PivotGridField5.FieldName = "flag_inafecto"
        Me.PivotGridField5.Name = "PivotGridField5"
        Me.PivotGridField5.Options.AllowEdit = False
        Me.PivotGridField5.Visible = False
        '
        'ColFormaPago
        '
        Me.ColFormaPago.AreaIndex = 11
        Me.ColFormaPago.Caption = "Forma Pago"
        Me.ColFormaPago.FieldName = "forma_pago"
        Me.ColFormaPago.Name = "ColFormaPago"
        Me.ColFormaPago.Options.AllowEdit = False
        Me.ColFormaPago.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        '
        'colProveedor
        '
        Me.colProveedor.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.colProveedor.AreaIndex = 0
        Me.colProveedor.Caption = "Proveedor"
        Me.colProveedor.FieldName = "persona"
        Me.colProveedor.Name = "colProveedor"
        Me.colProveedor.Options.AllowEdit = False
        '
        'colFechaEntrega
        '
        Me.colFechaEntrega.AreaIndex = 10
        Me.colFechaEntrega.Caption = "F. Entrega"
        Me.colFechaEntrega.CellFormat.FormatString = "d"
        Me.colFechaEntrega.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFechaEntrega.FieldName = "fecha_entrega"
        Me.colFechaEntrega.GrandTotalCellFormat.FormatString = "d"
        Me.colFechaEntrega.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFechaEntrega.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.Date
        Me.colFechaEntrega.Name = "colFechaEntrega"
        Me.colFechaEntrega.Options.AllowEdit = False
        Me.colFechaEntrega.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        Me.colFechaEntrega.UnboundFieldName = "PivotGridField8"
        '
        'PivotGridField9
        '
        Me.PivotGridField9.Appearance.Value.Options.UseTextOptions = True
        Me.PivotGridField9.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PivotGridField9.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField9.AreaIndex = 2
        Me.PivotGridField9.Caption = "Cant."
        Me.PivotGridField9.CellFormat.FormatString = "n4"
        Me.PivotGridField9.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField9.FieldName = "cantidad"
        Me.PivotGridField9.GrandTotalCellFormat.FormatString = "n4"
        Me.PivotGridField9.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField9.Name = "PivotGridField9"
        Me.PivotGridField9.Options.AllowEdit = False
        '
        'colCondicionPago
        '
        Me.colCondicionPago.AreaIndex = 1
        Me.colCondicionPago.Caption = "Cond. Pago"
        Me.colCondicionPago.FieldName = "condiciones_pago"
        Me.colCondicionPago.Name = "colCondicionPago"
        Me.colCondicionPago.Options.AllowEdit = False
        Me.colCondicionPago.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        '
        'colFechaEnvio
        '
        Me.colFechaEnvio.AreaIndex = 2
        Me.colFechaEnvio.Caption = "F. Envio"
        Me.colFechaEnvio.CellFormat.FormatString = "d"
        Me.colFechaEnvio.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFechaEnvio.FieldName = "fecha_envio_proforma"
        Me.colFechaEnvio.GrandTotalCellFormat.FormatString = "d"
        Me.colFechaEnvio.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFechaEnvio.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.Date
        Me.colFechaEnvio.Name = "colFechaEnvio"
        Me.colFechaEnvio.Options.AllowEdit = False
        Me.colFechaEnvio.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        Me.colFechaEnvio.UnboundFieldName = "PivotGridField12"
        '
        'colFechaRecepcion
        '
        Me.colFechaRecepcion.AreaIndex = 3
        Me.colFechaRecepcion.Caption = "F. Recepción"
        Me.colFechaRecepcion.CellFormat.FormatString = "d"
        Me.colFechaRecepcion.CellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFechaRecepcion.FieldName = "fecha_recepcion_proforma"
        Me.colFechaRecepcion.GrandTotalCellFormat.FormatString = "d"
        Me.colFechaRecepcion.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFechaRecepcion.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.Date
        Me.colFechaRecepcion.Name = "colFechaRecepcion"
        Me.colFechaRecepcion.Options.AllowEdit = False
        Me.colFechaRecepcion.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        Me.colFechaRecepcion.UnboundFieldName = "PivotGridField13"
        '
        'colMoneda
        '
        Me.colMoneda.AreaIndex = 9
        Me.colMoneda.Caption = "Mon."
        Me.colMoneda.FieldName = "mon"
        Me.colMoneda.Name = "colMoneda"
        Me.colMoneda.Options.AllowEdit = False
        Me.colMoneda.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        Me.colMoneda.UnboundFieldName = "PivotGridField16"
        '
        'colPorcDescuento
        '
        Me.colPorcDescuento.Appearance.Value.Options.UseTextOptions = True
        Me.colPorcDescuento.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPorcDescuento.AreaIndex = 4
        Me.colPorcDescuento.Caption = "% Dscto."
        Me.colPorcDescuento.CellFormat.FormatString = "n"
        Me.colPorcDescuento.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcDescuento.FieldName = "porc_descuento"
        Me.colPorcDescuento.GrandTotalCellFormat.FormatString = "n"
        Me.colPorcDescuento.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcDescuento.Name = "colPorcDescuento"
        Me.colPorcDescuento.Options.AllowEdit = False
        '
        'colImpuesto
        '
        Me.colImpuesto.Appearance.Value.Options.UseTextOptions = True
        Me.colImpuesto.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colImpuesto.AreaIndex = 6
        Me.colImpuesto.Caption = "Impuesto"
        Me.colImpuesto.CellFormat.FormatString = "n"
        Me.colImpuesto.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImpuesto.FieldName = "impuesto"
        Me.colImpuesto.GrandTotalCellFormat.FormatString = "n"
        Me.colImpuesto.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImpuesto.Name = "colImpuesto"
        Me.colImpuesto.Options.AllowEdit = False
        '
        'PivotGridField19
        '
        Me.PivotGridField19.Appearance.Value.Options.UseTextOptions = True
        Me.PivotGridField19.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PivotGridField19.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField19.AreaIndex = 3
        Me.PivotGridField19.Caption = "Total"
        Me.PivotGridField19.CellFormat.FormatString = "n"
        Me.PivotGridField19.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField19.FieldName = "importe_total"
        Me.PivotGridField19.GrandTotalCellFormat.FormatString = "n"
        Me.PivotGridField19.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField19.Name = "PivotGridField19"
        Me.PivotGridField19.Options.AllowEdit = False
        '
        'colAprobado
        '
        Me.colAprobado.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.colAprobado.AreaIndex = 0
        Me.colAprobado.Caption = "="
        Me.colAprobado.FieldEdit = Me.chkAprobado
        Me.colAprobado.FieldName = "flag_aprobado"
        Me.colAprobado.Name = "colAprobado"
        Me.colAprobado.Options.ShowGrandTotal = False
        Me.colAprobado.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        Me.colAprobado.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'chkAprobado
        '
        Me.chkAprobado.AutoHeight = False
        Me.chkAprobado.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkAprobado.Name = "chkAprobado"
        Me.chkAprobado.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkAprobado.ValueChecked = "S"
        Me.chkAprobado.ValueGrayed = "N"
        Me.chkAprobado.ValueUnchecked = "N"
        '
        'colObservaciones
        '
        Me.colObservaciones.AreaIndex = 8
        Me.colObservaciones.Caption = "Obs."
        Me.colObservaciones.FieldEdit = Me.txtObs
        Me.colObservaciones.FieldName = "obs"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        '
        'txtObs
        '
        Me.txtObs.AutoHeight = False
        Me.txtObs.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtObs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs.Name = "txtObs"
        '
        'PivotGridField15
        '
        Me.PivotGridField15.Appearance.Value.Options.UseTextOptions = True
        Me.PivotGridField15.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PivotGridField15.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField15.AreaIndex = 2
        Me.PivotGridField15.Caption = "Cant. Aprobada"
        Me.PivotGridField15.CellFormat.FormatString = "n4"
        Me.PivotGridField15.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField15.FieldEdit = Me.txtCantidadAprobada
        Me.PivotGridField15.FieldName = "cantidad_aprobada"
        Me.PivotGridField15.Name = "PivotGridField15"
        Me.PivotGridField15.Options.ShowGrandTotal = False
        Me.PivotGridField15.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        Me.PivotGridField15.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'txtCantidadAprobada
        '
        Me.txtCantidadAprobada.AutoHeight = False
        Me.txtCantidadAprobada.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCantidadAprobada.DisplayFormat.FormatString = "n4"
        Me.txtCantidadAprobada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidadAprobada.Mask.EditMask = "n4"
        Me.txtCantidadAprobada.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantidadAprobada.Name = "txtCantidadAprobada"
        '
        'colCodigoSolicitud
        '
        Me.colCodigoSolicitud.AreaIndex = 7
        Me.colCodigoSolicitud.Caption = "Cod. Solicitud"
        Me.colCodigoSolicitud.FieldName = "idsolicitud"
        Me.colCodigoSolicitud.Name = "colCodigoSolicitud"
        Me.colCodigoSolicitud.Options.AllowEdit = False
        '
        'PivotGridField21
        '
        Me.PivotGridField21.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField21.AreaIndex = 3
        Me.PivotGridField21.Caption = "U.M."
        Me.PivotGridField21.FieldName = "abreviado"
        Me.PivotGridField21.Name = "PivotGridField21"
        Me.PivotGridField21.Options.AllowEdit = False
        '
        'PivotGridField4
        '
        Me.PivotGridField4.AreaIndex = 5
        Me.PivotGridField4.Caption = "Incluye Impuesto"
        Me.PivotGridField4.FieldName = "flag_precios_con_impuestos"
        Me.PivotGridField4.Name = "PivotGridField4"
        Me.PivotGridField4.Options.AllowEdit = False
        Me.PivotGridField4.Options.ShowGrandTotal = False
        Me.PivotGridField4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        Me.PivotGridField4.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'PivotGridField6
        '
        Me.PivotGridField6.AreaIndex = 12
        Me.PivotGridField6.Caption = "Glosa Prof."
        Me.PivotGridField6.FieldName = "glosa_proforma_proveedor"
        Me.PivotGridField6.Name = "PivotGridField6"
        Me.PivotGridField6.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Max
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ccComparativo)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(905, 479)
        Me.XtraTabPage2.Text = "GRÁFICO"
        '
        'ccComparativo
        '
        Me.ccComparativo.AppearanceName = "Pastel Kit"
        Me.ccComparativo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccComparativo.Legend.MaxHorizontalPercentage = 30.0R
        Me.ccComparativo.Location = New System.Drawing.Point(0, 0)
        Me.ccComparativo.Name = "ccComparativo"
        Me.ccComparativo.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        SideBySideBarSeriesLabel1.LineVisible = True
        SideBySideBarSeriesLabel1.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.Default
        Me.ccComparativo.SeriesTemplate.Label = SideBySideBarSeriesLabel1
        Me.ccComparativo.Size = New System.Drawing.Size(905, 479)
        Me.ccComparativo.TabIndex = 0
        '
        'Tran_Proforma_Concurso
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(910, 590)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Tran_Proforma_Concurso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prof. Concurso"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAprobado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadAprobada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccComparativo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnStockActual As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGenerarOC As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAprobar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colCodigoCompra As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField5 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents ColFormaPago As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colProveedor As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colFechaEntrega As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField9 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colPUAntiguo As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colCondicionPago As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colFechaEnvio As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colFechaRecepcion As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colMoneda As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colPorcDescuento As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colImpuesto As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField19 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colAprobado As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colObservaciones As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField15 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colCodigoSolicitud As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colPrecioUnitario As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ccComparativo As DevExpress.XtraCharts.ChartControl
    Friend WithEvents chkAprobado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents txtCantidadAprobada As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtObs As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
End Class
