Partial Class Tran_Chequera_Item_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim FormatConditionRuleExpression21 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim FormatConditionRuleExpression22 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim FormatConditionRuleExpression23 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim FormatConditionRuleExpression24 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim FormatConditionRuleExpression25 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim FormatConditionRuleExpression26 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        CType(Me.BandedGridView1.AppearancePrint.FilterPanel, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FilterPanel, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FilterPanel, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FilterPanel, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FilterPanel, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FooterPanel, DevExpress.Utils.AppearanceObject).GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        CType(Me.BandedGridView1.AppearancePrint.FooterPanel, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FooterPanel, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FooterPanel, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FooterPanel, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.FooterPanel, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupFooter, DevExpress.Utils.AppearanceObject).GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        CType(Me.BandedGridView1.AppearancePrint.GroupFooter, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupFooter, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupFooter, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupFooter, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupFooter, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupRow, DevExpress.Utils.AppearanceObject).GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        CType(Me.BandedGridView1.AppearancePrint.GroupRow, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupRow, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupRow, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupRow, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.GroupRow, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        CType(Me.BandedGridView1.AppearancePrint.HeaderPanel, DevExpress.Utils.AppearanceObject).GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        CType(Me.BandedGridView1.AppearancePrint.HeaderPanel, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.HeaderPanel, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.HeaderPanel, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.HeaderPanel, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.HeaderPanel, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Lines, DevExpress.Utils.AppearanceObject).GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        CType(Me.BandedGridView1.AppearancePrint.Lines, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Lines, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Lines, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Lines, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Lines, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        CType(Me.BandedGridView1.AppearancePrint.OddRow, DevExpress.Utils.AppearanceObject).GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        CType(Me.BandedGridView1.AppearancePrint.OddRow, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.OddRow, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.OddRow, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.OddRow, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.OddRow, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Preview, DevExpress.Utils.AppearanceObject).GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        CType(Me.BandedGridView1.AppearancePrint.Preview, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Preview, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Preview, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Preview, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Preview, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Row, DevExpress.Utils.AppearanceObject).GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        CType(Me.BandedGridView1.AppearancePrint.Row, DevExpress.Utils.AppearanceObject).TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Row, DevExpress.Utils.AppearanceObject).TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Row, DevExpress.Utils.AppearanceObject).TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Row, DevExpress.Utils.AppearanceObject).TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        CType(Me.BandedGridView1.AppearancePrint.Row, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand2, Me.GridBand4, Me.Dolares, Me.gridBand5})
        Me.BandedGridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.colProyecto, Me.BandedGridColumn14, Me.colCodEstado, Me.BandedGridColumn13, Me.BandedGridColumn12, Me.BandedGridColumn15, Me.BandedGridColumn17})
        Me.BandedGridView1.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.BandedGridView1.FixedLineWidth = 1
        Me.BandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        FormatConditionRuleExpression21.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        FormatConditionRuleExpression21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        FormatConditionRuleExpression21.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        FormatConditionRuleExpression21.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        FormatConditionRuleExpression21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        FormatConditionRuleExpression21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        FormatConditionRuleExpression21.ApplyToRow = True
        FormatConditionRuleExpression21.Column = Me.colCodEstado
        FormatConditionRuleExpression21.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleExpression21.Value1 = "09"
        FormatConditionRuleExpression22.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        FormatConditionRuleExpression22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        FormatConditionRuleExpression22.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        FormatConditionRuleExpression22.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        FormatConditionRuleExpression22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        FormatConditionRuleExpression22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        FormatConditionRuleExpression22.ApplyToRow = True
        FormatConditionRuleExpression22.Column = Me.colCodEstado
        FormatConditionRuleExpression22.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleExpression22.Value1 = "04"
        FormatConditionRuleExpression23.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        FormatConditionRuleExpression23.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        FormatConditionRuleExpression23.Appearance.Options.UseFont = True
        FormatConditionRuleExpression23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        FormatConditionRuleExpression23.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        FormatConditionRuleExpression23.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        FormatConditionRuleExpression23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        FormatConditionRuleExpression23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        FormatConditionRuleExpression23.ApplyToRow = True
        FormatConditionRuleExpression23.Column = Me.colCodEstado
        FormatConditionRuleExpression23.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleExpression23.Value1 = "05"
        FormatConditionRuleExpression24.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        FormatConditionRuleExpression24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        FormatConditionRuleExpression24.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        FormatConditionRuleExpression24.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        FormatConditionRuleExpression24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        FormatConditionRuleExpression24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        FormatConditionRuleExpression24.ApplyToRow = True
        FormatConditionRuleExpression24.Column = Me.colCodEstado
        FormatConditionRuleExpression24.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleExpression24.Value1 = "27"
        FormatConditionRuleExpression25.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        FormatConditionRuleExpression25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        FormatConditionRuleExpression25.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        FormatConditionRuleExpression25.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        FormatConditionRuleExpression25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        FormatConditionRuleExpression25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        FormatConditionRuleExpression25.ApplyToRow = True
        FormatConditionRuleExpression25.Column = Me.colCodEstado
        FormatConditionRuleExpression25.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleExpression25.Value1 = "23"
        FormatConditionRuleExpression26.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        FormatConditionRuleExpression26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        FormatConditionRuleExpression26.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        FormatConditionRuleExpression26.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        FormatConditionRuleExpression26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        FormatConditionRuleExpression26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        FormatConditionRuleExpression26.ApplyToRow = True
        FormatConditionRuleExpression26.Column = Me.colCodEstado
        FormatConditionRuleExpression26.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        FormatConditionRuleExpression26.Value1 = "28"
        Me.BandedGridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {FormatConditionRuleExpression21, FormatConditionRuleExpression22, FormatConditionRuleExpression23, FormatConditionRuleExpression24, FormatConditionRuleExpression25, FormatConditionRuleExpression26})
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleIfExpanded
        Me.BandedGridView1.GroupFormat = "{2}  {1}"
        Me.BandedGridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.BandedGridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.BandedGridView1.OptionsBehavior.CacheValuesOnRowUpdating = DevExpress.Data.CacheRowValuesMode.CacheAll
        Me.BandedGridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.[Default]
        Me.BandedGridView1.OptionsDetail.SmartDetailExpandButtonMode = DevExpress.XtraGrid.Views.Grid.DetailExpandButtonMode.[Default]
        Me.BandedGridView1.OptionsPrint.AutoWidth = False
        Me.BandedGridView1.OptionsPrint.PrintDetails = True
        Me.BandedGridView1.OptionsPrint.PrintFilterInfo = True
        Me.BandedGridView1.OptionsSelection.MultiSelect = True
        Me.BandedGridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect
        Me.BandedGridView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.[Default]
        Me.BandedGridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.BandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView1.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.[Default]
        Me.BandedGridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.BandedGridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
        Me.BandedGridView1.OptionsView.ShowAutoFilterRow = True
        Me.BandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BandedGridView1.OptionsView.ShowFooter = True
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.PaintStyleName = "Skin"
        Me.BandedGridView1.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedCell
        Me.BandedGridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand1.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.GridBand1.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.GridBand1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.GridBand1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.GridBand1.Columns.Add(Me.BandedGridColumn15)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn2)
        Me.GridBand1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand1.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 72
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn15.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn15.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn15.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn15.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn15.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn15.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn15.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn15.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn15.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn15.Caption = "Ok"
        Me.BandedGridColumn15.ColumnEdit = Me.ch
        Me.BandedGridColumn15.FieldName = "ok"
        Me.BandedGridColumn15.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn15.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Default]
        Me.BandedGridColumn15.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn15.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn15.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn15.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.BandedGridColumn15.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.BandedGridColumn15.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn15.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn15.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.BandedGridColumn15.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.BandedGridColumn15.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 27
        '
        'ch
        '
        Me.ch.AccessibleRole = System.Windows.Forms.AccessibleRole.[Default]
        Me.ch.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.ch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.ch.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.ch.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.ch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.ch.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.ch.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.ch.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.ch.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.ch.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.ch.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.ch.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.ch.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.ch.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.ch.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.ch.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.ch.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.ch.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.ch.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.ch.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.ch.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.ch.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.ch.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.ch.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.ch.AutoHeight = False
        Me.ch.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ch.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.ch.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.ch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ch.Name = "ch"
        Me.ch.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn2.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn2.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn2.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn2.Caption = "Fecha"
        Me.BandedGridColumn2.DisplayFormat.FormatString = "d"
        Me.BandedGridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn2.FieldName = "fecha_emision"
        Me.BandedGridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn2.GroupFormat.FormatString = "d"
        Me.BandedGridColumn2.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn2.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Default]
        Me.BandedGridColumn2.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn2.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.BandedGridColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.BandedGridColumn2.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn2.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.BandedGridColumn2.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.BandedGridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 45
        '
        'gridBand2
        '
        Me.gridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gridBand2.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.gridBand2.AppearanceHeader.Options.UseFont = True
        Me.gridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand2.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.gridBand2.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.gridBand2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.gridBand2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.gridBand2.Columns.Add(Me.BandedGridColumn7)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn5)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn6)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn4)
        Me.gridBand2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.gridBand2.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.Width = 235
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn7.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn7.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn7.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn7.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn7.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn7.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn7.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn7.Caption = "Tipo"
        Me.BandedGridColumn7.FieldName = "tipo"
        Me.BandedGridColumn7.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn7.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Default]
        Me.BandedGridColumn7.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn7.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn7.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn7.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.BandedGridColumn7.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.BandedGridColumn7.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn7.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn7.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.BandedGridColumn7.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.BandedGridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 36
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn5.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn5.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn5.Caption = "Codigo"
        Me.BandedGridColumn5.FieldName = "codigo"
        Me.BandedGridColumn5.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn5.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Default]
        Me.BandedGridColumn5.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.BandedGridColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.BandedGridColumn5.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn5.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.BandedGridColumn5.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.BandedGridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 50
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn6.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn6.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn6.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BandedGridColumn6.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.BandedGridColumn6.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.BandedGridColumn6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.BandedGridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.BandedGridColumn6.Caption = "Descripcion"
        Me.BandedGridColumn6.FieldName = "descripcion"
        Me.BandedGridColumn6.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.BandedGridColumn6.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Default]
        Me.BandedGridColumn6.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn6.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn6.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn6.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.BandedGridColumn6.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.BandedGridColumn6.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn6.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.BandedGridColumn6.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.BandedGridColumn6.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.BandedGridColumn6.SummaryItem.DisplayFormat = "Total de registros: {0: #,#0}"
        Me.BandedGridColumn6.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.BandedGridColumn6.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 115
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BandedGridColumn4.AppearanceCell.Options.UseTextOptions = True
    End Sub

End Class
