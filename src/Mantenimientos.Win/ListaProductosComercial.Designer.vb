<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListaProductosComercial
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListaProductosComercial))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.codCodEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ch = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnMarcaDesmarca = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.gcProducto = New DevExpress.XtraGrid.GridControl()
        Me.gvProducto = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoCars = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFlagAcuerdo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBotella = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoCaja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFlag_Retornable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.cboTipoPrecio = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbPartidax = New DevExpress.XtraEditors.LabelControl()
        Me.cboLista = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.gcStockEmpresas = New DevExpress.XtraGrid.GridControl()
        Me.gvStockEmpresas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.GridSplitContainer2 = New DevExpress.XtraGrid.GridSplitContainer()
        CType(Me.ch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStockEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStockEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.GridSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer2.SuspendLayout()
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
        Me.codCodEstado.VisibleIndex = 11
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnGrabar, Me.btnExportar, Me.BarEditItem1, Me.btnAuditoria, Me.btnActualizar, Me.btnImportar, Me.btnMarcaDesmarca})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAuditoria, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 84), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMarcaDesmarca, True)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Aceptar [F1]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 56
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria [F12]"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 54
        Me.btnAuditoria.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAuditoria.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAuditoria.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.btnAuditoria.LargeGlyph = CType(resources.GetObject("btnAuditoria.LargeGlyph"), System.Drawing.Image)
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 53
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Impotar"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImportar.Id = 57
        Me.btnImportar.LargeGlyph = My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        '
        'btnMarcaDesmarca
        '
        Me.btnMarcaDesmarca.Caption = "Marcar Todo"
        Me.btnMarcaDesmarca.Id = 58
        Me.btnMarcaDesmarca.Name = "btnMarcaDesmarca"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1253, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 583)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1253, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 583)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1253, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 583)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style7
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
        'gcProducto
        '
        Me.gcProducto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcProducto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProducto.Location = New System.Drawing.Point(0, 0)
        Me.gcProducto.LookAndFeel.SkinName = "Blue"
        Me.gcProducto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcProducto.MainView = Me.gvProducto
        Me.gcProducto.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcProducto.Name = "gcProducto"
        Me.gcProducto.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check, Me.ch, Me.txtDec, Me.chkFlag, Me.cbEmpresa})
        Me.gcProducto.Size = New System.Drawing.Size(1253, 381)
        Me.gcProducto.TabIndex = 7
        Me.gcProducto.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProducto})
        '
        'gvProducto
        '
        Me.gvProducto.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProducto.Appearance.FooterPanel.Options.UseFont = True
        Me.gvProducto.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProducto.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProducto.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProducto.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProducto.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.codCodEstado, Me.GridColumn9, Me.colCodigoCars, Me.GridColumn11, Me.GridColumn12, Me.GridColumn1, Me.colCantidad, Me.colMoneda, Me.colImporte, Me.colDescuento, Me.GridColumn10, Me.colFlagAcuerdo, Me.colCompra, Me.colCodigoBotella, Me.colCodigoCaja, Me.colFlag_Retornable, Me.GridColumn2, Me.colEmpresa})
        Me.gvProducto.FixedLineWidth = 1
        Me.gvProducto.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.codCodEstado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "01"
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.codCodEstado
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "02"
        Me.gvProducto.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.gvProducto.GridControl = Me.gcProducto
        Me.gvProducto.GroupFormat = "{2}  {1}"
        Me.gvProducto.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvProducto.Name = "gvProducto"
        Me.gvProducto.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvProducto.OptionsPrint.AutoWidth = False
        Me.gvProducto.OptionsPrint.PrintDetails = True
        Me.gvProducto.OptionsPrint.PrintFilterInfo = True
        Me.gvProducto.OptionsSelection.MultiSelect = True
        Me.gvProducto.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvProducto.OptionsView.ColumnAutoWidth = False
        Me.gvProducto.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvProducto.OptionsView.ShowAutoFilterRow = True
        Me.gvProducto.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvProducto.OptionsView.ShowFooter = True
        Me.gvProducto.OptionsView.ShowGroupPanel = False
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
        Me.GridColumn4.Caption = "Producto"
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
        'colCodigoCars
        '
        Me.colCodigoCars.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colCodigoCars.AppearanceCell.Options.UseBackColor = True
        Me.colCodigoCars.Caption = "Cod. Cars"
        Me.colCodigoCars.FieldName = "codigo_barras"
        Me.colCodigoCars.Name = "colCodigoCars"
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
        Me.colCantidad.VisibleIndex = 3
        Me.colCantidad.Width = 41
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
        'colMoneda
        '
        Me.colMoneda.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colMoneda.AppearanceCell.Options.UseBackColor = True
        Me.colMoneda.Caption = "Moneda"
        Me.colMoneda.FieldName = "moneda_abreviado"
        Me.colMoneda.Name = "colMoneda"
        Me.colMoneda.OptionsColumn.AllowEdit = False
        '
        'colImporte
        '
        Me.colImporte.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colImporte.AppearanceCell.Options.UseBackColor = True
        Me.colImporte.Caption = "Importe"
        Me.colImporte.FieldName = "importe"
        Me.colImporte.Name = "colImporte"
        Me.colImporte.OptionsColumn.AllowEdit = False
        '
        'colDescuento
        '
        Me.colDescuento.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colDescuento.AppearanceCell.Options.UseBackColor = True
        Me.colDescuento.Caption = "% Descuento"
        Me.colDescuento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDescuento.FieldName = "porc_descuento"
        Me.colDescuento.Name = "colDescuento"
        Me.colDescuento.OptionsColumn.AllowEdit = False
        Me.colDescuento.Visible = True
        Me.colDescuento.VisibleIndex = 6
        Me.colDescuento.Width = 88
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
        Me.GridColumn10.VisibleIndex = 4
        Me.GridColumn10.Width = 44
        '
        'colFlagAcuerdo
        '
        Me.colFlagAcuerdo.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colFlagAcuerdo.AppearanceCell.Options.UseBackColor = True
        Me.colFlagAcuerdo.Caption = "flag_acuerdo"
        Me.colFlagAcuerdo.ColumnEdit = Me.chkFlag
        Me.colFlagAcuerdo.FieldName = "Acuerdo"
        Me.colFlagAcuerdo.Name = "colFlagAcuerdo"
        Me.colFlagAcuerdo.OptionsColumn.AllowEdit = False
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'colCompra
        '
        Me.colCompra.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colCompra.AppearanceCell.Options.UseBackColor = True
        Me.colCompra.Caption = "Cod. Compra"
        Me.colCompra.FieldName = "codigo_compra"
        Me.colCompra.Name = "colCompra"
        Me.colCompra.OptionsColumn.AllowEdit = False
        Me.colCompra.Width = 83
        '
        'colCodigoBotella
        '
        Me.colCodigoBotella.Caption = "codigo_botella"
        Me.colCodigoBotella.FieldName = "codigo_botella"
        Me.colCodigoBotella.Name = "colCodigoBotella"
        Me.colCodigoBotella.Width = 123
        '
        'colCodigoCaja
        '
        Me.colCodigoCaja.Caption = "codigo_caja"
        Me.colCodigoCaja.FieldName = "codigo_caja"
        Me.colCodigoCaja.Name = "colCodigoCaja"
        '
        'colFlag_Retornable
        '
        Me.colFlag_Retornable.Caption = "flag_retornable"
        Me.colFlag_Retornable.FieldName = "flag_retornable"
        Me.colFlag_Retornable.Name = "colFlag_Retornable"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn2.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn2.Caption = "Precio Unitario"
        Me.GridColumn2.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "precio"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 5
        '
        'colEmpresa
        '
        Me.colEmpresa.Caption = "Empresa"
        Me.colEmpresa.ColumnEdit = Me.cbEmpresa
        Me.colEmpresa.FieldName = "idempresa"
        Me.colEmpresa.Name = "colEmpresa"
        '
        'cbEmpresa
        '
        Me.cbEmpresa.AutoHeight = False
        Me.cbEmpresa.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEmpresa.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idempresa", "idempresa", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "empresa")})
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cbEmpresa.Name = "cbEmpresa"
        Me.cbEmpresa.NullText = ""
        Me.cbEmpresa.ShowFooter = False
        Me.cbEmpresa.ShowHeader = False
        Me.cbEmpresa.ShowLines = False
        Me.cbEmpresa.ValueMember = "idempresa"
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.gcProducto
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
        Me.cbCategoria.Location = New System.Drawing.Point(97, 68)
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
        Me.cbCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idcategoria", "idcategoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
        Me.cbCategoria.Properties.DisplayMember = "categoria"
        Me.cbCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cbCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbCategoria.Properties.NullText = " [ Todas las Categorias ]"
        Me.cbCategoria.Properties.ShowFooter = False
        Me.cbCategoria.Properties.ShowHeader = False
        Me.cbCategoria.Properties.ValueMember = "idcategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(428, 22)
        Me.cbCategoria.TabIndex = 234
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(532, 0)
        Me.rgFiltro.Margin = New System.Windows.Forms.Padding(4)
        Me.rgFiltro.MenuManager = Me.BarManager1
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgFiltro.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.Appearance.Options.UseForeColor = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cod. Compra"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código")})
        Me.rgFiltro.Properties.LookAndFeel.SkinName = "Black"
        Me.rgFiltro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgFiltro.Size = New System.Drawing.Size(158, 144)
        Me.rgFiltro.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Location = New System.Drawing.Point(48, 97)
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
        Me.LabelControl4.Location = New System.Drawing.Point(20, 72)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl4.TabIndex = 207
        Me.LabelControl4.Text = "Categoria :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(97, 96)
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
        Me.cbLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idlinea", "idlinea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("linea", "linea")})
        Me.cbLinea.Properties.DisplayMember = "linea"
        Me.cbLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbLinea.Properties.NullText = " [ Todas las Lineas ]"
        Me.cbLinea.Properties.ShowFooter = False
        Me.cbLinea.Properties.ShowHeader = False
        Me.cbLinea.Properties.ValueMember = "idlinea"
        Me.cbLinea.Size = New System.Drawing.Size(428, 22)
        Me.cbLinea.TabIndex = 15678
        '
        'txtFlitro
        '
        Me.txtFlitro.EditValue = ""
        Me.txtFlitro.EnterMoveNextControl = True
        Me.txtFlitro.Location = New System.Drawing.Point(97, 124)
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
        Me.txtFlitro.TabIndex = 4
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Location = New System.Drawing.Point(21, 128)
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
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(532, 146)
        Me.btnBuscar.LookAndFeel.SkinName = "Blue"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(40, 42)
        Me.btnBuscar.TabIndex = 6
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'cboTipoPrecio
        '
        Me.cboTipoPrecio.ActivaLimpiarSinBusqueda = False
        Me.cboTipoPrecio.Agregar = False
        Me.cboTipoPrecio.CargarTodo = True
        Me.cboTipoPrecio.Codigo = Nothing
        Me.cboTipoPrecio.Descripcion = Nothing
        Me.cboTipoPrecio.Editar = False
        Me.cboTipoPrecio.Enabled = False
        Me.cboTipoPrecio.Filtro = Nothing
        Me.cboTipoPrecio.Flag_Masivo = False
        Me.cboTipoPrecio.Flag_Sede_Central = False
        Me.cboTipoPrecio.Fuente = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoPrecio.Location = New System.Drawing.Point(97, 38)
        Me.cboTipoPrecio.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.WebPrestamos
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(428, 22)
        Me.cboTipoPrecio.TabIndex = 15683
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Tipo_Precio
        Me.cboTipoPrecio.VerRegistro = True
        '
        'lbPartidax
        '
        Me.lbPartidax.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPartidax.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbPartidax.Location = New System.Drawing.Point(51, 13)
        Me.lbPartidax.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbPartidax.Name = "lbPartidax"
        Me.lbPartidax.Size = New System.Drawing.Size(33, 15)
        Me.lbPartidax.TabIndex = 15684
        Me.lbPartidax.Text = "Lista :"
        '
        'cboLista
        '
        Me.cboLista.ActivaLimpiarSinBusqueda = False
        Me.cboLista.Agregar = False
        Me.cboLista.CargarTodo = True
        Me.cboLista.Codigo = Nothing
        Me.cboLista.Descripcion = Nothing
        Me.cboLista.Editar = False
        Me.cboLista.Enabled = False
        Me.cboLista.Filtro = Nothing
        Me.cboLista.Flag_Masivo = False
        Me.cboLista.Flag_Sede_Central = False
        Me.cboLista.Fuente = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLista.Location = New System.Drawing.Point(97, 9)
        Me.cboLista.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboLista.Modulo = TelviZo.BusinessEntities.General.eModulo.WebPrestamos
        Me.cboLista.Mostrar_Codigo = False
        Me.cboLista.Name = "cboLista"
        Me.cboLista.Siguiente_Control = True
        Me.cboLista.Size = New System.Drawing.Size(428, 22)
        Me.cboLista.TabIndex = 15685
        Me.cboLista.Tabla = Nothing
        Me.cboLista.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TBLISTAPRECIOS
        Me.cboLista.VerRegistro = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Location = New System.Drawing.Point(10, 40)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(68, 15)
        Me.LabelControl2.TabIndex = 15686
        Me.LabelControl2.Text = "Tipo Precio :"
        '
        'gcStockEmpresas
        '
        Me.gcStockEmpresas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcStockEmpresas.Location = New System.Drawing.Point(0, 0)
        Me.gcStockEmpresas.LookAndFeel.SkinName = "Blue"
        Me.gcStockEmpresas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcStockEmpresas.MainView = Me.gvStockEmpresas
        Me.gcStockEmpresas.Margin = New System.Windows.Forms.Padding(4)
        Me.gcStockEmpresas.MenuManager = Me.BarManager1
        Me.gcStockEmpresas.Name = "gcStockEmpresas"
        Me.gcStockEmpresas.Size = New System.Drawing.Size(541, 176)
        Me.gcStockEmpresas.TabIndex = 15691
        Me.gcStockEmpresas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStockEmpresas})
        Me.gcStockEmpresas.Visible = False
        '
        'gvStockEmpresas
        '
        Me.gvStockEmpresas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvStockEmpresas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvStockEmpresas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvStockEmpresas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvStockEmpresas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
        Me.gvStockEmpresas.GridControl = Me.gcStockEmpresas
        Me.gvStockEmpresas.Name = "gvStockEmpresas"
        Me.gvStockEmpresas.OptionsBehavior.Editable = False
        Me.gvStockEmpresas.OptionsView.ColumnAutoWidth = False
        Me.gvStockEmpresas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Empresa"
        Me.GridColumn13.FieldName = "empresa"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Stock"
        Me.GridColumn14.FieldName = "cantidad"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Almacén"
        Me.GridColumn15.FieldName = "almacen"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.gcProducto
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 193)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.gcProducto)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1253, 381)
        Me.GridSplitContainer1.TabIndex = 15696
        '
        'GridSplitContainer2
        '
        Me.GridSplitContainer2.Grid = Me.gcStockEmpresas
        Me.GridSplitContainer2.Location = New System.Drawing.Point(697, 9)
        Me.GridSplitContainer2.Name = "GridSplitContainer2"
        Me.GridSplitContainer2.Panel1.Controls.Add(Me.gcStockEmpresas)
        Me.GridSplitContainer2.Size = New System.Drawing.Size(541, 176)
        Me.GridSplitContainer2.TabIndex = 15697
        '
        'ListaProductosComercial
        '
        Me.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1253, 617)
        Me.Controls.Add(Me.GridSplitContainer2)
        Me.Controls.Add(Me.cboLista)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cboTipoPrecio)
        Me.Controls.Add(Me.lbPartidax)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.cbCategoria)
        Me.Controls.Add(Me.rgFiltro)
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
        Me.Name = "ListaProductosComercial"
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
        CType(Me.gcProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStockEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStockEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.GridSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents gcProducto As DevExpress.XtraGrid.GridControl
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents gvProducto As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents cbCategoria As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents rgFiltro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFlitro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents codCodEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents colCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFlagAcuerdo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colCodigoCars As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBotella As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoCaja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFlag_Retornable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboLista As UC_Buscador_Nuevo
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipoPrecio As UC_Buscador_Nuevo
    Friend WithEvents lbPartidax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gcStockEmpresas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStockEmpresas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnMarcaDesmarca As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridSplitContainer2 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
End Class
