Partial Class ClientesDatosComplementarios
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'cboModulo
        '
        Me.cboModulo.Location = New System.Drawing.Point(516, 65)
        Me.cboModulo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboModulo.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboModulo.Mostrar_Codigo = False
        Me.cboModulo.Name = "cboModulo"
        Me.cboModulo.Siguiente_Control = True
        Me.cboModulo.Size = New System.Drawing.Size(233, 22)
        Me.cboModulo.TabIndex = 27
        Me.cboModulo.Tabla = Nothing
        Me.cboModulo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Modulos
        Me.cboModulo.VerRegistro = False
        '
        'cboRuta
        '
        Me.cboRuta.Agregar = False
        Me.cboRuta.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboRuta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboRuta.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboRuta.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboRuta.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboRuta.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboRuta.CargarTodo = True
        Me.cboRuta.Codigo = Nothing
        Me.cboRuta.Descripcion = Nothing
        Me.cboRuta.Editar = False
        Me.cboRuta.Filtro = Nothing
        Me.cboRuta.Flag_Masivo = False
        Me.cboRuta.Flag_Sede_Central = False
        Me.cboRuta.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboRuta.Location = New System.Drawing.Point(516, 41)
        Me.cboRuta.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboRuta.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboRuta.Mostrar_Codigo = False
        Me.cboRuta.Name = "cboRuta"
        Me.cboRuta.Siguiente_Control = True
        Me.cboRuta.Size = New System.Drawing.Size(233, 22)
        Me.cboRuta.TabIndex = 26
        Me.cboRuta.Tabla = Nothing
        Me.cboRuta.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Rutas
        Me.cboRuta.VerRegistro = False
        '
        'cboZona
        '
        Me.cboZona.Agregar = False
        Me.cboZona.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboZona.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboZona.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboZona.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboZona.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboZona.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboZona.CargarTodo = True
        Me.cboZona.Codigo = Nothing
        Me.cboZona.Descripcion = Nothing
        Me.cboZona.Editar = False
        Me.cboZona.Filtro = Nothing
        Me.cboZona.Flag_Masivo = False
        Me.cboZona.Flag_Sede_Central = False
        Me.cboZona.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboZona.Location = New System.Drawing.Point(516, 16)
        Me.cboZona.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboZona.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboZona.Mostrar_Codigo = False
        Me.cboZona.Name = "cboZona"
        Me.cboZona.Siguiente_Control = True
        Me.cboZona.Size = New System.Drawing.Size(233, 22)
        Me.cboZona.TabIndex = 25
        Me.cboZona.Tabla = Nothing
        Me.cboZona.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Zonas
        Me.cboZona.VerRegistro = False
        '
        'LabelControl29
        '
        Me.LabelControl29.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl29.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl29.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl29.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl29.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl29.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl29.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl29.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl29.Location = New System.Drawing.Point(464, 70)
        Me.LabelControl29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(46, 15)
        Me.LabelControl29.TabIndex = 24
        Me.LabelControl29.Text = "Modulo :"
        Me.LabelControl29.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl28
        '
        Me.LabelControl28.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl28.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl28.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl28.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl28.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl28.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl28.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl28.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl28.Location = New System.Drawing.Point(478, 46)
        Me.LabelControl28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(32, 15)
        Me.LabelControl28.TabIndex = 23
        Me.LabelControl28.Text = "Ruta :"
        Me.LabelControl28.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl27
        '
        Me.LabelControl27.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl27.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl27.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl27.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl27.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl27.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl27.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl27.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl27.Location = New System.Drawing.Point(476, 18)
        Me.LabelControl27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(34, 15)
        Me.LabelControl27.TabIndex = 22
        Me.LabelControl27.Text = "Zona :"
        Me.LabelControl27.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl26
        '
        Me.LabelControl26.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl26.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl26.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl26.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl26.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl26.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl26.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl26.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl26.Location = New System.Drawing.Point(11, 186)
        Me.LabelControl26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(85, 15)
        Me.LabelControl26.TabIndex = 21
        Me.LabelControl26.Text = "Departamento :"
        Me.LabelControl26.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtDepartamento
        '
        Me.txtDepartamento.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtDepartamento.Location = New System.Drawing.Point(101, 186)
        Me.txtDepartamento.MenuManager = Me.BarManager1
        Me.txtDepartamento.Name = "txtDepartamento"
        Me.txtDepartamento.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtDepartamento.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtDepartamento.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDepartamento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDepartamento.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDepartamento.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDepartamento.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDepartamento.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDepartamento.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDepartamento.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDepartamento.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDepartamento.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDepartamento.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDepartamento.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDepartamento.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDepartamento.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDepartamento.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDepartamento.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDepartamento.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDepartamento.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDepartamento.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDepartamento.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDepartamento.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDepartamento.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDepartamento.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDepartamento.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDepartamento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtDepartamento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepartamento.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtDepartamento.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtDepartamento.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtDepartamento.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtDepartamento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtDepartamento.Size = New System.Drawing.Size(115, 20)
        Me.txtDepartamento.TabIndex = 18
        Me.txtDepartamento.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl23
        '
        Me.LabelControl23.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl23.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl23.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl23.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl23.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl23.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl23.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl23.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl23.Location = New System.Drawing.Point(36, 162)
        Me.LabelControl23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl23.TabIndex = 15
        Me.LabelControl23.Text = "Localidad :"
        Me.LabelControl23.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl22
        '
        Me.LabelControl22.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl22.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl22.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl22.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl22.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl22.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl22.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl22.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl22.Location = New System.Drawing.Point(38, 138)
        Me.LabelControl22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(58, 15)
        Me.LabelControl22.TabIndex = 14
        Me.LabelControl22.Text = "Dirección :"
        Me.LabelControl22.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtLocalidad
        '
        Me.txtLocalidad.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtLocalidad.Location = New System.Drawing.Point(101, 159)
        Me.txtLocalidad.MenuManager = Me.BarManager1
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtLocalidad.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtLocalidad.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLocalidad.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLocalidad.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLocalidad.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLocalidad.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLocalidad.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLocalidad.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLocalidad.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLocalidad.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLocalidad.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLocalidad.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLocalidad.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLocalidad.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLocalidad.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLocalidad.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLocalidad.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLocalidad.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLocalidad.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLocalidad.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLocalidad.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtLocalidad.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtLocalidad.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtLocalidad.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtLocalidad.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtLocalidad.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtLocalidad.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLocalidad.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtLocalidad.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtLocalidad.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtLocalidad.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtLocalidad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtLocalidad.Size = New System.Drawing.Size(115, 20)
        Me.txtLocalidad.TabIndex = 12
        Me.txtLocalidad.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtDireccion
        '
        Me.txtDireccion.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtDireccion.Location = New System.Drawing.Point(101, 135)
        Me.txtDireccion.MenuManager = Me.BarManager1
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtDireccion.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtDireccion.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDireccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDireccion.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDireccion.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDireccion.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDireccion.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDireccion.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDireccion.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDireccion.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDireccion.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDireccion.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDireccion.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDireccion.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDireccion.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDireccion.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDireccion.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDireccion.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDireccion.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDireccion.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDireccion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtDireccion.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtDireccion.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtDireccion.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtDireccion.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtDireccion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtDireccion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtDireccion.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtDireccion.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtDireccion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtDireccion.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtDireccion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtDireccion.Size = New System.Drawing.Size(408, 20)
        Me.txtDireccion.TabIndex = 11
        Me.txtDireccion.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl20
        '
        Me.LabelControl20.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl20.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl20.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl20.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl20.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl20.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl20.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl20.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl20.Location = New System.Drawing.Point(39, 215)
        Me.LabelControl20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(56, 15)
        Me.LabelControl20.TabIndex = 9
        Me.LabelControl20.Text = "Provincia :"
        Me.LabelControl20.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cboUbigeo1
        '
        Me.cboUbigeo1.Agregar = False
        Me.cboUbigeo1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboUbigeo1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboUbigeo1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboUbigeo1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboUbigeo1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboUbigeo1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboUbigeo1.CargarTodo = True
        Me.cboUbigeo1.Codigo = Nothing
        Me.cboUbigeo1.Descripcion = Nothing
        Me.cboUbigeo1.Editar = False
        Me.cboUbigeo1.Filtro = Nothing
        Me.cboUbigeo1.Flag_Masivo = False
        Me.cboUbigeo1.Flag_Sede_Central = False
        Me.cboUbigeo1.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboUbigeo1.Location = New System.Drawing.Point(101, 211)
        Me.cboUbigeo1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboUbigeo1.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboUbigeo1.Mostrar_Codigo = False
        Me.cboUbigeo1.Name = "cboUbigeo1"
        Me.cboUbigeo1.Siguiente_Control = True
        Me.cboUbigeo1.Size = New System.Drawing.Size(300, 29)
        Me.cboUbigeo1.TabIndex = 8
        Me.cboUbigeo1.Tabla = Nothing
        Me.cboUbigeo1.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Ubigeo
        Me.cboUbigeo1.VerRegistro = False
        '
        'LabelControl19
        '
        Me.LabelControl19.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl19.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl19.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl19.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl19.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl19.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl19.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl19.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl19.Location = New System.Drawing.Point(27, 86)
        Me.LabelControl19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(69, 15)
        Me.LabelControl19.TabIndex = 7
        Me.LabelControl19.Text = "Tipo cliente :"
        Me.LabelControl19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl18
        '
        Me.LabelControl18.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl18.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl18.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl18.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl18.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl18.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl18.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl18.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl18.Location = New System.Drawing.Point(18, 65)
        Me.LabelControl18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(77, 15)
        Me.LabelControl18.TabIndex = 6
        Me.LabelControl18.Text = "Tipo negocio :"
        Me.LabelControl18.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl17
        '
        Me.LabelControl17.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl17.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl17.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl17.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl17.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl17.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl17.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl17.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl17.Location = New System.Drawing.Point(50, 17)
        Me.LabelControl17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(46, 15)
        Me.LabelControl17.TabIndex = 5
        Me.LabelControl17.Text = "Cluster :"
        Me.LabelControl17.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl16
        '
        Me.LabelControl16.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl16.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl16.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl16.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl16.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl16.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl16.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl16.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl16.Location = New System.Drawing.Point(57, 42)
        Me.LabelControl16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(39, 15)
        Me.LabelControl16.TabIndex = 4
        Me.LabelControl16.Text = "Canal :"
        Me.LabelControl16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cboTipoCliente
        '
        Me.cboTipoCliente.Agregar = False
        Me.cboTipoCliente.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboTipoCliente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboTipoCliente.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboTipoCliente.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboTipoCliente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboTipoCliente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboTipoCliente.CargarTodo = True
        Me.cboTipoCliente.Codigo = Nothing
        Me.cboTipoCliente.Descripcion = Nothing
        Me.cboTipoCliente.Editar = False
        Me.cboTipoCliente.Filtro = Nothing
        Me.cboTipoCliente.Flag_Masivo = False
        Me.cboTipoCliente.Flag_Sede_Central = False
        Me.cboTipoCliente.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoCliente.Location = New System.Drawing.Point(101, 87)
        Me.cboTipoCliente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboTipoCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboTipoCliente.Mostrar_Codigo = False
        Me.cboTipoCliente.Name = "cboTipoCliente"
        Me.cboTipoCliente.Siguiente_Control = True
        Me.cboTipoCliente.Size = New System.Drawing.Size(300, 23)
        Me.cboTipoCliente.TabIndex = 3
        Me.cboTipoCliente.Tabla = Nothing
        Me.cboTipoCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TiposClientes
        Me.cboTipoCliente.VerRegistro = False
        '
        'cboTipoNegocio
        '
        Me.cboTipoNegocio.Agregar = False
        Me.cboTipoNegocio.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboTipoNegocio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboTipoNegocio.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboTipoNegocio.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboTipoNegocio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboTipoNegocio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboTipoNegocio.CargarTodo = True
        Me.cboTipoNegocio.Codigo = Nothing
        Me.cboTipoNegocio.Descripcion = Nothing
        Me.cboTipoNegocio.Editar = False
        Me.cboTipoNegocio.Filtro = Nothing
        Me.cboTipoNegocio.Flag_Masivo = False
        Me.cboTipoNegocio.Flag_Sede_Central = False
        Me.cboTipoNegocio.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoNegocio.Location = New System.Drawing.Point(101, 63)
        Me.cboTipoNegocio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboTipoNegocio.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboTipoNegocio.Mostrar_Codigo = False
        Me.cboTipoNegocio.Name = "cboTipoNegocio"
        Me.cboTipoNegocio.Siguiente_Control = True
        Me.cboTipoNegocio.Size = New System.Drawing.Size(300, 23)
        Me.cboTipoNegocio.TabIndex = 2
        Me.cboTipoNegocio.Tabla = Nothing
        Me.cboTipoNegocio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TiposNegocio
        Me.cboTipoNegocio.VerRegistro = False
        '
        'cboCanal
        '
        Me.cboCanal.Agregar = False
        Me.cboCanal.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboCanal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboCanal.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboCanal.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboCanal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboCanal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboCanal.CargarTodo = True
        Me.cboCanal.Codigo = Nothing
        Me.cboCanal.Descripcion = Nothing
        Me.cboCanal.Editar = False
        Me.cboCanal.Filtro = Nothing
        Me.cboCanal.Flag_Masivo = False
        Me.cboCanal.Flag_Sede_Central = False
        Me.cboCanal.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCanal.Location = New System.Drawing.Point(101, 39)
        Me.cboCanal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboCanal.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboCanal.Mostrar_Codigo = False
        Me.cboCanal.Name = "cboCanal"
        Me.cboCanal.Siguiente_Control = True
        Me.cboCanal.Size = New System.Drawing.Size(300, 23)
        Me.cboCanal.TabIndex = 1
        Me.cboCanal.Tabla = Nothing
        Me.cboCanal.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Canales
        Me.cboCanal.VerRegistro = False
        '
        'cboCluster
        '
        Me.cboCluster.Agregar = False
        Me.cboCluster.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboCluster.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboCluster.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboCluster.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboCluster.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        End Sub
End Class
