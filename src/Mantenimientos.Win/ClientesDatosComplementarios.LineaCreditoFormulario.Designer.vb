Partial Class ClientesDatosComplementarios
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtEntidad.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtEntidad.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtEntidad.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtEntidad.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtEntidad.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtEntidad.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtEntidad.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtEntidad.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtEntidad.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtEntidad.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtEntidad.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtEntidad.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.txtEntidad.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtEntidad.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtEntidad.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtEntidad.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtEntidad.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtEntidad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtEntidad.Size = New System.Drawing.Size(300, 20)
        Me.txtEntidad.TabIndex = 7
        Me.txtEntidad.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtLineaCredito
        '
        Me.txtLineaCredito.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtLineaCredito.Location = New System.Drawing.Point(117, 51)
        Me.txtLineaCredito.MenuManager = Me.BarManager1
        Me.txtLineaCredito.Name = "txtLineaCredito"
        Me.txtLineaCredito.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtLineaCredito.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtLineaCredito.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLineaCredito.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtLineaCredito.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtLineaCredito.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtLineaCredito.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtLineaCredito.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtLineaCredito.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLineaCredito.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtLineaCredito.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtLineaCredito.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtLineaCredito.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtLineaCredito.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtLineaCredito.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLineaCredito.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtLineaCredito.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtLineaCredito.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtLineaCredito.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtLineaCredito.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtLineaCredito.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtLineaCredito.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtLineaCredito.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtLineaCredito.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtLineaCredito.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtLineaCredito.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtLineaCredito.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.txtLineaCredito.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtLineaCredito.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtLineaCredito.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtLineaCredito.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtLineaCredito.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtLineaCredito.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtLineaCredito.Size = New System.Drawing.Size(100, 20)
        Me.txtLineaCredito.TabIndex = 6
        Me.txtLineaCredito.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl33
        '
        Me.LabelControl33.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl33.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl33.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl33.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl33.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl33.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl33.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl33.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl33.Location = New System.Drawing.Point(9, 79)
        Me.LabelControl33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(105, 15)
        Me.LabelControl33.TabIndex = 5
        Me.LabelControl33.Text = "Vencim. garantias :"
        Me.LabelControl33.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl32
        '
        Me.LabelControl32.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl32.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl32.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl32.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl32.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl32.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl32.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl32.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl32.Location = New System.Drawing.Point(36, 53)
        Me.LabelControl32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(77, 15)
        Me.LabelControl32.TabIndex = 4
        Me.LabelControl32.Text = "Linea credito :"
        Me.LabelControl32.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl31
        '
        Me.LabelControl31.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl31.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl31.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl31.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl31.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl31.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl31.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl31.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl31.Location = New System.Drawing.Point(25, 183)
        Me.LabelControl31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(89, 15)
        Me.LabelControl31.TabIndex = 3
        Me.LabelControl31.Text = "Observaciones :"
        Me.LabelControl31.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl21
        '
        Me.LabelControl21.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl21.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl21.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl21.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl21.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl21.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl21.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl21.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl21.Location = New System.Drawing.Point(53, 24)
        Me.LabelControl21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl21.TabIndex = 2
        Me.LabelControl21.Text = "Garantias :"
        Me.LabelControl21.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cboGarantia
        '
        Me.cboGarantia.Agregar = False
        Me.cboGarantia.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboGarantia.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.cboGarantia.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.cboGarantia.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.cboGarantia.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.cboGarantia.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.cboGarantia.CargarTodo = True
        Me.cboGarantia.Codigo = Nothing
        Me.cboGarantia.Descripcion = Nothing
        Me.cboGarantia.Editar = False
        Me.cboGarantia.Filtro = Nothing
        Me.cboGarantia.Flag_Masivo = False
        Me.cboGarantia.Flag_Sede_Central = False
        Me.cboGarantia.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboGarantia.Location = New System.Drawing.Point(117, 22)
        Me.cboGarantia.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboGarantia.Modulo = TelviZo.BusinessEntities.General.eModulo.Clientes
        Me.cboGarantia.Mostrar_Codigo = False
        Me.cboGarantia.Name = "cboGarantia"
        Me.cboGarantia.Siguiente_Control = True
        Me.cboGarantia.Size = New System.Drawing.Size(300, 23)
        Me.cboGarantia.TabIndex = 1
        Me.cboGarantia.Tabla = Nothing
        Me.cboGarantia.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Garantias
        Me.cboGarantia.VerRegistro = False
        '
        'txtObservaciones
        '
        Me.txtObservaciones.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtObservaciones.Location = New System.Drawing.Point(117, 181)
        Me.txtObservaciones.MenuManager = Me.BarManager1
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtObservaciones.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtObservaciones.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtObservaciones.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtObservaciones.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtObservaciones.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtObservaciones.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtObservaciones.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtObservaciones.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtObservaciones.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtObservaciones.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtObservaciones.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtObservaciones.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtObservaciones.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtObservaciones.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtObservaciones.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtObservaciones.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtObservaciones.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtObservaciones.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtObservaciones.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtObservaciones.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtObservaciones.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtObservaciones.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtObservaciones.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtObservaciones.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtObservaciones.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtObservaciones.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.txtObservaciones.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtObservaciones.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtObservaciones.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtObservaciones.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtObservaciones.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservaciones.Size = New System.Drawing.Size(473, 121)
        Me.txtObservaciones.TabIndex = 0
        Me.txtObservaciones.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'AlertControl1
        '
        Me.AlertControl1.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.AlertControl1.AppearanceCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.AlertControl1.AppearanceCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.AlertControl1.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.AlertControl1.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.AlertControl1.AppearanceHotTrackedText.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.AlertControl1.AppearanceText.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceText.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.AlertControl1.AppearanceText.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.AlertControl1.AppearanceText.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.AlertControl1.AppearanceText.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.AlertControl1.AppearanceText.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.AlertControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        '
        'Appearance
        '
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        '
        'ClientesDatosComplementarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 406)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.Name = "ClientesDatosComplementarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datos Complementarios"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.rgTipoPersona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimerNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApellidoMaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApellidoPaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero_documento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.txtRepresentanteObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRepresentanteFechaNacimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRepresentanteFechaNacimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRepresentanteApellidoMaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRepresentanteApellidoPaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRepresentanteNombres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.txtLongitud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLatitud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNroRecorrido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDomingo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSabado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkViernes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJueves.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMiercoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMartes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLunes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepartamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.txtDocumentoReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVencimientoGarantia.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVencimientoGarantia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAprobado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKardex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineaCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
