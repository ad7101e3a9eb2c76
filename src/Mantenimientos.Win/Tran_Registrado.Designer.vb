Partial Class Tran_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Registrado))
        Me.colCodEstado_P = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodEstado_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ch_P = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bTS = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bTD = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bFGS = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bFGD = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bDS = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bDD = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProyecto_P = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.busProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ch_c = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProyecto_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodEstado_P
        '
        Me.colCodEstado_P.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colCodEstado_P.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colCodEstado_P.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colCodEstado_P.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colCodEstado_P.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colCodEstado_P.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colCodEstado_P.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colCodEstado_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colCodEstado_P.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colCodEstado_P.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colCodEstado_P.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colCodEstado_P.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colCodEstado_P.Caption = "codigo_estado"
        Me.colCodEstado_P.FieldName = "codigo_estado"
        Me.colCodEstado_P.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colCodEstado_P.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colCodEstado_P.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colCodEstado_P.Name = "colCodEstado_P"
        Me.colCodEstado_P.OptionsColumn.AllowEdit = False
        Me.colCodEstado_P.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_P.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_P.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_P.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.colCodEstado_P.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.colCodEstado_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_P.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colCodEstado_P.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.colCodEstado_P.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colCodEstado_P.Width = 95
        '
        'colCodEstado_C
        '
        Me.colCodEstado_C.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colCodEstado_C.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colCodEstado_C.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colCodEstado_C.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colCodEstado_C.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colCodEstado_C.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colCodEstado_C.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colCodEstado_C.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colCodEstado_C.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colCodEstado_C.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colCodEstado_C.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colCodEstado_C.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colCodEstado_C.Caption = "codigo_estado"
        Me.colCodEstado_C.FieldName = "codigo_estado"
        Me.colCodEstado_C.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colCodEstado_C.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colCodEstado_C.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colCodEstado_C.Name = "colCodEstado_C"
        Me.colCodEstado_C.OptionsColumn.AllowEdit = False
        Me.colCodEstado_C.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_C.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_C.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_C.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.colCodEstado_C.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.colCodEstado_C.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_C.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colCodEstado_C.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colCodEstado_C.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.colCodEstado_C.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colCodEstado_C.Width = 95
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnGrabar, Me.btnExportar, Me.btnAuditoria, Me.BarEditItem1})
        Me.BarManager1.MaxItemId = 54
        Me.BarManager1.MdiMenuMergeStyle = DevExpress.XtraBars.BarMdiMenuMergeStyle.Always
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Bar3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.Bar3.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.Bar3.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.Bar3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.Bar3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 116), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.BarState = DevExpress.XtraBars.BarState.Collapsed
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnExportar
        '
        Me.btnExportar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.[Default]
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnExportar.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnExportar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 50
        Me.btnExportar.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"),System.Drawing.Image)
        Me.btnExportar.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnGrabar.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnGrabar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.btnGrabar.Caption = "Aceptar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"),System.Drawing.Image)
        Me.btnGrabar.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.[Default]
        Me.btnAuditoria.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAuditoria.Appearance.Options.UseFont = True
        Me.btnAuditoria.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnAuditoria.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnAuditoria.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.btnAuditoria.Caption = "Auditoria [F12]"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 51
        Me.btnAuditoria.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnAuditoria.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.btnAuditoria.LargeGlyph = CType(resources.GetObject("btnAuditoria.LargeGlyph"),System.Drawing.Image)
        Me.btnAuditoria.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnAuditoria.Name = "btnAuditoria"
        Me.btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BarEditItem1.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.CaptionAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.EditorShowMode = DevExpress.Utils.EditorShowMode.Default
        Me.BarEditItem1.Id = 52
        Me.BarEditItem1.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.BarEditItem1.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.AccessibleRole = System.Windows.Forms.AccessibleRole.[Default]
        Me.RepositoryItemMarqueeProgressBar2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemMarqueeProgressBar2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.RepositoryItemMarqueeProgressBar2.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemMarqueeProgressBar2.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        Me.RepositoryItemMarqueeProgressBar2.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Default
        Me.RepositoryItemMarqueeProgressBar2.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSalir.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSalir.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"),System.Drawing.Image)
        Me.btnSalir.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesBar.Bar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub
End Class
