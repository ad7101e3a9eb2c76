Partial Class Tran_Solicitud_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txt As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtComentario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEntrega As DevExpress.XtraEditors.DateEdit
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        '
        'txtDec
        '
        Me.txtDec.AppearanceDisabled.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txtDec.AppearanceDisabled.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txtDec.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDec.AppearanceFocused.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.txtDec.AppearanceFocused.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txtDec.AppearanceFocused.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txtDec.AppearanceFocused.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txtDec.AppearanceFocused.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txtDec.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDec.AppearanceReadOnly.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.txtDec.AppearanceReadOnly.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txtDec.AppearanceReadOnly.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txtDec.AppearanceReadOnly.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txtDec.AppearanceReadOnly.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txtDec.AutoHeight = false
        Me.txtDec.BorderStyle = CType(7,DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtDec.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtDec.DisplayFormat.FormatString = "n4"
        Me.txtDec.DisplayFormat.FormatType = CType(1,DevExpress.Utils.FormatType)
        Me.txtDec.EditFormat.FormatString = "n4"
        Me.txtDec.EditFormat.FormatType = CType(1,DevExpress.Utils.FormatType)
        Me.txtDec.EditValueChangedFiringMode = CType(0,DevExpress.XtraEditors.Controls.EditValueChangedFiringMode)
        Me.txtDec.ExportMode = CType(0,DevExpress.XtraEditors.Repository.ExportMode)
        Me.txtDec.LookAndFeel.Style = CType(4,DevExpress.LookAndFeel.LookAndFeelStyle)
        Me.txtDec.Mask.AutoComplete = CType(0,DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.txtDec.Mask.EditMask = "n4"
        Me.txtDec.Mask.MaskType = CType(3,DevExpress.XtraEditors.Mask.MaskType)
        Me.txtDec.Mask.UseMaskAsDisplayFormat = true
        Me.txtDec.Name = "txtDec"
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn7.AppearanceCell.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn7.AppearanceCell.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn7.AppearanceCell.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn7.AppearanceCell.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn7.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn7.AppearanceHeader.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn7.AppearanceHeader.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn7.AppearanceHeader.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn7.AppearanceHeader.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn7.Caption = "Obs."
        Me.GridColumn7.ColumnEdit = Me.txt
        Me.GridColumn7.FieldName = "obs_item"
        Me.GridColumn7.FilterMode = CType(0,DevExpress.XtraGrid.ColumnFilterMode)
        Me.GridColumn7.Fixed = CType(0,DevExpress.XtraGrid.Columns.FixedStyle)
        Me.GridColumn7.GroupInterval = CType(0,DevExpress.XtraGrid.ColumnGroupInterval)
        Me.GridColumn7.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowGroup = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn7.OptionsColumn.AllowMerge = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn7.OptionsColumn.AllowSort = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn7.OptionsFilter.AutoFilterCondition = CType(0,DevExpress.XtraGrid.Columns.AutoFilterCondition)
        Me.GridColumn7.OptionsFilter.FilterPopupMode = CType(0,DevExpress.XtraGrid.Columns.FilterPopupMode)
        Me.GridColumn7.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn7.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn7.ShowButtonMode = CType(0,DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum)
        Me.GridColumn7.SortMode = CType(0,DevExpress.XtraGrid.ColumnSortMode)
        Me.GridColumn7.UnboundType = CType(0,DevExpress.Data.UnboundColumnType)
        Me.GridColumn7.Visible = true
        Me.GridColumn7.VisibleIndex = 4
        Me.GridColumn7.Width = 36
        '
        'txt
        '
        Me.txt.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txt.AllowNullInput = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.txt.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txt.Appearance.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.txt.Appearance.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txt.Appearance.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txt.Appearance.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txt.Appearance.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txt.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txt.AppearanceDisabled.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.txt.AppearanceDisabled.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txt.AppearanceDisabled.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txt.AppearanceDisabled.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txt.AppearanceDisabled.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txt.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txt.AppearanceFocused.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.txt.AppearanceFocused.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txt.AppearanceFocused.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txt.AppearanceFocused.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txt.AppearanceFocused.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txt.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txt.AppearanceReadOnly.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.txt.AppearanceReadOnly.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txt.AppearanceReadOnly.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txt.AppearanceReadOnly.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txt.AppearanceReadOnly.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txt.AutoHeight = false
        Me.txt.BorderStyle = CType(7,DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt.EditValueChangedFiringMode = CType(0,DevExpress.XtraEditors.Controls.EditValueChangedFiringMode)
        Me.txt.ExportMode = CType(0,DevExpress.XtraEditors.Repository.ExportMode)
        Me.txt.LookAndFeel.Style = CType(4,DevExpress.LookAndFeel.LookAndFeelStyle)
        Me.txt.Mask.AutoComplete = CType(0,DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.txt.Mask.MaskType = CType(0,DevExpress.XtraEditors.Mask.MaskType)
        Me.txt.Name = "txt"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn3.AppearanceCell.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn3.AppearanceCell.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn3.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn3.AppearanceHeader.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn3.AppearanceHeader.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn3.Caption = "marca"
        Me.GridColumn3.FieldName = "marca"
        Me.GridColumn3.FilterMode = CType(0,DevExpress.XtraGrid.ColumnFilterMode)
        Me.GridColumn3.Fixed = CType(0,DevExpress.XtraGrid.Columns.FixedStyle)
        Me.GridColumn3.GroupInterval = CType(0,DevExpress.XtraGrid.ColumnGroupInterval)
        Me.GridColumn3.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = false
        Me.GridColumn3.OptionsColumn.AllowGroup = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn3.OptionsColumn.AllowMerge = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn3.OptionsColumn.AllowSort = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn3.OptionsFilter.AutoFilterCondition = CType(0,DevExpress.XtraGrid.Columns.AutoFilterCondition)
        Me.GridColumn3.OptionsFilter.FilterPopupMode = CType(0,DevExpress.XtraGrid.Columns.FilterPopupMode)
        Me.GridColumn3.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn3.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn3.ShowButtonMode = CType(0,DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum)
        Me.GridColumn3.SortMode = CType(0,DevExpress.XtraGrid.ColumnSortMode)
        Me.GridColumn3.UnboundType = CType(0,DevExpress.Data.UnboundColumnType)
        Me.GridColumn3.Width = 48
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn4.AppearanceCell.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn4.AppearanceCell.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn4.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn4.AppearanceHeader.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn4.AppearanceHeader.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn4.Caption = "flag_inafecto"
        Me.GridColumn4.FieldName = "flag_inafecto"
        Me.GridColumn4.FilterMode = CType(0,DevExpress.XtraGrid.ColumnFilterMode)
        Me.GridColumn4.Fixed = CType(0,DevExpress.XtraGrid.Columns.FixedStyle)
        Me.GridColumn4.GroupInterval = CType(0,DevExpress.XtraGrid.ColumnGroupInterval)
        Me.GridColumn4.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = false
        Me.GridColumn4.OptionsColumn.AllowGroup = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn4.OptionsColumn.AllowMerge = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn4.OptionsColumn.AllowSort = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn4.OptionsFilter.AutoFilterCondition = CType(0,DevExpress.XtraGrid.Columns.AutoFilterCondition)
        Me.GridColumn4.OptionsFilter.FilterPopupMode = CType(0,DevExpress.XtraGrid.Columns.FilterPopupMode)
        Me.GridColumn4.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn4.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn4.ShowButtonMode = CType(0,DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum)
        Me.GridColumn4.SortMode = CType(0,DevExpress.XtraGrid.ColumnSortMode)
        Me.GridColumn4.UnboundType = CType(0,DevExpress.Data.UnboundColumnType)
        Me.GridColumn4.Width = 86
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn8.AppearanceCell.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn8.AppearanceCell.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn8.AppearanceCell.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn8.AppearanceCell.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn8.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn8.AppearanceHeader.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn8.AppearanceHeader.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn8.AppearanceHeader.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn8.AppearanceHeader.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn8.Caption = "flag_recepcion"
        Me.GridColumn8.FieldName = "flag_recepcion"
        Me.GridColumn8.FilterMode = CType(0,DevExpress.XtraGrid.ColumnFilterMode)
        Me.GridColumn8.Fixed = CType(0,DevExpress.XtraGrid.Columns.FixedStyle)
        Me.GridColumn8.GroupInterval = CType(0,DevExpress.XtraGrid.ColumnGroupInterval)
        Me.GridColumn8.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = false
        Me.GridColumn8.OptionsColumn.AllowGroup = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn8.OptionsColumn.AllowMerge = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn8.OptionsColumn.AllowSort = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn8.OptionsFilter.AutoFilterCondition = CType(0,DevExpress.XtraGrid.Columns.AutoFilterCondition)
        Me.GridColumn8.OptionsFilter.FilterPopupMode = CType(0,DevExpress.XtraGrid.Columns.FilterPopupMode)
        Me.GridColumn8.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn8.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn8.ShowButtonMode = CType(0,DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum)
        Me.GridColumn8.SortMode = CType(0,DevExpress.XtraGrid.ColumnSortMode)
        Me.GridColumn8.UnboundType = CType(0,DevExpress.Data.UnboundColumnType)
        Me.GridColumn8.Width = 95
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn9.AppearanceCell.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn9.AppearanceCell.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn9.AppearanceCell.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn9.AppearanceCell.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn9.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.GridColumn9.AppearanceHeader.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.GridColumn9.AppearanceHeader.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.GridColumn9.AppearanceHeader.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.GridColumn9.AppearanceHeader.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.GridColumn9.Caption = "Cod. Compra"
        Me.GridColumn9.FieldName = "codigo_compra"
        Me.GridColumn9.FilterMode = CType(0,DevExpress.XtraGrid.ColumnFilterMode)
        Me.GridColumn9.Fixed = CType(0,DevExpress.XtraGrid.Columns.FixedStyle)
        Me.GridColumn9.GroupInterval = CType(0,DevExpress.XtraGrid.ColumnGroupInterval)
        Me.GridColumn9.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = false
        Me.GridColumn9.OptionsColumn.AllowGroup = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn9.OptionsColumn.AllowMerge = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn9.OptionsColumn.AllowSort = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn9.OptionsFilter.AutoFilterCondition = CType(0,DevExpress.XtraGrid.Columns.AutoFilterCondition)
        Me.GridColumn9.OptionsFilter.FilterPopupMode = CType(0,DevExpress.XtraGrid.Columns.FilterPopupMode)
        Me.GridColumn9.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn9.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.GridColumn9.ShowButtonMode = CType(0,DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum)
        Me.GridColumn9.SortMode = CType(0,DevExpress.XtraGrid.ColumnSortMode)
        Me.GridColumn9.UnboundType = CType(0,DevExpress.Data.UnboundColumnType)
        Me.GridColumn9.Visible = true
        Me.GridColumn9.VisibleIndex = 5
        Me.GridColumn9.Width = 83
        '
        'txtComentario
        '
        Me.txtComentario.AllowHtmlTextInToolTip = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.txtComentario.EditValue = ""
        Me.txtComentario.EnterMoveNextControl = true
        Me.txtComentario.Location = New System.Drawing.Point(97, 72)
        Me.txtComentario.Name = "txtComentario"
        Me.txtComentario.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtComentario.Properties.AllowNullInput = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.txtComentario.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtComentario.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtComentario.Properties.Appearance.Options.UseFont = true
        Me.txtComentario.Properties.Appearance.Options.UseTextOptions = true
        Me.txtComentario.Properties.Appearance.TextOptions.HAlignment = CType(1,DevExpress.Utils.HorzAlignment)
        Me.txtComentario.Properties.Appearance.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txtComentario.Properties.Appearance.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txtComentario.Properties.Appearance.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txtComentario.Properties.Appearance.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txtComentario.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtComentario.Properties.AppearanceDisabled.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.txtComentario.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txtComentario.Properties.AppearanceDisabled.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txtComentario.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txtComentario.Properties.AppearanceDisabled.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txtComentario.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtComentario.Properties.AppearanceFocused.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.txtComentario.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txtComentario.Properties.AppearanceFocused.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txtComentario.Properties.AppearanceFocused.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txtComentario.Properties.AppearanceFocused.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txtComentario.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtComentario.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtComentario.Properties.AppearanceReadOnly.Options.UseFont = true
        Me.txtComentario.Properties.AppearanceReadOnly.Options.UseTextOptions = true
        Me.txtComentario.Properties.AppearanceReadOnly.TextOptions.HAlignment = CType(1,DevExpress.Utils.HorzAlignment)
        Me.txtComentario.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.txtComentario.Properties.AppearanceReadOnly.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.txtComentario.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.txtComentario.Properties.AppearanceReadOnly.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.txtComentario.Properties.BorderStyle = CType(7,DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtComentario.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentario.Properties.EditValueChangedFiringMode = CType(0,DevExpress.XtraEditors.Controls.EditValueChangedFiringMode)
        Me.txtComentario.Properties.ExportMode = CType(0,DevExpress.XtraEditors.Repository.ExportMode)
        Me.txtComentario.Properties.LookAndFeel.SkinName = "Black"
        Me.txtComentario.Properties.LookAndFeel.Style = CType(4,DevExpress.LookAndFeel.LookAndFeelStyle)
        Me.txtComentario.Properties.LookAndFeel.UseDefaultLookAndFeel = false
        Me.txtComentario.Properties.Mask.AutoComplete = CType(0,DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.txtComentario.Properties.Mask.MaskType = CType(0,DevExpress.XtraEditors.Mask.MaskType)
        Me.txtComentario.Size = New System.Drawing.Size(566, 22)
        Me.txtComentario.TabIndex = 3
        Me.txtComentario.ToolTipIconType = CType(9,DevExpress.Utils.ToolTipIconType)
        '
        'LabelControl5
        '
        Me.LabelControl5.AllowHtmlTextInToolTip = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl5.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl5.Appearance.Options.UseFont = true
        Me.LabelControl5.Appearance.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.LabelControl5.Appearance.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.LabelControl5.Appearance.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.LabelControl5.Appearance.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.LabelControl5.Appearance.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.LabelControl5.AutoSizeMode = CType(0,DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl5.ImageAlignToText = CType(0,DevExpress.XtraEditors.ImageAlignToText)
        Me.LabelControl5.LineLocation = CType(0,DevExpress.XtraEditors.LineLocation)
        Me.LabelControl5.LineOrientation = CType(0,DevExpress.XtraEditors.LabelLineOrientation)
        Me.LabelControl5.Location = New System.Drawing.Point(15, 76)
        Me.LabelControl5.LookAndFeel.Style = CType(4,DevExpress.LookAndFeel.LookAndFeelStyle)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Observacion :"
        Me.LabelControl5.ToolTipIconType = CType(9,DevExpress.Utils.ToolTipIconType)
        '
        'LabelControl6
        '
        Me.LabelControl6.AllowHtmlTextInToolTip = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl6.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl6.Appearance.Options.UseFont = true
        Me.LabelControl6.Appearance.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.LabelControl6.Appearance.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.LabelControl6.Appearance.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.LabelControl6.Appearance.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.LabelControl6.Appearance.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.LabelControl6.AutoSizeMode = CType(0,DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl6.ImageAlignToText = CType(0,DevExpress.XtraEditors.ImageAlignToText)
        Me.LabelControl6.LineLocation = CType(0,DevExpress.XtraEditors.LineLocation)
        Me.LabelControl6.LineOrientation = CType(0,DevExpress.XtraEditors.LabelLineOrientation)
        Me.LabelControl6.Location = New System.Drawing.Point(25, 16)
        Me.LabelControl6.LookAndFeel.Style = CType(4,DevExpress.LookAndFeel.LookAndFeelStyle)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl6.TabIndex = 19
        Me.LabelControl6.Text = "Solicitante :"
        Me.LabelControl6.ToolTipIconType = CType(9,DevExpress.Utils.ToolTipIconType)
        '
        'LabelControl7
        '
        Me.LabelControl7.AllowHtmlTextInToolTip = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl7.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl7.Appearance.Options.UseFont = true
        Me.LabelControl7.Appearance.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.LabelControl7.Appearance.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.LabelControl7.Appearance.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.LabelControl7.Appearance.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.LabelControl7.Appearance.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.LabelControl7.AutoSizeMode = CType(0,DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl7.ImageAlignToText = CType(0,DevExpress.XtraEditors.ImageAlignToText)
        Me.LabelControl7.LineLocation = CType(0,DevExpress.XtraEditors.LineLocation)
        Me.LabelControl7.LineOrientation = CType(0,DevExpress.XtraEditors.LabelLineOrientation)
        Me.LabelControl7.Location = New System.Drawing.Point(50, 45)
        Me.LabelControl7.LookAndFeel.Style = CType(4,DevExpress.LookAndFeel.LookAndFeelStyle)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Fecha :"
        Me.LabelControl7.ToolTipIconType = CType(9,DevExpress.Utils.ToolTipIconType)
        '
        'deFechaEntrega
        '
        Me.deFechaEntrega.AllowHtmlTextInToolTip = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.deFechaEntrega.EditValue = Nothing
        Me.deFechaEntrega.EnterMoveNextControl = true
        Me.deFechaEntrega.Location = New System.Drawing.Point(573, 43)
        Me.deFechaEntrega.Name = "deFechaEntrega"
        Me.deFechaEntrega.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.deFechaEntrega.Properties.AllowNullInput = CType(1,DevExpress.Utils.DefaultBoolean)
        Me.deFechaEntrega.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.deFechaEntrega.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.Appearance.Options.UseFont = true
        Me.deFechaEntrega.Properties.Appearance.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.Appearance.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.Appearance.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.Appearance.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.Appearance.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.AppearanceDisabled.Options.UseFont = true
        Me.deFechaEntrega.Properties.AppearanceDisabled.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.AppearanceDisabled.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.AppearanceDisabled.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.AppearanceDropDown.Options.UseFont = true
        Me.deFechaEntrega.Properties.AppearanceDropDown.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.AppearanceDropDown.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.AppearanceDropDown.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.AppearanceDropDown.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.Options.UseFont = true
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = true
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.Options.UseFont = true
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.AppearanceFocused.Options.UseFont = true
        Me.deFechaEntrega.Properties.AppearanceFocused.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.AppearanceFocused.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.AppearanceFocused.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.AppearanceFocused.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.AppearanceReadOnly.Options.UseFont = true
        Me.deFechaEntrega.Properties.AppearanceReadOnly.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.AppearanceWeekNumber.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.AppearanceWeekNumber.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.AppearanceWeekNumber.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.AppearanceWeekNumber.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.AppearanceWeekNumber.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.AppearanceWeekNumber.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.BorderStyle = CType(7,DevExpress.XtraEditors.Controls.BorderStyles)
        SerializableAppearanceObject17.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5,DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, true, true, false, CType(2,DevExpress.XtraEditors.ImageLocation), Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, "", Nothing, Nothing, true)})
        Me.deFechaEntrega.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.deFechaEntrega.Properties.EditValueChangedFiringMode = CType(0,DevExpress.XtraEditors.Controls.EditValueChangedFiringMode)
        Me.deFechaEntrega.Properties.ExportMode = CType(0,DevExpress.XtraEditors.Repository.ExportMode)
        Me.deFechaEntrega.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaEntrega.Properties.LookAndFeel.Style = CType(4,DevExpress.LookAndFeel.LookAndFeelStyle)
        Me.deFechaEntrega.Properties.LookAndFeel.UseDefaultLookAndFeel = false
        Me.deFechaEntrega.Properties.Mask.AutoComplete = CType(0,DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.deFechaEntrega.Properties.Mask.MaskType = CType(2,DevExpress.XtraEditors.Mask.MaskType)
        Me.deFechaEntrega.Properties.PopupResizeMode = CType(0,DevExpress.XtraEditors.Controls.ResizeMode)
        Me.deFechaEntrega.Properties.ShowDropDown = CType(1,DevExpress.XtraEditors.Controls.ShowDropDown)
        Me.deFechaEntrega.Properties.TextEditStyle = CType(0,DevExpress.XtraEditors.Controls.TextEditStyles)
        Me.deFechaEntrega.Properties.VistaDisplayMode = CType(0,DevExpress.Utils.DefaultBoolean)
        Me.deFechaEntrega.Properties.VistaEditTime = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.deFechaEntrega.Properties.VistaTimeProperties.AllowNullInput = CType(2,DevExpress.Utils.DefaultBoolean)
        Me.deFechaEntrega.Properties.VistaTimeProperties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.VistaTimeProperties.Appearance.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.VistaTimeProperties.Appearance.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.VistaTimeProperties.Appearance.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.VistaTimeProperties.Appearance.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.VistaTimeProperties.Appearance.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HotkeyPrefix = CType(0,DevExpress.Utils.HKeyPrefix)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.Trimming = CType(0,DevExpress.Utils.Trimming)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.VAlignment = CType(0,DevExpress.Utils.VertAlignment)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.WordWrap = CType(0,DevExpress.Utils.WordWrap)
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deFechaEntrega.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HAlignment = CType(0,DevExpress.Utils.HorzAlignment)
    End Sub
End Class
