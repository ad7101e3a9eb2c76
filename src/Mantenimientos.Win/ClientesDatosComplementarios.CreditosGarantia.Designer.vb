Partial Class ClientesDatosComplementarios
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim EditorButtonImageOptions1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.cboCluster.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.cboCluster.CargarTodo = True
        Me.cboCluster.Codigo = Nothing
        Me.cboCluster.Descripcion = Nothing
        Me.cboCluster.Editar = False
        Me.cboCluster.Filtro = Nothing
        Me.cboCluster.Flag_Masivo = False
        Me.cboCluster.Flag_Sede_Central = False
        Me.cboCluster.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCluster.Location = New System.Drawing.Point(101, 15)
        Me.cboCluster.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboCluster.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboCluster.Mostrar_Codigo = False
        Me.cboCluster.Name = "cboCluster"
        Me.cboCluster.Siguiente_Control = True
        Me.cboCluster.Size = New System.Drawing.Size(300, 23)
        Me.cboCluster.TabIndex = 0
        Me.cboCluster.Tabla = Nothing
        Me.cboCluster.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ClientesSedes
        Me.cboCluster.VerRegistro = False
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage4.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabPage4.Appearance.Header.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabPage4.Appearance.Header.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabPage4.Appearance.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabPage4.Appearance.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabPage4.Appearance.HeaderActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage4.Appearance.HeaderActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabPage4.Appearance.HeaderActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabPage4.Appearance.HeaderActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabPage4.Appearance.HeaderActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabPage4.Appearance.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabPage4.Appearance.HeaderDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage4.Appearance.HeaderDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabPage4.Appearance.HeaderDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabPage4.Appearance.HeaderDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabPage4.Appearance.HeaderDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabPage4.Appearance.HeaderDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabPage4.Appearance.HeaderHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage4.Appearance.HeaderHotTracked.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabPage4.Appearance.HeaderHotTracked.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabPage4.Appearance.HeaderHotTracked.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabPage4.Appearance.HeaderHotTracked.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabPage4.Appearance.HeaderHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabPage4.Appearance.PageClient.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage4.Appearance.PageClient.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.XtraTabPage4.Appearance.PageClient.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.XtraTabPage4.Appearance.PageClient.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.XtraTabPage4.Appearance.PageClient.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.XtraTabPage4.Appearance.PageClient.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.XtraTabPage4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.XtraTabPage4.Controls.Add(Me.LabelControl36)
        Me.XtraTabPage4.Controls.Add(Me.txtDocumentoReferencia)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl35)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl34)
        Me.XtraTabPage4.Controls.Add(Me.deVencimientoGarantia)
        Me.XtraTabPage4.Controls.Add(Me.chkAprobado)
        Me.XtraTabPage4.Controls.Add(Me.txtKardex)
        Me.XtraTabPage4.Controls.Add(Me.txtEntidad)
        Me.XtraTabPage4.Controls.Add(Me.txtLineaCredito)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl33)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage4.Controls.Add(Me.cboGarantia)
        Me.XtraTabPage4.Controls.Add(Me.txtObservaciones)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.ShowCloseButton = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabPage4.Size = New System.Drawing.Size(770, 345)
        Me.XtraTabPage4.Text = "CREDITOS"
        Me.XtraTabPage4.TooltipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl36
        '
        Me.LabelControl36.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl36.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl36.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl36.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl36.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl36.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl36.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl36.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl36.Location = New System.Drawing.Point(16, 158)
        Me.LabelControl36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(98, 15)
        Me.LabelControl36.TabIndex = 14
        Me.LabelControl36.Text = "Documento Ref.  :"
        Me.LabelControl36.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtDocumentoReferencia
        '
        Me.txtDocumentoReferencia.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtDocumentoReferencia.Location = New System.Drawing.Point(117, 155)
        Me.txtDocumentoReferencia.MenuManager = Me.BarManager1
        Me.txtDocumentoReferencia.Name = "txtDocumentoReferencia"
        Me.txtDocumentoReferencia.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtDocumentoReferencia.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtDocumentoReferencia.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDocumentoReferencia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtDocumentoReferencia.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtDocumentoReferencia.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtDocumentoReferencia.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtDocumentoReferencia.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtDocumentoReferencia.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDocumentoReferencia.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtDocumentoReferencia.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtDocumentoReferencia.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtDocumentoReferencia.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtDocumentoReferencia.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtDocumentoReferencia.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDocumentoReferencia.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtDocumentoReferencia.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtDocumentoReferencia.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtDocumentoReferencia.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtDocumentoReferencia.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtDocumentoReferencia.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtDocumentoReferencia.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtDocumentoReferencia.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtDocumentoReferencia.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtDocumentoReferencia.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtDocumentoReferencia.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtDocumentoReferencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.txtDocumentoReferencia.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtDocumentoReferencia.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtDocumentoReferencia.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtDocumentoReferencia.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtDocumentoReferencia.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtDocumentoReferencia.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtDocumentoReferencia.Size = New System.Drawing.Size(300, 20)
        Me.txtDocumentoReferencia.TabIndex = 13
        Me.txtDocumentoReferencia.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl35
        '
        Me.LabelControl35.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl35.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl35.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl35.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl35.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl35.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl35.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl35.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl35.Location = New System.Drawing.Point(69, 131)
        Me.LabelControl35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(44, 15)
        Me.LabelControl35.TabIndex = 12
        Me.LabelControl35.Text = "Kardex :"
        Me.LabelControl35.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl34
        '
        Me.LabelControl34.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl34.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl34.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl34.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl34.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl34.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl34.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl34.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl34.Location = New System.Drawing.Point(66, 105)
        Me.LabelControl34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(48, 15)
        Me.LabelControl34.TabIndex = 11
        Me.LabelControl34.Text = "Entidad :"
        Me.LabelControl34.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'deVencimientoGarantia
        '
        Me.deVencimientoGarantia.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.deVencimientoGarantia.EditValue = Nothing
        Me.deVencimientoGarantia.Location = New System.Drawing.Point(117, 77)
        Me.deVencimientoGarantia.MenuManager = Me.BarManager1
        Me.deVencimientoGarantia.Name = "deVencimientoGarantia"
        Me.deVencimientoGarantia.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.deVencimientoGarantia.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.deVencimientoGarantia.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeaderHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeaderHighlight.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeaderHighlight.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHeaderHighlight.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHighlight.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHighlight.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHighlight.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHighlight.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceDropDownHighlight.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.AppearanceWeekNumber.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.AppearanceWeekNumber.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceWeekNumber.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.AppearanceWeekNumber.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.AppearanceWeekNumber.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.AppearanceWeekNumber.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        EditorButtonImageOptions1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        EditorButtonImageOptions1.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        EditorButtonImageOptions1.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        EditorButtonImageOptions1.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        EditorButtonImageOptions1.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        EditorButtonImageOptions1.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), EditorButtonImageOptions1, "", Nothing, Nothing, True)})
        Me.deVencimientoGarantia.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.deVencimientoGarantia.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.deVencimientoGarantia.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.deVencimientoGarantia.Properties.LookAndFeel.SkinName = "Black"
        Me.deVencimientoGarantia.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.deVencimientoGarantia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deVencimientoGarantia.Properties.LookAndFeel.UseWindowsXPTheme = True
        Me.deVencimientoGarantia.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.deVencimientoGarantia.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deVencimientoGarantia.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.Default
        Me.deVencimientoGarantia.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.deVencimientoGarantia.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.deVencimientoGarantia.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deVencimientoGarantia.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[Default]
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        EditorButtonImageOptions2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        EditorButtonImageOptions2.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        EditorButtonImageOptions2.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        EditorButtonImageOptions2.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        EditorButtonImageOptions2.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        EditorButtonImageOptions2.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), EditorButtonImageOptions2, "", Nothing, Nothing, True)})
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.SpinStyle = DevExpress.XtraEditors.Controls.SpinStyles.Vertical
        Me.deVencimientoGarantia.Properties.VistaTimeProperties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.deVencimientoGarantia.Properties.WeekNumberRule = DevExpress.XtraEditors.Controls.WeekNumberRule.Default
        Me.deVencimientoGarantia.Size = New System.Drawing.Size(100, 20)
        Me.deVencimientoGarantia.TabIndex = 10
        Me.deVencimientoGarantia.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'chkAprobado
        '
        Me.chkAprobado.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chkAprobado.EditValue = "N"
        Me.chkAprobado.Location = New System.Drawing.Point(507, 20)
        Me.chkAprobado.MenuManager = Me.BarManager1
        Me.chkAprobado.Name = "chkAprobado"
        Me.chkAprobado.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chkAprobado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkAprobado.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkAprobado.Properties.Appearance.Options.UseFont = True
        Me.chkAprobado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkAprobado.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkAprobado.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkAprobado.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkAprobado.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkAprobado.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkAprobado.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkAprobado.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkAprobado.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkAprobado.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkAprobado.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkAprobado.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkAprobado.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkAprobado.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkAprobado.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkAprobado.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkAprobado.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkAprobado.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkAprobado.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkAprobado.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkAprobado.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkAprobado.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkAprobado.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkAprobado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chkAprobado.Properties.Caption = "Aprobado"
        Me.chkAprobado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkAprobado.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.chkAprobado.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.chkAprobado.Properties.LookAndFeel.SkinName = "Black"
        Me.chkAprobado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.chkAprobado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkAprobado.Properties.Tag = ""
        Me.chkAprobado.Properties.ValueChecked = "S"
        Me.chkAprobado.Properties.ValueGrayed = "N"
        Me.chkAprobado.Properties.ValueUnchecked = "N"
        Me.chkAprobado.Size = New System.Drawing.Size(83, 22)
        Me.chkAprobado.TabIndex = 9
        Me.chkAprobado.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtKardex
        '
        Me.txtKardex.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtKardex.Location = New System.Drawing.Point(117, 129)
        Me.txtKardex.MenuManager = Me.BarManager1
        Me.txtKardex.Name = "txtKardex"
        Me.txtKardex.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtKardex.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtKardex.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtKardex.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtKardex.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtKardex.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtKardex.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtKardex.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtKardex.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtKardex.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtKardex.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtKardex.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtKardex.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtKardex.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtKardex.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtKardex.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtKardex.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtKardex.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtKardex.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtKardex.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtKardex.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtKardex.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtKardex.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtKardex.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtKardex.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtKardex.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtKardex.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.txtKardex.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtKardex.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtKardex.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtKardex.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtKardex.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtKardex.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtKardex.Size = New System.Drawing.Size(300, 20)
        Me.txtKardex.TabIndex = 8
        Me.txtKardex.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtEntidad
        '
        Me.txtEntidad.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtEntidad.Location = New System.Drawing.Point(117, 103)
        Me.txtEntidad.MenuManager = Me.BarManager1
        Me.txtEntidad.Name = "txtEntidad"
        Me.txtEntidad.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtEntidad.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtEntidad.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtEntidad.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtEntidad.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtEntidad.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtEntidad.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtEntidad.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtEntidad.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtEntidad.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtEntidad.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtEntidad.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtEntidad.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtEntidad.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtEntidad.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    End Sub
End Class
