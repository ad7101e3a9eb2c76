Partial Class IngresoProductos
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        '
        'lbCodigo
        '
        Me.lbCodigo.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbCodigo.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbCodigo.Location = New System.Drawing.Point(91, 312)
        Me.lbCodigo.LookAndFeel.SkinName = "Money Twins"
        Me.lbCodigo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbCodigo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbCodigo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbCodigo.Name = "lbCodigo"
        Me.lbCodigo.Size = New System.Drawing.Size(39, 15)
        Me.lbCodigo.TabIndex = 51
        Me.lbCodigo.Text = "Codigo"
        Me.lbCodigo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbCodigo.Visible = False
        '
        'lbMarca
        '
        Me.lbMarca.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbMarca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbMarca.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMarca.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbMarca.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbMarca.Appearance.Options.UseFont = True
        Me.lbMarca.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbMarca.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbMarca.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbMarca.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbMarca.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbMarca.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbMarca.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbMarca.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbMarca.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbMarca.Location = New System.Drawing.Point(91, 412)
        Me.lbMarca.LookAndFeel.SkinName = "Money Twins"
        Me.lbMarca.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbMarca.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbMarca.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbMarca.Name = "lbMarca"
        Me.lbMarca.Size = New System.Drawing.Size(36, 15)
        Me.lbMarca.TabIndex = 57
        Me.lbMarca.Text = "Marca"
        Me.lbMarca.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbMarca.Visible = False
        '
        'LabelControl15
        '
        Me.LabelControl15.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl15.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl15.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl15.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl15.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl15.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl15.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl15.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl15.Location = New System.Drawing.Point(13, 471)
        Me.LabelControl15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl15.TabIndex = 64
        Me.LabelControl15.Text = "Categoria :"
        Me.LabelControl15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbDisenio
        '
        Me.lbDisenio.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbDisenio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbDisenio.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDisenio.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbDisenio.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbDisenio.Appearance.Options.UseFont = True
        Me.lbDisenio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbDisenio.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbDisenio.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbDisenio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbDisenio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbDisenio.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbDisenio.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbDisenio.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbDisenio.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbDisenio.Location = New System.Drawing.Point(91, 392)
        Me.lbDisenio.LookAndFeel.SkinName = "Money Twins"
        Me.lbDisenio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbDisenio.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbDisenio.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbDisenio.Name = "lbDisenio"
        Me.lbDisenio.Size = New System.Drawing.Size(39, 15)
        Me.lbDisenio.TabIndex = 55
        Me.lbDisenio.Text = "Diseño"
        Me.lbDisenio.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbDisenio.Visible = False
        '
        'lbGeneral
        '
        Me.lbGeneral.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbGeneral.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbGeneral.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGeneral.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbGeneral.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbGeneral.Appearance.Options.UseFont = True
        Me.lbGeneral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbGeneral.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbGeneral.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbGeneral.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbGeneral.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbGeneral.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbGeneral.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbGeneral.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbGeneral.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbGeneral.Location = New System.Drawing.Point(2, 540)
        Me.lbGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbGeneral.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Size = New System.Drawing.Size(81, 19)
        Me.lbGeneral.TabIndex = 1
        Me.lbGeneral.Text = "Producto :"
        Me.lbGeneral.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl1
        '
        Me.LabelControl1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl1.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl1.Location = New System.Drawing.Point(18, 331)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl1.TabIndex = 48
        Me.LabelControl1.Text = "Producto :"
        Me.LabelControl1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl4
        '
        Me.LabelControl4.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl4.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl4.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl4.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl4.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl4.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl4.Location = New System.Drawing.Point(30, 311)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl4.TabIndex = 50
        Me.LabelControl4.Text = "Codigo :"
        Me.LabelControl4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl14
        '
        Me.LabelControl14.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl14.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl14.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl14.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl14.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl14.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl14.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl14.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl14.Location = New System.Drawing.Point(28, 431)
        Me.LabelControl14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl14.TabIndex = 58
        Me.LabelControl14.Text = "Modelo :"
        Me.LabelControl14.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbColor
        '
        Me.lbColor.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbColor.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbColor.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbColor.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbColor.Appearance.Options.UseFont = True
        Me.lbColor.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbColor.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbColor.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbColor.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbColor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbColor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbColor.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbColor.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbColor.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbColor.Location = New System.Drawing.Point(92, 372)
        Me.lbColor.LookAndFeel.SkinName = "Money Twins"
        Me.lbColor.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbColor.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbColor.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbColor.Name = "lbColor"
        Me.lbColor.Size = New System.Drawing.Size(30, 15)
        Me.lbColor.TabIndex = 53
        Me.lbColor.Text = "Color"
        Me.lbColor.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbColor.Visible = False
        '
        'LabelControl16
        '
        Me.LabelControl16.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl16.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl16.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl16.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl16.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl16.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl16.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl16.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl16.Location = New System.Drawing.Point(2, 451)
        Me.LabelControl16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl16.TabIndex = 60
        Me.LabelControl16.Text = "Temporada :"
        Me.LabelControl16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbUM
        '
        Me.lbUM.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbUM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbUM.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUM.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbUM.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbUM.Appearance.Options.UseFont = True
        Me.lbUM.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbUM.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbUM.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbUM.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbUM.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbUM.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbUM.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbUM.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbUM.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbUM.Location = New System.Drawing.Point(91, 352)
        Me.lbUM.LookAndFeel.SkinName = "Money Twins"
        Me.lbUM.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbUM.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbUM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbUM.Name = "lbUM"
        Me.lbUM.Size = New System.Drawing.Size(24, 15)
        Me.lbUM.TabIndex = 63
        Me.lbUM.Text = "U.M."
        Me.lbUM.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbUM.Visible = False
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.cbTipoDoc.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbTipoDoc.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoDoc.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoDoc.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoDoc.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoDoc.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoDoc.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoDoc.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoDoc.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoDoc.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoDoc.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoDoc.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoDoc.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoDoc.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoDoc.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoDoc.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoDoc.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoDoc.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoDoc.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoDoc.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoDoc.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoDoc.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoDoc.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoDoc.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoDoc.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoDoc.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoDoc.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoDoc.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoDoc.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoDoc.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoDoc.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoDoc.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoDoc.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoDoc.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoDoc.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoDoc.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoDoc.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoDoc.AutoHeight = False
        Me.cbTipoDoc.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.None
        Me.cbTipoDoc.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        SerializableAppearanceObject1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoDoc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, CType(2, DevExpress.XtraEditors.ImageLocation), Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cbTipoDoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbTipoDoc.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.cbTipoDoc.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.cbTipoDoc.HeaderClickMode = CType(0, DevExpress.XtraEditors.Controls.HeaderClickMode)
        Me.cbTipoDoc.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.[Default]
        Me.cbTipoDoc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cbTipoDoc.Name = "cbTipoDoc"
        Me.cbTipoDoc.NullText = "[Tipo Doc]"
        Me.cbTipoDoc.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.cbTipoDoc.SearchMode = CType(2, DevExpress.XtraEditors.Controls.SearchMode)
        Me.cbTipoDoc.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cbTipoDoc.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.RepositoryItemRichTextEdit1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemRichTextEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.RepositoryItemRichTextEdit1.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemRichTextEdit1.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.RepositoryItemRichTextEdit1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Copy = DevExpress.XtraRichEdit.DocumentCapability.[Default]
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Cut = DevExpress.XtraRichEdit.DocumentCapability.[Default]
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Drag = DevExpress.XtraRichEdit.DocumentCapability.[Default]
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Drop = DevExpress.XtraRichEdit.DocumentCapability.[Default]
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.FontSource = DevExpress.XtraRichEdit.RichEditBaseValueSource.Auto
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.ForeColorSource = DevExpress.XtraRichEdit.RichEditBaseValueSource.Auto
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Paste = DevExpress.XtraRichEdit.DocumentCapability.[Default]
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.ShowPopupMenu = DevExpress.XtraRichEdit.DocumentCapability.[Default]
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.RepositoryItemMarqueeProgressBar1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemMarqueeProgressBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.RepositoryItemMarqueeProgressBar1.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemMarqueeProgressBar1.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = CType(0, DevExpress.Utils.Drawing.ProgressAnimationMode)
        Me.RepositoryItemMarqueeProgressBar1.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.RepositoryItemMarqueeProgressBar2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.RepositoryItemMarqueeProgressBar2.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.RepositoryItemMarqueeProgressBar2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.RepositoryItemMarqueeProgressBar2.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemMarqueeProgressBar2.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        Me.RepositoryItemMarqueeProgressBar2.ProgressAnimationMode = CType(0, DevExpress.Utils.Drawing.ProgressAnimationMode)
        Me.RepositoryItemMarqueeProgressBar2.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Horizontal
        Me.RepositoryItemMarqueeProgressBar2.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        '
        'RepositoryItemMarqueeProgressBar3
        '
        Me.RepositoryItemMarqueeProgressBar3.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
    End Sub

End Class
