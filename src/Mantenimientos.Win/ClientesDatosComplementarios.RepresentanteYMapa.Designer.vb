Partial Class ClientesDatosComplementarios
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        'LabelControl10
        Me.LabelControl10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'LabelControl11
        Me.LabelControl11.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl11.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl11.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl11.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl11.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl11.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl11.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl11.Location = New System.Drawing.Point(21, 53)
        Me.LabelControl11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(96, 15)
        Me.LabelControl11.TabIndex = 19
        Me.LabelControl11.Text = "Apellido Paterno :"
        Me.LabelControl11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'LabelControl13
        Me.LabelControl13.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl13.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl13.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl13.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl13.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl13.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl13.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl13.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl13.Location = New System.Drawing.Point(60, 28)
        Me.LabelControl13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(58, 15)
        Me.LabelControl13.TabIndex = 17
        Me.LabelControl13.Text = "Nombres :"
        Me.LabelControl13.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'txtRepresentanteApellidoMaterno
        Me.txtRepresentanteApellidoMaterno.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtRepresentanteApellidoMaterno.Location = New System.Drawing.Point(123, 78)
        Me.txtRepresentanteApellidoMaterno.MenuManager = Me.BarManager1
        Me.txtRepresentanteApellidoMaterno.Name = "txtRepresentanteApellidoMaterno"
        Me.txtRepresentanteApellidoMaterno.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtRepresentanteApellidoMaterno.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteApellidoMaterno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtRepresentanteApellidoMaterno.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtRepresentanteApellidoMaterno.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtRepresentanteApellidoMaterno.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtRepresentanteApellidoMaterno.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtRepresentanteApellidoMaterno.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtRepresentanteApellidoMaterno.Size = New System.Drawing.Size(286, 20)
        Me.txtRepresentanteApellidoMaterno.TabIndex = 3
        Me.txtRepresentanteApellidoMaterno.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'txtRepresentanteApellidoPaterno
        Me.txtRepresentanteApellidoPaterno.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtRepresentanteApellidoPaterno.Location = New System.Drawing.Point(123, 51)
        Me.txtRepresentanteApellidoPaterno.MenuManager = Me.BarManager1
        Me.txtRepresentanteApellidoPaterno.Name = "txtRepresentanteApellidoPaterno"
        Me.txtRepresentanteApellidoPaterno.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtRepresentanteApellidoPaterno.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteApellidoPaterno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtRepresentanteApellidoPaterno.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtRepresentanteApellidoPaterno.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtRepresentanteApellidoPaterno.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtRepresentanteApellidoPaterno.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtRepresentanteApellidoPaterno.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtRepresentanteApellidoPaterno.Size = New System.Drawing.Size(286, 20)
        Me.txtRepresentanteApellidoPaterno.TabIndex = 2
        Me.txtRepresentanteApellidoPaterno.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'txtRepresentanteNombres
        Me.txtRepresentanteNombres.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtRepresentanteNombres.Location = New System.Drawing.Point(123, 25)
        Me.txtRepresentanteNombres.MenuManager = Me.BarManager1
        Me.txtRepresentanteNombres.Name = "txtRepresentanteNombres"
        Me.txtRepresentanteNombres.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtRepresentanteNombres.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtRepresentanteNombres.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteNombres.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteNombres.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteNombres.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteNombres.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteNombres.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteNombres.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteNombres.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtRepresentanteNombres.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtRepresentanteNombres.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtRepresentanteNombres.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtRepresentanteNombres.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtRepresentanteNombres.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtRepresentanteNombres.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtRepresentanteNombres.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtRepresentanteNombres.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtRepresentanteNombres.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtRepresentanteNombres.Size = New System.Drawing.Size(286, 20)
        Me.txtRepresentanteNombres.TabIndex = 0
        Me.txtRepresentanteNombres.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'XtraTabPage3
        Me.XtraTabPage3.Appearance.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage3.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage3.Appearance.Header.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage3.Appearance.Header.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage3.Appearance.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage3.Appearance.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage3.Appearance.HeaderActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage3.Appearance.HeaderActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage3.Appearance.HeaderActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage3.Appearance.HeaderActive.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage3.Appearance.HeaderActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage3.Appearance.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage3.Appearance.HeaderDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage3.Appearance.HeaderDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage3.Appearance.HeaderDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage3.Appearance.HeaderDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage3.Appearance.HeaderDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage3.Appearance.HeaderDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage3.Appearance.HeaderHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage3.Appearance.HeaderHotTracked.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage3.Appearance.HeaderHotTracked.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage3.Appearance.HeaderHotTracked.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage3.Appearance.HeaderHotTracked.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage3.Appearance.HeaderHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage3.Appearance.PageClient.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage3.Appearance.PageClient.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage3.Appearance.PageClient.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage3.Appearance.PageClient.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage3.Appearance.PageClient.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage3.Appearance.PageClient.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.XtraTabPage3.Controls.Add(Me.btnVerMapa)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage3.Controls.Add(Me.cboDepartamento)
        Me.XtraTabPage3.Controls.Add(Me.txtLongitud)
        Me.XtraTabPage3.Controls.Add(Me.txtLatitud)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage3.Controls.Add(Me.cboUbigeo2)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage3.Controls.Add(Me.txtNroRecorrido)
        Me.XtraTabPage3.Controls.Add(Me.chkDomingo)
        Me.XtraTabPage3.Controls.Add(Me.chkSabado)
        Me.XtraTabPage3.Controls.Add(Me.chkViernes)
        Me.XtraTabPage3.Controls.Add(Me.chkJueves)
        Me.XtraTabPage3.Controls.Add(Me.chkMiercoles)
        Me.XtraTabPage3.Controls.Add(Me.chkMartes)
        Me.XtraTabPage3.Controls.Add(Me.chkLunes)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage3.Controls.Add(Me.cboModulo)
        Me.XtraTabPage3.Controls.Add(Me.cboRuta)
        Me.XtraTabPage3.Controls.Add(Me.cboZona)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl29)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage3.Controls.Add(Me.txtDepartamento)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage3.Controls.Add(Me.txtLocalidad)
        Me.XtraTabPage3.Controls.Add(Me.txtDireccion)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage3.Controls.Add(Me.cboUbigeo1)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage3.Controls.Add(Me.cboTipoCliente)
        Me.XtraTabPage3.Controls.Add(Me.cboTipoNegocio)
        Me.XtraTabPage3.Controls.Add(Me.cboCanal)
        Me.XtraTabPage3.Controls.Add(Me.cboCluster)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.ShowCloseButton = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabPage3.Size = New System.Drawing.Size(770, 345)
        Me.XtraTabPage3.Text = "DISTRIBUCIÓN"
        Me.XtraTabPage3.TooltipIconType = DevExpress.Utils.ToolTipIconType.None

        'btnVerMapa
        Me.btnVerMapa.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnVerMapa.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnVerMapa.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnVerMapa.Appearance.Options.UseFont = True
        Me.btnVerMapa.Appearance.Options.UseTextOptions = True
        Me.btnVerMapa.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnVerMapa.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnVerMapa.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnVerMapa.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnVerMapa.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnVerMapa.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnVerMapa.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnVerMapa.Image = My.Resources.Resources.globe
        Me.btnVerMapa.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnVerMapa.Location = New System.Drawing.Point(261, 272)
        Me.btnVerMapa.LookAndFeel.SkinName = "Black"
        Me.btnVerMapa.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnVerMapa.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnVerMapa.Name = "btnVerMapa"
        Me.btnVerMapa.Size = New System.Drawing.Size(88, 48)
        Me.btnVerMapa.TabIndex = 45
        Me.btnVerMapa.Text = "Google Maps"
        Me.btnVerMapa.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'LabelControl25
        Me.LabelControl25.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl25.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl25.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl25.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl25.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl25.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl25.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl25.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl25.Location = New System.Drawing.Point(41, 303)
        Me.LabelControl25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(54, 15)
        Me.LabelControl25.TabIndex = 44
        Me.LabelControl25.Text = "Longitud :"
        Me.LabelControl25.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'LabelControl24
        Me.LabelControl24.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl24.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl24.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl24.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl24.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl24.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl24.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl24.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl24.Location = New System.Drawing.Point(52, 276)
        Me.LabelControl24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(43, 15)
        Me.LabelControl24.TabIndex = 43
        Me.LabelControl24.Text = "Latitud :"
        Me.LabelControl24.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'cboDepartamento
        Me.cboDepartamento.Agregar = False
        Me.cboDepartamento.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboDepartamento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboDepartamento.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboDepartamento.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboDepartamento.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboDepartamento.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboDepartamento.CargarTodo = True
        Me.cboDepartamento.Codigo = Nothing
        Me.cboDepartamento.Descripcion = Nothing
        Me.cboDepartamento.Editar = False
        Me.cboDepartamento.Filtro = "tipo_ubigeo=1"
        Me.cboDepartamento.Flag_Masivo = False
        Me.cboDepartamento.Flag_Sede_Central = False
        Me.cboDepartamento.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDepartamento.Location = New System.Drawing.Point(101, 184)
        Me.cboDepartamento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboDepartamento.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboDepartamento.Mostrar_Codigo = False
        Me.cboDepartamento.Name = "cboDepartamento"
        Me.cboDepartamento.Siguiente_Control = True
        Me.cboDepartamento.Size = New System.Drawing.Size(300, 25)
        Me.cboDepartamento.TabIndex = 40
        Me.cboDepartamento.Tabla = Nothing
        Me.cboDepartamento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Departamento
        Me.cboDepartamento.VerRegistro = False

        'txtLongitud
        Me.txtLongitud.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtLongitud.Location = New System.Drawing.Point(101, 300)
        Me.txtLongitud.MenuManager = Me.BarManager1
        Me.txtLongitud.Name = "txtLongitud"
        Me.txtLongitud.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtLongitud.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtLongitud.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLongitud.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLongitud.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLongitud.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLongitud.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLongitud.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLongitud.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLongitud.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLongitud.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLongitud.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLongitud.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLongitud.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLongitud.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLongitud.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLongitud.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLongitud.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLongitud.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLongitud.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLongitud.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLongitud.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLongitud.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLongitud.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLongitud.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLongitud.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLongitud.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtLongitud.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtLongitud.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtLongitud.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtLongitud.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtLongitud.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtLongitud.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtLongitud.Size = New System.Drawing.Size(155, 20)
        Me.txtLongitud.TabIndex = 42
        Me.txtLongitud.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'txtLatitud
        Me.txtLatitud.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtLatitud.Location = New System.Drawing.Point(101, 274)
        Me.txtLatitud.MenuManager = Me.BarManager1
        Me.txtLatitud.Name = "txtLatitud"
        Me.txtLatitud.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtLatitud.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtLatitud.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLatitud.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLatitud.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLatitud.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLatitud.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLatitud.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLatitud.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLatitud.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLatitud.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLatitud.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLatitud.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLatitud.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLatitud.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLatitud.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLatitud.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLatitud.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLatitud.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLatitud.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLatitud.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLatitud.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLatitud.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLatitud.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLatitud.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLatitud.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLatitud.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtLatitud.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtLatitud.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtLatitud.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtLatitud.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtLatitud.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtLatitud.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtLatitud.Size = New System.Drawing.Size(155, 20)
        Me.txtLatitud.TabIndex = 41
        Me.txtLatitud.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'LabelControl12
        Me.LabelControl12.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl12.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl12.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl12.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl12.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl12.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl12.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl12.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl12.Location = New System.Drawing.Point(50, 239)
        Me.LabelControl12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl12.TabIndex = 39
        Me.LabelControl12.Text = "Distrito :"
        Me.LabelControl12.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None

        'cboUbigeo2
        Me.cboUbigeo2.Agregar = False
        Me.cboUbigeo2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboUbigeo2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboUbigeo2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboUbigeo2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    End Sub

End Class
