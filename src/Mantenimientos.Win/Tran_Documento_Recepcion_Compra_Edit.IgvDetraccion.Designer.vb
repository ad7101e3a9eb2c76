Partial Public Class Tran_Documento_Recepcion_Compra_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.txtNetoPagar.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtNetoPagar.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNetoPagar.Properties.DisplayFormat.FormatString = "n"
        Me.txtNetoPagar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNetoPagar.Properties.EditFormat.FormatString = "n"
        Me.txtNetoPagar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNetoPagar.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtNetoPagar.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtNetoPagar.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNetoPagar.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtNetoPagar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNetoPagar.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtNetoPagar.Properties.Mask.EditMask = "n"
        Me.txtNetoPagar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNetoPagar.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNetoPagar.Properties.MaxLength = 20
        Me.txtNetoPagar.Properties.ReadOnly = True
        Me.txtNetoPagar.Size = New System.Drawing.Size(100, 22)
        Me.txtNetoPagar.TabIndex = 234
        Me.txtNetoPagar.TabStop = False
        Me.txtNetoPagar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl9
        '
        Me.LabelControl9.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl9.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl9.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl9.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl9.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl9.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl9.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl9.Location = New System.Drawing.Point(544, 507)
        Me.LabelControl9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl9.TabIndex = 268
        Me.LabelControl9.Text = "% IGV"
        Me.LabelControl9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cbIGV
        '
        Me.cbIGV.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbIGV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbIGV.EnterMoveNextControl = True
        Me.cbIGV.Location = New System.Drawing.Point(529, 529)
        Me.cbIGV.Name = "cbIGV"
        Me.cbIGV.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.cbIGV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbIGV.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbIGV.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cbIGV.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbIGV.Properties.Appearance.Options.UseBackColor = True
        Me.cbIGV.Properties.Appearance.Options.UseFont = True
        Me.cbIGV.Properties.Appearance.Options.UseTextOptions = True
        Me.cbIGV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbIGV.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbIGV.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbIGV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbIGV.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbIGV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbIGV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cbIGV.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbIGV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbIGV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cbIGV.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbIGV.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbIGV.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbIGV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbIGV.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbIGV.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbIGV.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbIGV.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbIGV.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.cbIGV.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbIGV.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbIGV.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbIGV.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbIGV.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbIGV.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbIGV.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbIGV.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbIGV.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbIGV.Properties.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbIGV.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbIGV.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbIGV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbIGV.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbIGV.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbIGV.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbIGV.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbIGV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbIGV.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbIGV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbIGV.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbIGV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbIGV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbIGV.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbIGV.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbIGV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbIGV.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbIGV.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbIGV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject9.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        SerializableAppearanceObject9.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject9.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject9.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject9.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject9.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbIGV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
        Me.cbIGV.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbIGV.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tasa_igv", "tasa_igv", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cbIGV.Properties.DisplayMember = "tasa_igv"
        Me.cbIGV.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.cbIGV.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.cbIGV.Properties.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.Click
        Me.cbIGV.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.[Default]
        Me.cbIGV.Properties.LookAndFeel.SkinName = "Black"
        Me.cbIGV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cbIGV.Properties.NullText = ""
        Me.cbIGV.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.cbIGV.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        Me.cbIGV.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cbIGV.Properties.ShowFooter = False
        Me.cbIGV.Properties.ShowHeader = False
        Me.cbIGV.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbIGV.Properties.ValueMember = "tasa_igv"
        Me.cbIGV.Size = New System.Drawing.Size(70, 22)
        Me.cbIGV.TabIndex = 273
        Me.cbIGV.TabStop = False
        Me.cbIGV.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cbDetraccion
        '
        Me.cbDetraccion.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbDetraccion.Location = New System.Drawing.Point(105, 150)
        Me.cbDetraccion.Name = "cbDetraccion"
        Me.cbDetraccion.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.cbDetraccion.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbDetraccion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDetraccion.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbDetraccion.Properties.Appearance.Options.UseFont = True
        Me.cbDetraccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDetraccion.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDetraccion.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDetraccion.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDetraccion.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDetraccion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbDetraccion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDetraccion.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbDetraccion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbDetraccion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbDetraccion.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDetraccion.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDetraccion.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDetraccion.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbDetraccion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbDetraccion.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDetraccion.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbDetraccion.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbDetraccion.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDetraccion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDetraccion.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbDetraccion.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbDetraccion.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDetraccion.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDetraccion.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDetraccion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbDetraccion.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.cbDetraccion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbDetraccion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDetraccion.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDetraccion.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDetraccion.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDetraccion.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbDetraccion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject10.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        SerializableAppearanceObject10.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject10.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject10.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject10.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject10.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDetraccion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "", Nothing, Nothing, True)})
        Me.cbDetraccion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbDetraccion.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_detraccion", "codigo_detraccion", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cbDetraccion.Properties.DisplayMember = "descripcion"
        Me.cbDetraccion.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.cbDetraccion.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.cbDetraccion.Properties.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.Click
        Me.cbDetraccion.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.[Default]
        Me.cbDetraccion.Properties.LookAndFeel.SkinName = "Black"
        Me.cbDetraccion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cbDetraccion.Properties.NullText = ""
        Me.cbDetraccion.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.cbDetraccion.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        Me.cbDetraccion.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cbDetraccion.Properties.ShowFooter = False
        Me.cbDetraccion.Properties.ShowHeader = False
        Me.cbDetraccion.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbDetraccion.Properties.ValueMember = "codigo_detraccion"
        Me.cbDetraccion.Size = New System.Drawing.Size(130, 22)
        Me.cbDetraccion.TabIndex = 278
        Me.cbDetraccion.TabStop = False
        Me.cbDetraccion.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Appearance
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.[Horizontal]
        Me.Appearance.Options.UseFont = True
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        '
        'Tran_Documento_Recepcion_Compra_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(910, 590)
        Me.Controls.Add(Me.cbDetraccion)
        Me.Controls.Add(Me.cbIGV)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.cbMes)
        Me.Controls.Add(Me.spAnio)
        Me.Controls.Add(Me.lbPeriodo)
        Me.Controls.Add(Me.busProyecto)
        Me.Controls.Add(Me.lbProyecto)
        Me.Controls.Add(Me.btnProveedor)
        Me.Controls.Add(Me.btnReEnviar)
        Me.Controls.Add(Me.btnExtornar)
        Me.Controls.Add(Me.btnRechazar)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.btnProcesar)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.txtFondoGarantia)
        Me.Controls.Add(Me.txtNetoPagar)
        Me.Controls.Add(Me.txtDetraccion)
        Me.Controls.Add(Me.chFondoGarantia)
        Me.Controls.Add(Me.txtPorcFondoGarantia)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtPorcDetraccion)
        Me.Controls.Add(Me.lbDetraccion)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.chDetraccion)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.deFechaVencimiento)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtNumeroDocumento)
        Me.Controls.Add(Me.txtSerieDocumento)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtImpuesto)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.txtAfecto)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.txtInafecto)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtValorVenta)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.chCalculoManual)
        Me.Controls.Add(Me.busProveedor)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.busDocumento)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.deFechaRecepcion)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Tran_Documento_Recepcion_Compra_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recepcion del Doc. Compra"
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chCalculoManual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaRecepcion.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaRecepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInafecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValorVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerieDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFondoGarantia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetraccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chFondoGarantia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcFondoGarantia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcDetraccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chDetraccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNetoPagar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbDetraccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
