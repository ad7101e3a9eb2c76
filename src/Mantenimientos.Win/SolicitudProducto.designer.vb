Partial Class SolicitudProducto
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SolicitudProducto))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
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
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaActivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaGasto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEntrega = New DevExpress.XtraEditors.TextEdit()
        Me.cboAlmacen = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCentroCosto = New DevExpress.XtraEditors.TextEdit()
        Me.lblCentroCosto = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deEntrega = New DevExpress.XtraEditors.DateEdit()
        Me.btnAgregaCC = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminaCC = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPartida = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblPartida = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcentajeCC = New DevExpress.XtraEditors.TextEdit()
        Me.cboCentroCosto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboPlanCuentas = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.btnLimpiaCC = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDistribucion = New DevExpress.XtraEditors.SimpleButton()
        Me.cbTipoCompra = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblTipoCompra = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.ch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCentroCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEntrega.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentajeCC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'codCodEstado
        '
        Me.codCodEstado.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.codCodEstado.AppearanceCell.Options.UseBackColor = True
        Me.codCodEstado.Caption = "Activo"
        Me.codCodEstado.ColumnEdit = Me.ch
        Me.codCodEstado.FieldName = "codigo_estado"
        Me.codCodEstado.Name = "codCodEstado"
        Me.codCodEstado.OptionsColumn.AllowEdit = False
        Me.codCodEstado.Visible = True
        Me.codCodEstado.VisibleIndex = 12
        Me.codCodEstado.Width = 48
        '
        'ch
        '
        Me.ch.AutoHeight = False
        Me.ch.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch.Name = "ch"
        Me.ch.ValueChecked = CType("01", Object)
        Me.ch.ValueUnchecked = CType("02", Object)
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
        Me.BarManager1.MaxItemId = 58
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEditItem1, "", False, True, True, 84), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Aceptar [F1]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnExportar
        '
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 50
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 57
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnImportar
        '
        Me.btnImportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImportar.Appearance.Options.UseFont = True
        Me.btnImportar.Caption = "Importar [F6]"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImportar.Id = 56
        Me.btnImportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImportar.LargeGlyph = My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 53
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarEditItem1.Width = 80
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 44
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1004, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 447)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1004, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 447)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1004, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 447)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.UltraFlat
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
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Location = New System.Drawing.Point(0, 177)
        Me.GridControl2.LookAndFeel.SkinName = "Blue"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check, Me.ch, Me.txtDec, Me.chkFlag})
        Me.GridControl2.Size = New System.Drawing.Size(1004, 270)
        Me.GridControl2.TabIndex = 9876
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.codCodEstado, Me.GridColumn9, Me.colCars, Me.GridColumn11, Me.GridColumn12, Me.GridColumn1, Me.GridColumn2, Me.GridColumn15, Me.GridColumn10, Me.colCodigoCompra, Me.colCuentaActivo, Me.colCuentaGasto, Me.colCuentaCosto, Me.GridColumn17})
        Me.GridView1.FixedLineWidth = 1
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.codCodEstado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "01"
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.codCodEstado
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "02"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.GroupFormat = "{2}  {1}"
        Me.GridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseDownFocused
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn20.AppearanceCell.Options.UseBackColor = True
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
        Me.GridColumn3.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn3.AppearanceCell.Options.UseBackColor = True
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
        Me.GridColumn4.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn4.AppearanceCell.Options.UseBackColor = True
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
        Me.GridColumn5.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn5.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn5.Caption = "U.M."
        Me.GridColumn5.FieldName = "unidad_medida"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        Me.GridColumn5.Width = 36
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn6.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn6.Caption = "Categoria"
        Me.GridColumn6.FieldName = "categoria"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        Me.GridColumn6.Width = 67
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn7.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn7.Caption = "Linea"
        Me.GridColumn7.FieldName = "linea"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 42
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn8.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn8.Caption = "Sub Linea"
        Me.GridColumn8.FieldName = "sublinea"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 10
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
        Me.colCars.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colCars.AppearanceCell.Options.UseBackColor = True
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
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.Caption = "Cant."
        Me.GridColumn2.ColumnEdit = Me.txtDec
        Me.GridColumn2.DisplayFormat.FormatString = "n4"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "cantidad"
        Me.GridColumn2.GroupFormat.FormatString = "n4"
        Me.GridColumn2.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 41
        '
        'txtDec
        '
        Me.txtDec.Appearance.Options.UseTextOptions = True
        Me.txtDec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDec.AutoHeight = False
        Me.txtDec.DisplayFormat.FormatString = "n"
        Me.txtDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.EditFormat.FormatString = "n"
        Me.txtDec.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.Mask.EditMask = "n"
        Me.txtDec.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDec.Mask.UseMaskAsDisplayFormat = True
        Me.txtDec.Name = "txtDec"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Importe"
        Me.GridColumn15.ColumnEdit = Me.txtDec
        Me.GridColumn15.FieldName = "importe"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 5
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn10.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.Caption = "Stock"
        Me.GridColumn10.ColumnEdit = Me.txtDec
        Me.GridColumn10.DisplayFormat.FormatString = "n4"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "stock_fecha"
        Me.GridColumn10.GroupFormat.FormatString = "n4"
        Me.GridColumn10.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "stock_fecha", "{0: #,#.0000}")})
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        Me.GridColumn10.Width = 44
        '
        'colCodigoCompra
        '
        Me.colCodigoCompra.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colCodigoCompra.AppearanceCell.Options.UseBackColor = True
        Me.colCodigoCompra.Caption = "Cod. Compra"
        Me.colCodigoCompra.FieldName = "codigo_compra"
        Me.colCodigoCompra.Name = "colCodigoCompra"
        Me.colCodigoCompra.OptionsColumn.AllowEdit = False
        Me.colCodigoCompra.Visible = True
        Me.colCodigoCompra.VisibleIndex = 13
        Me.colCodigoCompra.Width = 83
        '
        'colCuentaActivo
        '
        Me.colCuentaActivo.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colCuentaActivo.AppearanceCell.Options.UseBackColor = True
        Me.colCuentaActivo.Caption = "Cuenta Activo"
        Me.colCuentaActivo.FieldName = "cuenta_activo"
        Me.colCuentaActivo.Name = "colCuentaActivo"
        Me.colCuentaActivo.OptionsColumn.AllowEdit = False
        Me.colCuentaActivo.Visible = True
        Me.colCuentaActivo.VisibleIndex = 14
        '
        'colCuentaGasto
        '
        Me.colCuentaGasto.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colCuentaGasto.AppearanceCell.Options.UseBackColor = True
        Me.colCuentaGasto.Caption = "Cuenta Gasto"
        Me.colCuentaGasto.FieldName = "cuenta_gasto"
        Me.colCuentaGasto.Name = "colCuentaGasto"
        Me.colCuentaGasto.OptionsColumn.AllowEdit = False
        Me.colCuentaGasto.Visible = True
        Me.colCuentaGasto.VisibleIndex = 15
        '
        'colCuentaCosto
        '
        Me.colCuentaCosto.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colCuentaCosto.AppearanceCell.Options.UseBackColor = True
        Me.colCuentaCosto.Caption = "Cuenta Costo"
        Me.colCuentaCosto.FieldName = "cuenta_costo"
        Me.colCuentaCosto.Name = "colCuentaCosto"
        Me.colCuentaCosto.OptionsColumn.AllowEdit = False
        Me.colCuentaCosto.Visible = True
        Me.colCuentaCosto.VisibleIndex = 16
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn17.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn17.Caption = "Comprador"
        Me.GridColumn17.FieldName = "comprador"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 11
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.GridControl2
        '
        'XtraGridBlending2
        '
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Row", 255)
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(94, 8)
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
        Me.cbCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_categoria", "codigo_categoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
        Me.cbCategoria.Properties.DisplayMember = "categoria"
        Me.cbCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cbCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbCategoria.Properties.NullText = " [ Todas las Categorias ]"
        Me.cbCategoria.Properties.ShowFooter = False
        Me.cbCategoria.Properties.ShowHeader = False
        Me.cbCategoria.Properties.ValueMember = "idcategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(350, 21)
        Me.cbCategoria.TabIndex = 0
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(463, 0)
        Me.rgFiltro.MenuManager = Me.BarManager1
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgFiltro.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.Appearance.Options.UseForeColor = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cod. Compra"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código")})
        Me.rgFiltro.Size = New System.Drawing.Size(118, 110)
        Me.rgFiltro.TabIndex = 7
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Location = New System.Drawing.Point(54, 35)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 15)
        Me.LabelControl1.TabIndex = 211
        Me.LabelControl1.Text = "Linea :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Location = New System.Drawing.Point(31, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl4.TabIndex = 207
        Me.LabelControl4.Text = "Categoria :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(94, 31)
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
        Me.cbLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_linea", "codigo_linea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("linea", "linea")})
        Me.cbLinea.Properties.DisplayMember = "linea"
        Me.cbLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbLinea.Properties.NullText = " [ Todas las Lineas ]"
        Me.cbLinea.Properties.ShowFooter = False
        Me.cbLinea.Properties.ShowHeader = False
        Me.cbLinea.Properties.ValueMember = "idlinea"
        Me.cbLinea.Size = New System.Drawing.Size(350, 21)
        Me.cbLinea.TabIndex = 1
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(463, 112)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(40, 35)
        Me.btnBuscar.TabIndex = 8
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Location = New System.Drawing.Point(14, 105)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(75, 14)
        Me.LabelControl2.TabIndex = 216
        Me.LabelControl2.Text = "Direc. Entre. :"
        '
        'txtEntrega
        '
        Me.txtEntrega.Location = New System.Drawing.Point(94, 102)
        Me.txtEntrega.MenuManager = Me.BarManager1
        Me.txtEntrega.Name = "txtEntrega"
        Me.txtEntrega.Size = New System.Drawing.Size(350, 20)
        Me.txtEntrega.TabIndex = 5
        '
        'cboAlmacen
        '
        Me.cboAlmacen.Agregar = False
        Me.cboAlmacen.CargarTodo = True
        Me.cboAlmacen.Codigo = Nothing
        Me.cboAlmacen.Descripcion = ""
        Me.cboAlmacen.Editar = False
        Me.cboAlmacen.Filtro = Nothing
        Me.cboAlmacen.Flag_Masivo = False
        Me.cboAlmacen.Flag_Sede_Central = False
        Me.cboAlmacen.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAlmacen.Location = New System.Drawing.Point(94, 78)
        Me.cboAlmacen.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboAlmacen.Mostrar_Codigo = False
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Siguiente_Control = True
        Me.cboAlmacen.Size = New System.Drawing.Size(350, 22)
        Me.cboAlmacen.TabIndex = 4
        Me.cboAlmacen.Tabla = Nothing
        Me.cboAlmacen.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacen
        Me.cboAlmacen.VerRegistro = True
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Location = New System.Drawing.Point(15, 82)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 15)
        Me.LabelControl3.TabIndex = 555564
        Me.LabelControl3.Text = "Alm. Entrega :"
        '
        'txtCentroCosto
        '
        Me.txtCentroCosto.Location = New System.Drawing.Point(94, 56)
        Me.txtCentroCosto.MenuManager = Me.BarManager1
        Me.txtCentroCosto.Name = "txtCentroCosto"
        Me.txtCentroCosto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCentroCosto.Size = New System.Drawing.Size(151, 20)
        Me.txtCentroCosto.TabIndex = 0
        Me.txtCentroCosto.Visible = False
        '
        'lblCentroCosto
        '
        Me.lblCentroCosto.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblCentroCosto.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblCentroCosto.Location = New System.Drawing.Point(7, 58)
        Me.lblCentroCosto.Name = "lblCentroCosto"
        Me.lblCentroCosto.Size = New System.Drawing.Size(82, 14)
        Me.lblCentroCosto.TabIndex = 555587
        Me.lblCentroCosto.Text = "Cuenta Cont.  :"
        Me.lblCentroCosto.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl5.Location = New System.Drawing.Point(255, 58)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(84, 14)
        Me.LabelControl5.TabIndex = 555593
        Me.LabelControl5.Text = "Fecha Entrega :"
        '
        'deEntrega
        '
        Me.deEntrega.EditValue = Nothing
        Me.deEntrega.EnterMoveNextControl = True
        Me.deEntrega.Location = New System.Drawing.Point(342, 54)
        Me.deEntrega.Name = "deEntrega"
        Me.deEntrega.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deEntrega.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deEntrega.Properties.Appearance.Options.UseFont = True
        Me.deEntrega.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deEntrega.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deEntrega.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deEntrega.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deEntrega.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deEntrega.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deEntrega.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deEntrega.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deEntrega.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deEntrega.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deEntrega.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deEntrega.Properties.AppearanceFocused.Options.UseFont = True
        Me.deEntrega.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deEntrega.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deEntrega.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deEntrega.Properties.LookAndFeel.SkinName = "Black"
        Me.deEntrega.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deEntrega.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deEntrega.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deEntrega.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deEntrega.Size = New System.Drawing.Size(102, 21)
        Me.deEntrega.TabIndex = 3
        '
        'btnAgregaCC
        '
        Me.btnAgregaCC.Image = My.Resources.Resources.add3
        Me.btnAgregaCC.Location = New System.Drawing.Point(949, 33)
        Me.btnAgregaCC.Name = "btnAgregaCC"
        Me.btnAgregaCC.Size = New System.Drawing.Size(32, 23)
        Me.btnAgregaCC.TabIndex = 11
        '
        'btnEliminaCC
        '
        Me.btnEliminaCC.Image = My.Resources.Resources.delete1
        Me.btnEliminaCC.Location = New System.Drawing.Point(949, 62)
        Me.btnEliminaCC.Name = "btnEliminaCC"
        Me.btnEliminaCC.Size = New System.Drawing.Size(34, 23)
        Me.btnEliminaCC.TabIndex = 12
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl6.Location = New System.Drawing.Point(587, 9)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(77, 14)
        Me.LabelControl6.TabIndex = 555607
        Me.LabelControl6.Text = "Centro Costo :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl7.Location = New System.Drawing.Point(983, 9)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(11, 15)
        Me.LabelControl7.TabIndex = 555608
        Me.LabelControl7.Text = "%"
        '
        'cboPartida
        '
        Me.cboPartida.Agregar = False
        Me.cboPartida.CargarTodo = True
        Me.cboPartida.Codigo = Nothing
        Me.cboPartida.Descripcion = Nothing
        Me.cboPartida.Editar = False
        Me.cboPartida.Filtro = Nothing
        Me.cboPartida.Flag_Masivo = False
        Me.cboPartida.Flag_Sede_Central = False
        Me.cboPartida.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPartida.Location = New System.Drawing.Point(94, 125)
        Me.cboPartida.Modulo = TelviZo.BusinessEntities.General.eModulo.Contabilidad
        Me.cboPartida.Mostrar_Codigo = False
        Me.cboPartida.Name = "cboPartida"
        Me.cboPartida.Siguiente_Control = True
        Me.cboPartida.Size = New System.Drawing.Size(350, 22)
        Me.cboPartida.TabIndex = 555613
        Me.cboPartida.Tabla = Nothing
        Me.cboPartida.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Partida
        Me.cboPartida.VerRegistro = False
        Me.cboPartida.Visible = False
        '
        'lblPartida
        '
        Me.lblPartida.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartida.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblPartida.Location = New System.Drawing.Point(46, 128)
        Me.lblPartida.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPartida.Name = "lblPartida"
        Me.lblPartida.Size = New System.Drawing.Size(45, 15)
        Me.lblPartida.TabIndex = 555614
        Me.lblPartida.Text = "Partida :"
        Me.lblPartida.Visible = False
        '
        'txtPorcentajeCC
        '
        Me.txtPorcentajeCC.EditValue = "0"
        Me.txtPorcentajeCC.Location = New System.Drawing.Point(947, 7)
        Me.txtPorcentajeCC.MenuManager = Me.BarManager1
        Me.txtPorcentajeCC.Name = "txtPorcentajeCC"
        Me.txtPorcentajeCC.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorcentajeCC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcentajeCC.Properties.Mask.EditMask = "n"
        Me.txtPorcentajeCC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcentajeCC.Size = New System.Drawing.Size(32, 20)
        Me.txtPorcentajeCC.TabIndex = 10
        '
        'cboCentroCosto
        '
        Me.cboCentroCosto.Agregar = False
        Me.cboCentroCosto.CargarTodo = True
        Me.cboCentroCosto.Codigo = Nothing
        Me.cboCentroCosto.Descripcion = Nothing
        Me.cboCentroCosto.Editar = False
        Me.cboCentroCosto.Filtro = Nothing
        Me.cboCentroCosto.Flag_Masivo = False
        Me.cboCentroCosto.Flag_Sede_Central = False
        Me.cboCentroCosto.Fuente = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCentroCosto.Location = New System.Drawing.Point(670, 5)
        Me.cboCentroCosto.Modulo = TelviZo.BusinessEntities.General.eModulo.Contabilidad
        Me.cboCentroCosto.Mostrar_Codigo = False
        Me.cboCentroCosto.Name = "cboCentroCosto"
        Me.cboCentroCosto.Siguiente_Control = True
        Me.cboCentroCosto.Size = New System.Drawing.Size(268, 22)
        Me.cboCentroCosto.TabIndex = 9
        Me.cboCentroCosto.Tabla = Nothing
        Me.cboCentroCosto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Centro_Costo
        Me.cboCentroCosto.VerRegistro = False
        '
        'cboPlanCuentas
        '
        Me.cboPlanCuentas.Agregar = False
        Me.cboPlanCuentas.CargarTodo = True
        Me.cboPlanCuentas.Codigo = Nothing
        Me.cboPlanCuentas.Descripcion = Nothing
        Me.cboPlanCuentas.Editar = False
        Me.cboPlanCuentas.Filtro = Nothing
        Me.cboPlanCuentas.Flag_Masivo = False
        Me.cboPlanCuentas.Flag_Sede_Central = False
        Me.cboPlanCuentas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPlanCuentas.Location = New System.Drawing.Point(94, 54)
        Me.cboPlanCuentas.Modulo = TelviZo.BusinessEntities.General.eModulo.Contabilidad
        Me.cboPlanCuentas.Mostrar_Codigo = False
        Me.cboPlanCuentas.Name = "cboPlanCuentas"
        Me.cboPlanCuentas.Siguiente_Control = True
        Me.cboPlanCuentas.Size = New System.Drawing.Size(155, 22)
        Me.cboPlanCuentas.TabIndex = 2
        Me.cboPlanCuentas.Tabla = Nothing
        Me.cboPlanCuentas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PlanCuentas
        Me.cboPlanCuentas.VerRegistro = False
        Me.cboPlanCuentas.Visible = False
        '
        'btnLimpiaCC
        '
        Me.btnLimpiaCC.Image = My.Resources.Resources.trash_can
        Me.btnLimpiaCC.Location = New System.Drawing.Point(949, 91)
        Me.btnLimpiaCC.Name = "btnLimpiaCC"
        Me.btnLimpiaCC.Size = New System.Drawing.Size(34, 25)
        Me.btnLimpiaCC.TabIndex = 13
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(582, 34)
        Me.GridControl1.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(356, 137)
        Me.GridControl1.TabIndex = 555645
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn21, Me.GridColumn22, Me.GridColumn13})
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
        Me.GridColumn19.Width = 109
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
        Me.GridColumn21.Width = 134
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
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Peso"
        Me.GridColumn13.FieldName = "peso"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        '
        'btnDistribucion
        '
        Me.btnDistribucion.Image = My.Resources.Resources.chart_up
        Me.btnDistribucion.Location = New System.Drawing.Point(949, 122)
        Me.btnDistribucion.Name = "btnDistribucion"
        Me.btnDistribucion.Size = New System.Drawing.Size(34, 25)
        Me.btnDistribucion.TabIndex = 14
        Me.btnDistribucion.Visible = False
        '
        'cbTipoCompra
        '
        Me.cbTipoCompra.Location = New System.Drawing.Point(94, 55)
        Me.cbTipoCompra.MenuManager = Me.BarManager1
        Me.cbTipoCompra.Name = "cbTipoCompra"
        Me.cbTipoCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoCompra.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo_compra", "tipo_compra"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idtipocompra", "idtipocompra", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
        Me.cbTipoCompra.Properties.DisplayMember = "tipo_compra"
        Me.cbTipoCompra.Properties.NullText = ""
        Me.cbTipoCompra.Properties.ShowFooter = False
        Me.cbTipoCompra.Properties.ShowHeader = False
        Me.cbTipoCompra.Properties.ValueMember = "idtipocompra"
        Me.cbTipoCompra.Size = New System.Drawing.Size(155, 20)
        Me.cbTipoCompra.TabIndex = 555650
        Me.cbTipoCompra.Visible = False
        '
        'lblTipoCompra
        '
        Me.lblTipoCompra.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblTipoCompra.Location = New System.Drawing.Point(14, 58)
        Me.lblTipoCompra.Name = "lblTipoCompra"
        Me.lblTipoCompra.Size = New System.Drawing.Size(78, 15)
        Me.lblTipoCompra.TabIndex = 555651
        Me.lblTipoCompra.Text = "Tipo Compra :"
        Me.lblTipoCompra.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Location = New System.Drawing.Point(33, 152)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(58, 15)
        Me.LabelControl9.TabIndex = 555657
        Me.LabelControl9.Text = "Filtrar por :"
        '
        'txtFlitro
        '
        Me.txtFlitro.EditValue = ""
        Me.txtFlitro.EnterMoveNextControl = True
        Me.txtFlitro.Location = New System.Drawing.Point(94, 149)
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
        Me.txtFlitro.Size = New System.Drawing.Size(350, 22)
        Me.txtFlitro.TabIndex = 555656
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn14.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn14.Caption = "Comprador"
        Me.GridColumn14.FieldName = "comprador"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 11
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn16.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn16.Caption = "Comprador"
        Me.GridColumn16.FieldName = "comprador"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 11
        '
        'SolicitudProducto
        '
        Me.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.ForeColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1004, 481)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtFlitro)
        Me.Controls.Add(Me.lblTipoCompra)
        Me.Controls.Add(Me.cbTipoCompra)
        Me.Controls.Add(Me.btnDistribucion)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.btnLimpiaCC)
        Me.Controls.Add(Me.cboPlanCuentas)
        Me.Controls.Add(Me.cboCentroCosto)
        Me.Controls.Add(Me.txtPorcentajeCC)
        Me.Controls.Add(Me.lblPartida)
        Me.Controls.Add(Me.cboPartida)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.btnEliminaCC)
        Me.Controls.Add(Me.btnAgregaCC)
        Me.Controls.Add(Me.deEntrega)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtCentroCosto)
        Me.Controls.Add(Me.lblCentroCosto)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboAlmacen)
        Me.Controls.Add(Me.txtEntrega)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.cbCategoria)
        Me.Controls.Add(Me.rgFiltro)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.cbLinea)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.SkinName = "Black"
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimizeBox = False
        Me.Name = "SolicitudProducto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Productos"
        CType(Me.ch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCentroCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEntrega.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentajeCC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
