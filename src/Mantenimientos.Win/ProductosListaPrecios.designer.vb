<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductosListaPrecios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductosListaPrecios))
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.codCodEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ch = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.cboTipoPrecio = New UC_Buscador_Nuevo()
        Me.lbPartidax = New DevExpress.XtraEditors.LabelControl()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLinea = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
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
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.codCodEstado.VisibleIndex = 9
        Me.codCodEstado.Width = 48
        '
        'ch
        '
        Me.ch.AutoHeight = False
        Me.ch.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Default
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnGrabar, Me.btnExportar, Me.btnNuevo, Me.BarEditItem1, Me.btnImportar})
        Me.BarManager1.MaxItemId = 57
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEditItem1, "", False, True, True, 84), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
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
        Me.btnGrabar.Caption = "Aceptar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnNuevo
        '
        Me.btnNuevo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.Appearance.Options.UseFont = True
        Me.btnNuevo.Caption = "Crear Item [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevo.Id = 51
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar"
        Me.btnImportar.Id = 56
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1025, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 449)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1025, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 449)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1025, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 449)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style16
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
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Location = New System.Drawing.Point(0, 115)
        Me.GridControl2.LookAndFeel.SkinName = "Blue"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check, Me.ch, Me.txtDec, Me.chkFlag, Me.cbEmpresa})
        Me.GridControl2.Size = New System.Drawing.Size(1025, 334)
        Me.GridControl2.TabIndex = 7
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.codCodEstado, Me.GridColumn9, Me.colCodigoCars, Me.GridColumn11, Me.GridColumn12, Me.GridColumn1, Me.colCantidad, Me.colMoneda, Me.colImporte, Me.colDescuento, Me.GridColumn10, Me.colFlagAcuerdo, Me.colCompra, Me.colCodigoBotella, Me.colCodigoCaja, Me.colFlag_Retornable})
        Me.GridView1.FixedLineWidth = 1
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.codCodEstado
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "01"
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.codCodEstado
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "02"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition3, StyleFormatCondition4})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.GroupFormat = "{2}  {1}"
        Me.GridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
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
        Me.check.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Default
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
        Me.GridColumn4.VisibleIndex = 3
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
        Me.GridColumn5.VisibleIndex = 2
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
        Me.GridColumn6.VisibleIndex = 4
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
        Me.GridColumn7.VisibleIndex = 5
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
        Me.GridColumn8.VisibleIndex = 6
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
        Me.colImporte.Caption = "Precio"
        Me.colImporte.FieldName = "importe"
        Me.colImporte.Name = "colImporte"
        Me.colImporte.Visible = True
        Me.colImporte.VisibleIndex = 7
        '
        'colDescuento
        '
        Me.colDescuento.Caption = "% Descuento"
        Me.colDescuento.FieldName = "porc_descuento"
        Me.colDescuento.Name = "colDescuento"
        Me.colDescuento.Visible = True
        Me.colDescuento.VisibleIndex = 8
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
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Default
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
        Me.colCodigoBotella.Visible = True
        Me.colCodigoBotella.VisibleIndex = 10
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
        'cbEmpresa
        '
        Me.cbEmpresa.AutoHeight = False
        Me.cbEmpresa.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEmpresa.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idempresa", "idempresa"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "empresa")})
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cbEmpresa.Name = "cbEmpresa"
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
        Me.XtraGridBlending1.GridControl = Me.GridControl2
        '
        'XtraGridBlending2
        '
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Row", 255)
        '
        'cboTipoPrecio
        '
        Me.cboTipoPrecio.Agregar = False
        Me.cboTipoPrecio.CargarTodo = True
        Me.cboTipoPrecio.Codigo = Nothing
        Me.cboTipoPrecio.Descripcion = Nothing
        Me.cboTipoPrecio.Editar = False
        Me.cboTipoPrecio.Filtro = Nothing
        Me.cboTipoPrecio.Flag_Masivo = False
        Me.cboTipoPrecio.Flag_Sede_Central = False
        Me.cboTipoPrecio.Fuente = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoPrecio.Location = New System.Drawing.Point(82, 82)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.Precios
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(350, 22)
        Me.cboTipoPrecio.TabIndex = 2
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TIPO_PRECIO
        Me.cboTipoPrecio.VerRegistro = True
        '
        'lbPartidax
        '
        Me.lbPartidax.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPartidax.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbPartidax.Location = New System.Drawing.Point(9, 85)
        Me.lbPartidax.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbPartidax.Name = "lbPartidax"
        Me.lbPartidax.Size = New System.Drawing.Size(68, 15)
        Me.lbPartidax.TabIndex = 201
        Me.lbPartidax.Text = "Tipo Precio :"
        '
        'cbCategoria
        '
        Me.cbCategoria.EnterMoveNextControl = True
        Me.cbCategoria.Location = New System.Drawing.Point(82, 6)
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
        Me.cbCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idcategoria", "idcategoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
        Me.cbCategoria.Properties.DisplayMember = "categoria"
        Me.cbCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.cbCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbCategoria.Properties.NullText = " [ Todas las Categorias ]"
        Me.cbCategoria.Properties.ShowFooter = False
        Me.cbCategoria.Properties.ShowHeader = False
        Me.cbCategoria.Properties.ValueMember = "idcategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(350, 21)
        Me.cbCategoria.TabIndex = 234
        '
        'rgFiltro
        '
        Me.rgFiltro.Location = New System.Drawing.Point(435, -4)
        Me.rgFiltro.MenuManager = Me.BarManager1
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgFiltro.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
        Me.rgFiltro.Properties.Appearance.Options.UseFont = True
        Me.rgFiltro.Properties.Appearance.Options.UseForeColor = True
        Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cod. Compra"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código")})
        Me.rgFiltro.Properties.LookAndFeel.SkinName = "Black"
        Me.rgFiltro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgFiltro.Size = New System.Drawing.Size(129, 113)
        Me.rgFiltro.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Location = New System.Drawing.Point(42, 32)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 15)
        Me.LabelControl1.TabIndex = 211
        Me.LabelControl1.Text = "Linea :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Location = New System.Drawing.Point(19, 9)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl4.TabIndex = 207
        Me.LabelControl4.Text = "Categoria :"
        '
        'cbLinea
        '
        Me.cbLinea.EnterMoveNextControl = True
        Me.cbLinea.Location = New System.Drawing.Point(82, 31)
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
        Me.cbLinea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idlinea", "idlinea", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("linea", "linea")})
        Me.cbLinea.Properties.DisplayMember = "linea"
        Me.cbLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbLinea.Properties.NullText = " [ Todas las Lineas ]"
        Me.cbLinea.Properties.ShowFooter = False
        Me.cbLinea.Properties.ShowHeader = False
        Me.cbLinea.Properties.ValueMember = "idlinea"
        Me.cbLinea.Size = New System.Drawing.Size(350, 21)
        Me.cbLinea.TabIndex = 15678
        '
        'txtFlitro
        '
        Me.txtFlitro.EditValue = ""
        Me.txtFlitro.EnterMoveNextControl = True
        Me.txtFlitro.Location = New System.Drawing.Point(82, 56)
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
        Me.txtFlitro.TabIndex = 4
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Location = New System.Drawing.Point(20, 59)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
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
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnBuscar.Location = New System.Drawing.Point(570, 68)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscar.TabIndex = 6
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'ProductosListaPrecios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1025, 483)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.cbCategoria)
        Me.Controls.Add(Me.rgFiltro)
        Me.Controls.Add(Me.cboTipoPrecio)
        Me.Controls.Add(Me.lbPartidax)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.txtFlitro)
        Me.Controls.Add(Me.cbLinea)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.SkinName = "Black"
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimizeBox = False
        Me.Name = "ProductosListaPrecios"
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
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents cboTipoPrecio As UC_Buscador_Nuevo
    Friend WithEvents lbPartidax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbCategoria As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents rgFiltro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFlitro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbLinea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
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
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
End Class
