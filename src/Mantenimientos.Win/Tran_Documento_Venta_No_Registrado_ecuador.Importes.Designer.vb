Partial Class Tran_Documento_Venta_No_Registrado_ecuador
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.VAlignment = CType(0, DevExpress.Utils.VertAlignment)
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.WordWrap = CType(0, DevExpress.Utils.WordWrap)
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.HAlignment = CType(0, DevExpress.Utils.HorzAlignment)
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.HotkeyPrefix = CType(0, DevExpress.Utils.HKeyPrefix)
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.Trimming = CType(0, DevExpress.Utils.Trimming)
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.VAlignment = CType(0, DevExpress.Utils.VertAlignment)
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.WordWrap = CType(0, DevExpress.Utils.WordWrap)
        Me.RepositoryItemMarqueeProgressBar1.BorderStyle = CType(7, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.RepositoryItemMarqueeProgressBar1.EditValueChangedFiringMode = CType(0, DevExpress.XtraEditors.Controls.EditValueChangedFiringMode)
        Me.RepositoryItemMarqueeProgressBar1.ExportMode = CType(0, DevExpress.XtraEditors.Repository.ExportMode)
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.Style = CType(4, DevExpress.LookAndFeel.LookAndFeelStyle)
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = CType(0, DevExpress.Utils.Drawing.ProgressAnimationMode)
        Me.RepositoryItemMarqueeProgressBar1.ProgressKind = CType(0, DevExpress.XtraEditors.Controls.ProgressKind)
        Me.RepositoryItemMarqueeProgressBar1.ProgressViewStyle = CType(1, DevExpress.XtraEditors.Controls.ProgressViewStyle)
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = CType(7, DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType)
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cmdSalir.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cmdSalir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cmdSalir.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cmdSalir.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cmdSalir.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cmdSalir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cmdSalir.ButtonStyle = CType(7, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.ImageLocation = CType(0, DevExpress.XtraEditors.ImageLocation)
        Me.cmdSalir.Location = New System.Drawing.Point(-136, 249)
        Me.cmdSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        Me.cmdSalir.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'AlertControl1
        '
        Me.AlertControl1.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.AlertControl1.AppearanceCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.AlertControl1.AppearanceCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.AlertControl1.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.AlertControl1.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AlertControl1.AppearanceText.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceText.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.AlertControl1.AppearanceText.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.AlertControl1.AppearanceText.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.AlertControl1.AppearanceText.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.AlertControl1.AppearanceText.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'txtSubTotal
        '
        Me.txtSubTotal.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtSubTotal.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSubTotal.Enabled = False
        Me.txtSubTotal.EnterMoveNextControl = True
        Me.txtSubTotal.Location = New System.Drawing.Point(97, 121)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtSubTotal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtSubTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtSubTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSubTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSubTotal.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtSubTotal.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtSubTotal.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtSubTotal.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtSubTotal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtSubTotal.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtSubTotal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSubTotal.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSubTotal.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtSubTotal.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtSubTotal.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtSubTotal.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtSubTotal.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtSubTotal.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtSubTotal.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtSubTotal.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtSubTotal.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtSubTotal.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtSubTotal.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtSubTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtSubTotal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSubTotal.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtSubTotal.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtSubTotal.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtSubTotal.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtSubTotal.Properties.BorderStyle = CType(7, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtSubTotal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotal.Properties.DisplayFormat.FormatString = "n"
        Me.txtSubTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSubTotal.Properties.EditFormat.FormatString = "n"
        Me.txtSubTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSubTotal.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtSubTotal.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtSubTotal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSubTotal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtSubTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSubTotal.Properties.Mask.AutoComplete = CType(0, DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.txtSubTotal.Properties.Mask.EditMask = "n"
        Me.txtSubTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSubTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtSubTotal.Properties.MaxLength = 20
        Me.txtSubTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtSubTotal.TabIndex = 6
        Me.txtSubTotal.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'LabelControl6
        '
        Me.LabelControl6.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl6.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl6.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl6.AutoSizeMode = CType(0, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl6.ImageAlignToText = CType(0, DevExpress.XtraEditors.ImageAlignToText)
        Me.LabelControl6.LineLocation = CType(0, DevExpress.XtraEditors.LineLocation)
        Me.LabelControl6.LineOrientation = CType(0, DevExpress.XtraEditors.LabelLineOrientation)
        Me.LabelControl6.Location = New System.Drawing.Point(31, 124)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl6.TabIndex = 177
        Me.LabelControl6.Text = "SubTotal :"
        Me.LabelControl6.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'lbGeneral
        '
        Me.lbGeneral.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbGeneral.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGeneral.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbGeneral.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbGeneral.Appearance.Options.UseFont = True
        Me.lbGeneral.Appearance.Options.UseTextOptions = True
        Me.lbGeneral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbGeneral.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbGeneral.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbGeneral.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbGeneral.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbGeneral.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lbGeneral.ImageAlignToText = CType(0, DevExpress.XtraEditors.ImageAlignToText)
        Me.lbGeneral.LineLocation = CType(0, DevExpress.XtraEditors.LineLocation)
        Me.lbGeneral.LineOrientation = CType(0, DevExpress.XtraEditors.LabelLineOrientation)
        Me.lbGeneral.Location = New System.Drawing.Point(16, 11)
        Me.lbGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbGeneral.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Size = New System.Drawing.Size(74, 16)
        Me.lbGeneral.TabIndex = 130
        Me.lbGeneral.Text = "Producto :"
        Me.lbGeneral.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'txtDscto
        '
        Me.txtDscto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtDscto.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtDscto.Enabled = False
        Me.txtDscto.EnterMoveNextControl = True
        Me.txtDscto.Location = New System.Drawing.Point(476, 118)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtDscto.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtDscto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDscto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDscto.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDscto.Properties.Appearance.Options.UseBackColor = True
        Me.txtDscto.Properties.Appearance.Options.UseFont = True
        Me.txtDscto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDscto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDscto.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDscto.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDscto.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDscto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDscto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDscto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtDscto.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDscto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtDscto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtDscto.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDscto.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDscto.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDscto.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDscto.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDscto.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDscto.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDscto.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDscto.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDscto.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDscto.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDscto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtDscto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDscto.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDscto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtDscto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDscto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDscto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDscto.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDscto.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDscto.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDscto.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDscto.Properties.BorderStyle = CType(7, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtDscto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDscto.Properties.DisplayFormat.FormatString = "n"
        Me.txtDscto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDscto.Properties.EditFormat.FormatString = "n"
        Me.txtDscto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDscto.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtDscto.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtDscto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDscto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtDscto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDscto.Properties.Mask.AutoComplete = CType(0, DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.txtDscto.Properties.Mask.EditMask = "n"
        Me.txtDscto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDscto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDscto.Properties.MaxLength = 20
        Me.txtDscto.Size = New System.Drawing.Size(100, 22)
        Me.txtDscto.TabIndex = 5
        Me.txtDscto.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'LabelControl1
        '
        Me.LabelControl1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl1.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl1.AutoSizeMode = CType(0, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl1.ImageAlignToText = CType(0, DevExpress.XtraEditors.ImageAlignToText)
        Me.LabelControl1.LineLocation = CType(0, DevExpress.XtraEditors.LineLocation)
        Me.LabelControl1.LineOrientation = CType(0, DevExpress.XtraEditors.LabelLineOrientation)
        Me.LabelControl1.Location = New System.Drawing.Point(430, 121)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl1.TabIndex = 234
        Me.LabelControl1.Text = "Dscto :"
        Me.LabelControl1.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'txtTotal
        '
        Me.txtTotal.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtTotal.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotal.Enabled = False
        Me.txtTotal.EnterMoveNextControl = True
        Me.txtTotal.Location = New System.Drawing.Point(97, 149)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtTotal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtTotal.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtTotal.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtTotal.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtTotal.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtTotal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotal.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtTotal.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTotal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtTotal.Properties.BorderStyle = CType(7, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtTotal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Properties.EditFormat.FormatString = "n"
        Me.txtTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtTotal.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtTotal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotal.Properties.Mask.AutoComplete = CType(0, DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.txtTotal.Properties.Mask.EditMask = "n"
        Me.txtTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotal.Properties.MaxLength = 20
        Me.txtTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtTotal.TabIndex = 8
        Me.txtTotal.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'LabelControl2
        '
        Me.LabelControl2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl2.AutoSizeMode = CType(0, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl2.ImageAlignToText = CType(0, DevExpress.XtraEditors.ImageAlignToText)
        Me.LabelControl2.LineLocation = CType(0, DevExpress.XtraEditors.LineLocation)
        Me.LabelControl2.LineOrientation = CType(0, DevExpress.XtraEditors.LabelLineOrientation)
        Me.LabelControl2.Location = New System.Drawing.Point(54, 152)
        Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl2.TabIndex = 238
        Me.LabelControl2.Text = "Total :"
        Me.LabelControl2.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'txtImpuesto
        '
        Me.txtImpuesto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtImpuesto.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtImpuesto.Enabled = False
        Me.txtImpuesto.EnterMoveNextControl = True
        Me.txtImpuesto.Location = New System.Drawing.Point(476, 146)
        Me.txtImpuesto.Name = "txtImpuesto"
        Me.txtImpuesto.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtImpuesto.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtImpuesto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImpuesto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpuesto.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImpuesto.Properties.Appearance.Options.UseBackColor = True
        Me.txtImpuesto.Properties.Appearance.Options.UseFont = True
        Me.txtImpuesto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImpuesto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImpuesto.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImpuesto.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImpuesto.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImpuesto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImpuesto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtImpuesto.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImpuesto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtImpuesto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpuesto.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImpuesto.Properties.BorderStyle = CType(7, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtImpuesto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImpuesto.Properties.DisplayFormat.FormatString = "n"
        Me.txtImpuesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImpuesto.Properties.EditFormat.FormatString = "n"
        Me.txtImpuesto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImpuesto.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtImpuesto.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtImpuesto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtImpuesto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtImpuesto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtImpuesto.Properties.Mask.AutoComplete = CType(0, DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.txtImpuesto.Properties.Mask.EditMask = "n"
        Me.txtImpuesto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImpuesto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImpuesto.Properties.MaxLength = 20
        Me.txtImpuesto.Size = New System.Drawing.Size(100, 22)
        Me.txtImpuesto.TabIndex = 7
        Me.txtImpuesto.ToolTipIconType = CType(9, DevExpress.Utils.ToolTipIconType)
        '
        'LabelControl3
        '
        Me.LabelControl3.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl3.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    End Sub
End Class
