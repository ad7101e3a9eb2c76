Partial Class Tran_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Registrado))
        '
        'BandedGridColumn33
        '
        Me.BandedGridColumn33.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn33.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn33.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn33.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn33.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn33.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn33.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn33.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn33.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn33.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn33.Caption = "A Cuenta"
        Me.BandedGridColumn33.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn33.FieldName = "a_cuenta_detraccion_dolares"
        Me.BandedGridColumn33.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn33.GroupFormat.FormatString = "n"
        Me.BandedGridColumn33.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn33.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn33.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn33.Name = "BandedGridColumn33"
        Me.BandedGridColumn33.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn33.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn33.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn33.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn33.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn33.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn33.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn33.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn33.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn33.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn33.SummaryItem.DisplayFormat = "{0: #,#0.00}"
        Me.BandedGridColumn33.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.BandedGridColumn33.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn33.Visible = True
        Me.BandedGridColumn33.Width = 63
        '
        'BandedGridColumn35
        '
        Me.BandedGridColumn35.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn35.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn35.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn35.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn35.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn35.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn35.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn35.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn35.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn35.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn35.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn35.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn35.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn35.Caption = "Saldo"
        Me.BandedGridColumn35.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn35.FieldName = "saldo_detraccion_dolares"
        Me.BandedGridColumn35.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn35.GroupFormat.FormatString = "n"
        Me.BandedGridColumn35.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn35.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn35.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn35.Name = "BandedGridColumn35"
        Me.BandedGridColumn35.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn35.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn35.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn35.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn35.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn35.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn35.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn35.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn35.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn35.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn35.SummaryItem.DisplayFormat = "{0: #,#0.00}"
        Me.BandedGridColumn35.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.BandedGridColumn35.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn35.Visible = True
        Me.BandedGridColumn35.Width = 43
        '
        'GridBand13
        '
        Me.GridBand13.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand13.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridBand13.AppearanceHeader.Options.UseFont = True
        Me.GridBand13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand13.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.GridBand13.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.GridBand13.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.GridBand13.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.GridBand13.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand13.Columns.Add(Me.BandedGridColumn37)
        Me.GridBand13.Columns.Add(Me.colProyecto_P)
        Me.GridBand13.Columns.Add(Me.BandedGridColumn8)
        Me.GridBand13.Columns.Add(Me.GridColumn28)
        Me.GridBand13.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.GridBand13.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridBand13.Name = "GridBand13"
        Me.GridBand13.Width = 288
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn1.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn1.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn1.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn1.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn1.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn1.Caption = "T.C."
        Me.BandedGridColumn1.DisplayFormat.FormatString = "n4"
        Me.BandedGridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn1.FieldName = "tipo_cambio"
        Me.BandedGridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn1.GroupFormat.FormatString = "n4"
        Me.BandedGridColumn1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn1.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn1.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn1.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn1.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn1.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn1.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn1.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 32
        '
        'BandedGridColumn37
        '
        Me.BandedGridColumn37.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn37.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn37.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn37.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn37.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn37.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn37.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn37.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn37.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn37.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn37.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn37.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn37.Caption = "F. Venc."
        Me.BandedGridColumn37.DisplayFormat.FormatString = "d"
        Me.BandedGridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn37.FieldName = "vencimiento"
        Me.BandedGridColumn37.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn37.GroupFormat.FormatString = "d"
        Me.BandedGridColumn37.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn37.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn37.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn37.Name = "BandedGridColumn37"
        Me.BandedGridColumn37.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn37.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn37.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn37.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn37.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn37.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn37.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn37.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn37.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn37.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn37.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn37.Visible = True
        Me.BandedGridColumn37.Width = 54
        '
        'colProyecto_P
        '
        Me.colProyecto_P.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colProyecto_P.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colProyecto_P.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colProyecto_P.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colProyecto_P.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colProyecto_P.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colProyecto_P.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colProyecto_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colProyecto_P.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colProyecto_P.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colProyecto_P.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colProyecto_P.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colProyecto_P.Caption = "Proyecto"
        Me.colProyecto_P.FieldName = "proyecto"
        Me.colProyecto_P.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colProyecto_P.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colProyecto_P.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colProyecto_P.Name = "colProyecto_P"
        Me.colProyecto_P.OptionsColumn.AllowEdit = False
        Me.colProyecto_P.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colProyecto_P.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colProyecto_P.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colProyecto_P.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.colProyecto_P.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.colProyecto_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colProyecto_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colProyecto_P.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colProyecto_P.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.colProyecto_P.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colProyecto_P.Visible = True
        Me.colProyecto_P.Width = 63
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn8.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn8.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn8.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn8.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn8.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn8.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn8.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn8.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn8.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn8.Caption = "Comprobante"
        Me.BandedGridColumn8.FieldName = "comprobante"
        Me.BandedGridColumn8.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn8.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn8.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn8.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn8.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn8.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn8.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn8.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn8.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn8.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn8.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn8.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn8.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 89
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.GridColumn28.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.GridColumn28.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.GridColumn28.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.GridColumn28.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.GridColumn28.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.GridColumn28.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.GridColumn28.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.GridColumn28.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.GridColumn28.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.GridColumn28.Caption = "Estado"
        Me.GridColumn28.FieldName = "estado"
        Me.GridColumn28.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.GridColumn28.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.GridColumn28.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.GridColumn28.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.GridColumn28.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.GridColumn28.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.GridColumn28.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.GridColumn28.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.GridColumn28.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.GridColumn28.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.GridColumn28.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.GridColumn28.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.GridColumn28.Visible = True
        Me.GridColumn28.Width = 50
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn2.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn2.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn2.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn2.Caption = "idauditoria"
        Me.BandedGridColumn2.FieldName = "idauditoria"
        Me.BandedGridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn2.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn2.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn2.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn2.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn2.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn2.Width = 73
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.GridControl2
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'busProveedor
        '
        Me.busProveedor.Agregar = False
        Me.busProveedor.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.busProveedor.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.busProveedor.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.busProveedor.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.busProveedor.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.busProveedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.busProveedor.CargarTodo = True
        Me.busProveedor.Codigo = Nothing
        Me.busProveedor.Descripcion = Nothing
        Me.busProveedor.Editar = False
        Me.busProveedor.Filtro = ""
        Me.busProveedor.Flag_Masivo = False
        Me.busProveedor.Flag_Sede_Central = False
        Me.busProveedor.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busProveedor.Location = New System.Drawing.Point(82, 7)
        Me.busProveedor.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.busProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Proveedor
        Me.busProveedor.Mostrar_Codigo = False
        Me.busProveedor.Name = "busProveedor"
        Me.busProveedor.Siguiente_Control = True
        Me.busProveedor.Size = New System.Drawing.Size(441, 22)
        Me.busProveedor.TabIndex = 0
        Me.busProveedor.Tabla = Nothing
        Me.busProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
        Me.busProveedor.VerRegistro = False
        '
        'LabelControl13
        '
        Me.LabelControl13.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl13.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl13.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl13.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl13.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl13.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl13.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl13.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl13.TabIndex = 150
        Me.LabelControl13.Text = "Persona :"
        Me.LabelControl13.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'btnBuscar
        '
        Me.btnBuscar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.btnBuscar.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.btnBuscar.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.btnBuscar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.btnBuscar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnBuscar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.btnBuscar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(531, 1)
        Me.btnBuscar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscar.TabIndex = 1
        Me.btnBuscar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabControl1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabControl1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabControl1.AppearancePage.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabControl1.AppearancePage.HeaderActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabControl1.AppearancePage.HeaderActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabControl1.AppearancePage.HeaderActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabControl1.AppearancePage.HeaderActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabControl1.AppearancePage.HeaderActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabControl1.AppearancePage.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabControl1.AppearancePage.PageClient.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabControl1.AppearancePage.PageClient.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabControl1.AppearancePage.PageClient.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabControl1.AppearancePage.PageClient.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabControl1.AppearancePage.PageClient.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabControl1.AppearancePage.PageClient.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.XtraTabControl1.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.XtraTabControl1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.Default
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderButtons = DevExpress.XtraTab.TabButtons.Default
        Me.XtraTabControl1.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Default
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Default
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 35)
        Me.XtraTabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.XtraTabControl1.MultiLine = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PageImagePosition = DevExpress.XtraTab.TabPageImagePosition.Near
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabControl1.ShowToolTips = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabControl1.Size = New System.Drawing.Size(694, 303)
        Me.XtraTabControl1.TabIndex = 155
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage1.Appearance.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Appearance.Header.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabPage1.Appearance.Header.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabPage1.Appearance.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabPage1.Appearance.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabPage1.Appearance.HeaderActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage1.Appearance.HeaderActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabPage1.Appearance.HeaderActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabPage1.Appearance.HeaderActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabPage1.Appearance.HeaderActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabPage1.Appearance.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabPage1.Appearance.HeaderDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage1.Appearance.HeaderDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabPage1.Appearance.HeaderDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabPage1.Appearance.HeaderDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
    End Sub

End Class
