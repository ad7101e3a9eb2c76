<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cuenta_Analitico_Documento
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
    Me.BarManager1 = New DevExpress.XtraBars.BarManager()
    Me.Bar3 = New DevExpress.XtraBars.Bar()
    Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
    Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
    Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
    Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
    Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
    Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
    Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
    Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
    Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
    Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.BandedGridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.BandedGridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.BandedGridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
    Me.cbMes = New DevExpress.XtraEditors.LookUpEdit()
    Me.spAnio = New DevExpress.XtraEditors.SpinEdit()
    Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
    Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cbMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.spAnio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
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
    Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnGrabar, Me.btnExportar, Me.BarEditItem1})
    Me.BarManager1.MaxItemId = 54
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
    Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 116), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
    Me.Bar3.OptionsBar.AllowQuickCustomization = False
    Me.Bar3.OptionsBar.DrawDragBorder = False
    Me.Bar3.OptionsBar.UseWholeRow = True
    Me.Bar3.Text = "Status bar"
    '
    'btnExportar
    '
    Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.btnExportar.Appearance.Options.UseFont = True
    Me.btnExportar.Caption = "Exportar [F4]"
    Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
    Me.btnExportar.Id = 50
    Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
    Me.btnExportar.Name = "btnExportar"
    '
    'btnGrabar
    '
    Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
    Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnGrabar.Appearance.Options.UseFont = True
    Me.btnGrabar.Caption = "Aceptar [F5]"
    Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
    Me.btnGrabar.Id = 47
    Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
    Me.btnGrabar.Name = "btnGrabar"
    '
    'BarEditItem1
    '
    Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
    Me.BarEditItem1.Caption = "BarEditItem1"
    Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
    Me.BarEditItem1.Id = 52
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
    Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
    Me.btnSalir.Id = 44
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
    Me.barDockControlTop.Size = New System.Drawing.Size(694, 0)
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 338)
    Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.barDockControlBottom.Size = New System.Drawing.Size(694, 34)
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 338)
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(694, 0)
    Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 338)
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
    'XtraGridBlending1
    '
    Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
    Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
    Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
    Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
    Me.XtraGridBlending1.GridControl = Me.GridControl1
    '
    'GridControl1
    '
    Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.GridControl1.Location = New System.Drawing.Point(0, 34)
    Me.GridControl1.LookAndFeel.SkinName = "Black"
    Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GridControl1.MainView = Me.GridView2
    Me.GridControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.GridControl1.Name = "GridControl1"
    Me.GridControl1.Size = New System.Drawing.Size(694, 304)
    Me.GridControl1.TabIndex = 160
    Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
    '
    'GridView2
    '
    Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
    Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
    Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
    Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.BandedGridColumn11, Me.BandedGridColumn6, Me.BandedGridColumn8, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
    Me.GridView2.FixedLineWidth = 1
    Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.GridView2.GridControl = Me.GridControl1
    Me.GridView2.GroupFormat = "{2}  {1}"
    Me.GridView2.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
    Me.GridView2.Name = "GridView2"
    Me.GridView2.OptionsBehavior.AllowIncrementalSearch = True
    Me.GridView2.OptionsBehavior.Editable = False
    Me.GridView2.OptionsPrint.AutoWidth = False
    Me.GridView2.OptionsPrint.PrintDetails = True
    Me.GridView2.OptionsPrint.PrintFilterInfo = True
    Me.GridView2.OptionsSelection.MultiSelect = True
    Me.GridView2.OptionsView.AutoCalcPreviewLineCount = True
    Me.GridView2.OptionsView.ColumnAutoWidth = False
    Me.GridView2.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
    Me.GridView2.OptionsView.ShowAutoFilterRow = True
    Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
    Me.GridView2.OptionsView.ShowFooter = True
    Me.GridView2.OptionsView.ShowGroupPanel = False
    '
    'GridColumn13
    '
    Me.GridColumn13.Caption = "Documento"
    Me.GridColumn13.FieldName = "documento"
    Me.GridColumn13.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
    Me.GridColumn13.Name = "GridColumn13"
    Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_documento", "Total de registros: {0: #,#0}")})
    Me.GridColumn13.Visible = True
    Me.GridColumn13.VisibleIndex = 1
    Me.GridColumn13.Width = 125
    '
    'BandedGridColumn11
    '
    Me.BandedGridColumn11.AppearanceCell.Options.UseTextOptions = True
    Me.BandedGridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.BandedGridColumn11.Caption = "Saldo Anterior"
    Me.BandedGridColumn11.DisplayFormat.FormatString = "n"
    Me.BandedGridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.BandedGridColumn11.FieldName = "saldo_anterior"
    Me.BandedGridColumn11.GroupFormat.FormatString = "n"
    Me.BandedGridColumn11.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.BandedGridColumn11.Name = "BandedGridColumn11"
    Me.BandedGridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_anterior", "{0: #,#0.00}")})
    Me.BandedGridColumn11.Visible = True
    Me.BandedGridColumn11.VisibleIndex = 2
    Me.BandedGridColumn11.Width = 93
    '
    'BandedGridColumn6
    '
    Me.BandedGridColumn6.AppearanceCell.Options.UseTextOptions = True
    Me.BandedGridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.BandedGridColumn6.Caption = "Debe"
    Me.BandedGridColumn6.DisplayFormat.FormatString = "n"
    Me.BandedGridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.BandedGridColumn6.FieldName = "debe"
    Me.BandedGridColumn6.GroupFormat.FormatString = "n"
    Me.BandedGridColumn6.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.BandedGridColumn6.Name = "BandedGridColumn6"
    Me.BandedGridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "debe", "{0: #,#0.00}")})
    Me.BandedGridColumn6.Visible = True
    Me.BandedGridColumn6.VisibleIndex = 3
    Me.BandedGridColumn6.Width = 41
    '
    'BandedGridColumn8
    '
    Me.BandedGridColumn8.AppearanceCell.Options.UseTextOptions = True
    Me.BandedGridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.BandedGridColumn8.Caption = "Haber"
    Me.BandedGridColumn8.DisplayFormat.FormatString = "n"
    Me.BandedGridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.BandedGridColumn8.FieldName = "haber"
    Me.BandedGridColumn8.GroupFormat.FormatString = "n"
    Me.BandedGridColumn8.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.BandedGridColumn8.Name = "BandedGridColumn8"
    Me.BandedGridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "haber", "{0: #,#0.00}")})
    Me.BandedGridColumn8.Visible = True
    Me.BandedGridColumn8.VisibleIndex = 4
    Me.BandedGridColumn8.Width = 46
    '
    'GridColumn1
    '
    Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
    Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.GridColumn1.Caption = "Saldo Actual"
    Me.GridColumn1.DisplayFormat.FormatString = "n"
    Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn1.FieldName = "saldo_actual"
    Me.GridColumn1.GroupFormat.FormatString = "n"
    Me.GridColumn1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_actual", "{0: #,#0.00}")})
    Me.GridColumn1.Visible = True
    Me.GridColumn1.VisibleIndex = 5
    Me.GridColumn1.Width = 82
    '
    'GridColumn2
    '
    Me.GridColumn2.Caption = "cuenta"
    Me.GridColumn2.FieldName = "cuenta"
    Me.GridColumn2.Name = "GridColumn2"
    Me.GridColumn2.Width = 51
    '
    'GridColumn3
    '
    Me.GridColumn3.Caption = "codigo_documento"
    Me.GridColumn3.FieldName = "codigo_documento"
    Me.GridColumn3.Name = "GridColumn3"
    Me.GridColumn3.Width = 120
    '
    'GridColumn4
    '
    Me.GridColumn4.Caption = "T.D."
    Me.GridColumn4.FieldName = "td"
    Me.GridColumn4.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
    Me.GridColumn4.Name = "GridColumn4"
    Me.GridColumn4.Visible = True
    Me.GridColumn4.VisibleIndex = 0
    Me.GridColumn4.Width = 33
    '
    'GridColumn5
    '
    Me.GridColumn5.Caption = "analitico"
    Me.GridColumn5.FieldName = "analitico"
    Me.GridColumn5.Name = "GridColumn5"
    Me.GridColumn5.Width = 60
    '
    'GridColumn6
    '
    Me.GridColumn6.Caption = "descripcion_analitico"
    Me.GridColumn6.FieldName = "descripcion_analitico"
    Me.GridColumn6.Name = "GridColumn6"
    Me.GridColumn6.Width = 131
    '
    'GridColumn7
    '
    Me.GridColumn7.Caption = "descripcion_cuenta"
    Me.GridColumn7.FieldName = "descripcion_cuenta"
    Me.GridColumn7.Name = "GridColumn7"
    Me.GridColumn7.Width = 122
    '
    'BackgroundWorker1
    '
    Me.BackgroundWorker1.WorkerSupportsCancellation = True
    '
    'cbMes
    '
    Me.cbMes.EnterMoveNextControl = True
    Me.cbMes.Location = New System.Drawing.Point(172, 7)
    Me.cbMes.Name = "cbMes"
    Me.cbMes.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.cbMes.Properties.Appearance.Options.UseFont = True
    Me.cbMes.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.cbMes.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cbMes.Properties.AutoHeight = False
    Me.cbMes.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
    Me.cbMes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cbMes.Properties.NullText = ""
    Me.cbMes.Properties.PopupFormMinSize = New System.Drawing.Size(75, 20)
    Me.cbMes.Properties.PopupWidth = 75
    Me.cbMes.Properties.ShowFooter = False
    Me.cbMes.Properties.ShowHeader = False
    Me.cbMes.Properties.ShowLines = False
    Me.cbMes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
    Me.cbMes.Size = New System.Drawing.Size(100, 20)
    Me.cbMes.TabIndex = 223
    '
    'spAnio
    '
    Me.spAnio.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
    Me.spAnio.EnterMoveNextControl = True
    Me.spAnio.Location = New System.Drawing.Point(52, 7)
    Me.spAnio.MenuManager = Me.BarManager1
    Me.spAnio.Name = "spAnio"
    Me.spAnio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.spAnio.Properties.Appearance.Options.UseFont = True
    Me.spAnio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.spAnio.Properties.DisplayFormat.FormatString = "f0"
    Me.spAnio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.spAnio.Properties.EditFormat.FormatString = "f0"
    Me.spAnio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.spAnio.Properties.Mask.EditMask = "f0"
    Me.spAnio.Properties.Mask.UseMaskAsDisplayFormat = True
    Me.spAnio.Size = New System.Drawing.Size(60, 21)
    Me.spAnio.TabIndex = 222
    '
    'LabelControl6
    '
    Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl6.Location = New System.Drawing.Point(138, 10)
    Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
    Me.LabelControl6.Name = "LabelControl6"
    Me.LabelControl6.Size = New System.Drawing.Size(29, 15)
    Me.LabelControl6.TabIndex = 225
    Me.LabelControl6.Text = "Mes :"
    '
    'LabelControl5
    '
    Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl5.Location = New System.Drawing.Point(20, 10)
    Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
    Me.LabelControl5.Name = "LabelControl5"
    Me.LabelControl5.Size = New System.Drawing.Size(27, 15)
    Me.LabelControl5.TabIndex = 224
    Me.LabelControl5.Text = "Año :"
    '
    'btnBuscar
    '
    Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.btnBuscar.Appearance.Options.UseFont = True
    Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
    Me.btnBuscar.Location = New System.Drawing.Point(291, 1)
    Me.btnBuscar.Name = "btnBuscar"
    Me.btnBuscar.Size = New System.Drawing.Size(33, 33)
    Me.btnBuscar.TabIndex = 226
    '
    'Cuenta_Analitico_Documento
    '
    Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.cmdSalir
    Me.ClientSize = New System.Drawing.Size(694, 372)
    Me.Controls.Add(Me.btnBuscar)
    Me.Controls.Add(Me.cbMes)
    Me.Controls.Add(Me.spAnio)
    Me.Controls.Add(Me.LabelControl6)
    Me.Controls.Add(Me.LabelControl5)
    Me.Controls.Add(Me.GridControl1)
    Me.Controls.Add(Me.cmdSalir)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.LookAndFeel.SkinName = "Black"
    Me.LookAndFeel.UseDefaultLookAndFeel = False
    Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.MinimizeBox = False
    Me.Name = "Cuenta_Analitico_Documento"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = " Detalle Analitico por Cuenta y Documentos"
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.spAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
  Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
  Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
  Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
  Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
  Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents cbMes As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents spAnio As DevExpress.XtraEditors.SpinEdit
  Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
End Class
