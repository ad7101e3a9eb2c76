Partial Public Class Tran_Documento_Recepcion_Programacion_Recepcion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.BandedGridColumn11.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn11.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn11.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn11.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn11.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn11.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn11.Caption = "N° Doc. Procesados"
        Me.BandedGridColumn11.FieldName = "nro_documentos_procesado"
        Me.BandedGridColumn11.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn11.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn11.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn11.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn11.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn11.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn11.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn11.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn11.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn11.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn11.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn11.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 120
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn12.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn12.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn12.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn12.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn12.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn12.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn12.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn12.Caption = "N° Doc. Rechazados"
        Me.BandedGridColumn12.FieldName = "nro_documentos_rechazado"
        Me.BandedGridColumn12.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn12.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn12.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn12.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn12.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn12.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn12.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn12.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn12.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn12.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn12.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn12.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 123
        '
        'GridBand4
        '
        Me.GridBand4.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridBand4.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridBand4.AppearanceHeader.Options.UseFont = True
        Me.GridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand4.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.GridBand4.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.GridBand4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.GridBand4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.GridBand4.Caption = "Soles"
        Me.GridBand4.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand4.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.GridBand4.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.Width = 41
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn5.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn5.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn5.Caption = "Total"
        Me.BandedGridColumn5.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.FieldName = "total_soles"
        Me.BandedGridColumn5.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn5.GroupFormat.FormatString = "n"
        Me.BandedGridColumn5.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn5.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn5.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn5.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn5.SummaryItem.DisplayFormat = "{0: #,#0.00}"
        Me.BandedGridColumn5.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.BandedGridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 41
        '
        'GridBand6
        '
        Me.GridBand6.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridBand6.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridBand6.AppearanceHeader.Options.UseFont = True
        Me.GridBand6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand6.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.GridBand6.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.GridBand6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.GridBand6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.GridBand6.Caption = "Dolares"
        Me.GridBand6.Columns.Add(Me.BandedGridColumn4)
        Me.GridBand6.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.GridBand6.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridBand6.Name = "GridBand6"
        Me.GridBand6.Width = 41
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn4.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn4.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn4.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn4.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn4.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn4.Caption = "Total"
        Me.BandedGridColumn4.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.FieldName = "total_dolares"
        Me.BandedGridColumn4.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn4.GroupFormat.FormatString = "n"
        Me.BandedGridColumn4.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn4.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn4.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn4.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn4.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn4.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn4.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn4.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn4.SummaryItem.DisplayFormat = "{0: #,#0.00}"
        Me.BandedGridColumn4.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.BandedGridColumn4.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 41
        '
        'gridBand5
        '
        Me.gridBand5.AppearanceHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gridBand5.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.gridBand5.AppearanceHeader.Options.UseFont = True
        Me.gridBand5.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand5.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.gridBand5.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.gridBand5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.gridBand5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.gridBand5.Columns.Add(Me.colAprobado_P)
        Me.gridBand5.Columns.Add(Me.colEnviado_P)
        Me.gridBand5.Columns.Add(Me.colEstado_P)
        Me.gridBand5.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.gridBand5.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.Width = 173
        '
        'colAprobado_P
        '
        Me.colAprobado_P.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colAprobado_P.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colAprobado_P.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colAprobado_P.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colAprobado_P.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colAprobado_P.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colAprobado_P.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colAprobado_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colAprobado_P.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colAprobado_P.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colAprobado_P.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colAprobado_P.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colAprobado_P.Caption = "Aprobado"
        Me.colAprobado_P.ColumnEdit = Me.check_P
        Me.colAprobado_P.FieldName = "flag_aprobado"
        Me.colAprobado_P.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colAprobado_P.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colAprobado_P.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colAprobado_P.Name = "colAprobado_P"
        Me.colAprobado_P.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colAprobado_P.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colAprobado_P.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colAprobado_P.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.colAprobado_P.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.colAprobado_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colAprobado_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colAprobado_P.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colAprobado_P.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.colAprobado_P.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colAprobado_P.Visible = True
        Me.colAprobado_P.Width = 67
        '
        'check_P
        '
        Me.check_P.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.check_P.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.check_P.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.check_P.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.check_P.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.check_P.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.check_P.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.check_P.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.check_P.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.check_P.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.check_P.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.check_P.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.check_P.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.check_P.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.check_P.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.check_P.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.check_P.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.check_P.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.check_P.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.check_P.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.check_P.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.check_P.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.check_P.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.check_P.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.check_P.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.check_P.AutoHeight = False
        Me.check_P.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.check_P.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check_P.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.check_P.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.check_P.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.check_P.Name = "check_P"
        Me.check_P.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.check_P.ValueChecked = "S"
        Me.check_P.ValueUnchecked = "N"
        '
        'colEnviado_P
        '
        Me.colEnviado_P.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colEnviado_P.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colEnviado_P.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colEnviado_P.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colEnviado_P.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colEnviado_P.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colEnviado_P.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colEnviado_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colEnviado_P.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colEnviado_P.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colEnviado_P.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colEnviado_P.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colEnviado_P.Caption = "Enviado"
        Me.colEnviado_P.ColumnEdit = Me.check_P
        Me.colEnviado_P.FieldName = "flag_enviado"
        Me.colEnviado_P.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colEnviado_P.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colEnviado_P.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colEnviado_P.Name = "colEnviado_P"
        Me.colEnviado_P.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEnviado_P.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEnviado_P.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEnviado_P.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.colEnviado_P.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.colEnviado_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEnviado_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEnviado_P.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colEnviado_P.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.colEnviado_P.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colEnviado_P.Visible = True
        Me.colEnviado_P.Width = 56
        '
        'colEstado_P
        '
        Me.colEstado_P.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colEstado_P.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colEstado_P.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colEstado_P.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colEstado_P.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colEstado_P.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colEstado_P.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colEstado_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.colEstado_P.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.colEstado_P.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.colEstado_P.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.colEstado_P.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.colEstado_P.Caption = "Estado"
        Me.colEstado_P.FieldName = "estado"
        Me.colEstado_P.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colEstado_P.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colEstado_P.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colEstado_P.Name = "colEstado_P"
        Me.colEstado_P.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEstado_P.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEstado_P.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEstado_P.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.colEstado_P.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.colEstado_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEstado_P.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colEstado_P.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colEstado_P.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.colEstado_P.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colEstado_P.Visible = True
        Me.colEstado_P.Width = 50
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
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
        Me.BandedGridColumn1.Caption = "codigo_programacion"
        Me.BandedGridColumn1.FieldName = "codigo_programacion"
        Me.BandedGridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn1.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn1.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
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
        Me.BandedGridColumn1.Width = 135
        '
        'BandedGridColumn21
        '
        Me.BandedGridColumn21.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn21.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn21.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn21.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn21.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn21.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BandedGridColumn21.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BandedGridColumn21.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BandedGridColumn21.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BandedGridColumn21.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BandedGridColumn21.Caption = "idauditoria"
        Me.BandedGridColumn21.FieldName = "idauditoria"
        Me.BandedGridColumn21.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn21.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.BandedGridColumn21.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn21.Name = "BandedGridColumn21"
        Me.BandedGridColumn21.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn21.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn21.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn21.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Default
        Me.BandedGridColumn21.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Default
        Me.BandedGridColumn21.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn21.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn21.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.BandedGridColumn21.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.BandedGridColumn21.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn21.Width = 73
        '
        'XtraTabControl1
        '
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
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.XtraTabControl1.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.XtraTabControl1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.[Default]
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderButtons = DevExpress.XtraTab.TabButtons.[Default]
        Me.XtraTabControl1.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.[Default]
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.[Default]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.XtraTabControl1.MultiLine = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PageImagePosition = DevExpress.XtraTab.TabPageImagePosition.Near
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabControl1.ShowToolTips = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabControl1.Size = New System.Drawing.Size(910, 556)
        Me.XtraTabControl1.TabIndex = 10
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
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
    End Sub

End Class
