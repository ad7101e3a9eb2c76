Partial Class Man_Documento_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.chAlmacen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chAlmacen.Properties.Caption = "Documento de Almacen"
        Me.chAlmacen.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chAlmacen.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chAlmacen.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.chAlmacen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chAlmacen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chAlmacen.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chAlmacen.Properties.ValueChecked = "S"
        Me.chAlmacen.Properties.ValueUnchecked = "N"
        Me.chAlmacen.Size = New System.Drawing.Size(209, 22)
        Me.chAlmacen.TabIndex = 5
        Me.chAlmacen.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chVenta
        '
        Me.chVenta.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chVenta.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chVenta, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chVenta.Location = New System.Drawing.Point(93, 219)
        Me.chVenta.Name = "chVenta"
        Me.chVenta.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chVenta.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chVenta.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chVenta.Properties.Appearance.Options.UseFont = True
        Me.chVenta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chVenta.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chVenta.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chVenta.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chVenta.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chVenta.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chVenta.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chVenta.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chVenta.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chVenta.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chVenta.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chVenta.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chVenta.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chVenta.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chVenta.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chVenta.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chVenta.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chVenta.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chVenta.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chVenta.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chVenta.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chVenta.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chVenta.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chVenta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chVenta.Properties.Caption = "Registro de Ventas"
        Me.chVenta.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chVenta.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chVenta.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chVenta.Properties.LookAndFeel.SkinName = "Black"
        Me.chVenta.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chVenta.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chVenta.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chVenta.Properties.ValueChecked = "S"
        Me.chVenta.Properties.ValueUnchecked = "N"
        Me.chVenta.Size = New System.Drawing.Size(209, 22)
        Me.chVenta.TabIndex = 6
        Me.chVenta.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chNotaCredito
        '
        Me.chNotaCredito.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chNotaCredito.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chNotaCredito, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chNotaCredito.Location = New System.Drawing.Point(93, 247)
        Me.chNotaCredito.Name = "chNotaCredito"
        Me.chNotaCredito.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chNotaCredito.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chNotaCredito.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chNotaCredito.Properties.Appearance.Options.UseFont = True
        Me.chNotaCredito.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chNotaCredito.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chNotaCredito.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chNotaCredito.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chNotaCredito.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chNotaCredito.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chNotaCredito.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chNotaCredito.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chNotaCredito.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chNotaCredito.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chNotaCredito.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chNotaCredito.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chNotaCredito.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chNotaCredito.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chNotaCredito.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chNotaCredito.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chNotaCredito.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chNotaCredito.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chNotaCredito.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chNotaCredito.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chNotaCredito.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chNotaCredito.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chNotaCredito.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chNotaCredito.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chNotaCredito.Properties.Caption = "Nota de Credito"
        Me.chNotaCredito.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chNotaCredito.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chNotaCredito.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chNotaCredito.Properties.LookAndFeel.SkinName = "Black"
        Me.chNotaCredito.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chNotaCredito.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chNotaCredito.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chNotaCredito.Properties.ValueChecked = "S"
        Me.chNotaCredito.Properties.ValueUnchecked = "N"
        Me.chNotaCredito.Size = New System.Drawing.Size(209, 22)
        Me.chNotaCredito.TabIndex = 8
        Me.chNotaCredito.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chRPH
        '
        Me.chRPH.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chRPH.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chRPH, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chRPH.Location = New System.Drawing.Point(93, 275)
        Me.chRPH.Name = "chRPH"
        Me.chRPH.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chRPH.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chRPH.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chRPH.Properties.Appearance.Options.UseFont = True
        Me.chRPH.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chRPH.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chRPH.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chRPH.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chRPH.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chRPH.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chRPH.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chRPH.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chRPH.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chRPH.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chRPH.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chRPH.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chRPH.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chRPH.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chRPH.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chRPH.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chRPH.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chRPH.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chRPH.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chRPH.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chRPH.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chRPH.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chRPH.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chRPH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chRPH.Properties.Caption = "Recibo de Honorarios"
        Me.chRPH.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chRPH.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chRPH.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chRPH.Properties.LookAndFeel.SkinName = "Black"
        Me.chRPH.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chRPH.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chRPH.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chRPH.Properties.ValueChecked = "S"
        Me.chRPH.Properties.ValueUnchecked = "N"
        Me.chRPH.Size = New System.Drawing.Size(209, 22)
        Me.chRPH.TabIndex = 9
        Me.chRPH.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chOS
        '
        Me.chOS.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chOS.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chOS, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chOS.Location = New System.Drawing.Point(316, 191)
        Me.chOS.Name = "chOS"
        Me.chOS.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chOS.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chOS.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chOS.Properties.Appearance.Options.UseFont = True
        Me.chOS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chOS.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chOS.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chOS.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chOS.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chOS.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chOS.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chOS.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chOS.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chOS.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chOS.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chOS.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chOS.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chOS.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chOS.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chOS.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chOS.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chOS.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chOS.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chOS.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chOS.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chOS.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chOS.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chOS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chOS.Properties.Caption = "Orden de Servicio"
        Me.chOS.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chOS.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chOS.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chOS.Properties.LookAndFeel.SkinName = "Black"
        Me.chOS.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chOS.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chOS.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chOS.Properties.ValueChecked = "S"
        Me.chOS.Properties.ValueUnchecked = "N"
        Me.chOS.Size = New System.Drawing.Size(209, 22)
        Me.chOS.TabIndex = 18
        Me.chOS.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chPOS
        '
        Me.chPOS.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chPOS.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chPOS, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chPOS.Location = New System.Drawing.Point(316, 219)
        Me.chPOS.Name = "chPOS"
        Me.chPOS.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chPOS.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chPOS.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPOS.Properties.Appearance.Options.UseFont = True
        Me.chPOS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPOS.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPOS.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPOS.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPOS.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPOS.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPOS.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPOS.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPOS.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPOS.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPOS.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPOS.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPOS.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPOS.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPOS.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPOS.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPOS.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPOS.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPOS.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPOS.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPOS.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPOS.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPOS.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPOS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chPOS.Properties.Caption = "Ticket de Punto de Venta"
        Me.chPOS.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chPOS.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chPOS.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chPOS.Properties.LookAndFeel.SkinName = "Black"
        Me.chPOS.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chPOS.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chPOS.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chPOS.Properties.ValueChecked = "S"
        Me.chPOS.Properties.ValueUnchecked = "N"
        Me.chPOS.Size = New System.Drawing.Size(209, 22)
        Me.chPOS.TabIndex = 19
        Me.chPOS.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chCotizacion
        '
        Me.chCotizacion.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chCotizacion.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chCotizacion, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chCotizacion.Location = New System.Drawing.Point(93, 303)
        Me.chCotizacion.Name = "chCotizacion"
        Me.chCotizacion.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chCotizacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chCotizacion.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chCotizacion.Properties.Appearance.Options.UseFont = True
        Me.chCotizacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chCotizacion.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chCotizacion.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chCotizacion.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chCotizacion.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chCotizacion.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chCotizacion.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chCotizacion.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chCotizacion.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chCotizacion.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chCotizacion.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chCotizacion.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chCotizacion.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chCotizacion.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chCotizacion.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chCotizacion.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chCotizacion.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chCotizacion.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chCotizacion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chCotizacion.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chCotizacion.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chCotizacion.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chCotizacion.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chCotizacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chCotizacion.Properties.Caption = "Cotizacion"
        Me.chCotizacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chCotizacion.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chCotizacion.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chCotizacion.Properties.LookAndFeel.SkinName = "Black"
        Me.chCotizacion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chCotizacion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chCotizacion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chCotizacion.Properties.ValueChecked = "S"
        Me.chCotizacion.Properties.ValueUnchecked = "N"
        Me.chCotizacion.Size = New System.Drawing.Size(209, 22)
        Me.chCotizacion.TabIndex = 10
        Me.chCotizacion.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chPercepcion
        '
        Me.chPercepcion.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chPercepcion.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chPercepcion, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chPercepcion.Location = New System.Drawing.Point(93, 331)
        Me.chPercepcion.Name = "chPercepcion"
        Me.chPercepcion.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chPercepcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chPercepcion.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPercepcion.Properties.Appearance.Options.UseFont = True
        Me.chPercepcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPercepcion.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPercepcion.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPercepcion.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPercepcion.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPercepcion.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPercepcion.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPercepcion.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPercepcion.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPercepcion.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPercepcion.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPercepcion.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPercepcion.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPercepcion.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPercepcion.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPercepcion.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPercepcion.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPercepcion.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPercepcion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPercepcion.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPercepcion.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPercepcion.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPercepcion.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPercepcion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chPercepcion.Properties.Caption = "Comprobante de Percepcion"
        Me.chPercepcion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chPercepcion.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chPercepcion.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chPercepcion.Properties.LookAndFeel.SkinName = "Black"
        Me.chPercepcion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chPercepcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chPercepcion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chPercepcion.Properties.ValueChecked = "S"
        Me.chPercepcion.Properties.ValueUnchecked = "N"
        Me.chPercepcion.Size = New System.Drawing.Size(209, 22)
        Me.chPercepcion.TabIndex = 11
        Me.chPercepcion.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chPagoAdelantado
        '
        Me.chPagoAdelantado.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chPagoAdelantado.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chPagoAdelantado, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chPagoAdelantado.Location = New System.Drawing.Point(316, 135)
        Me.chPagoAdelantado.Name = "chPagoAdelantado"
        Me.chPagoAdelantado.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chPagoAdelantado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chPagoAdelantado.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPagoAdelantado.Properties.Appearance.Options.UseFont = True
        Me.chPagoAdelantado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPagoAdelantado.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPagoAdelantado.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPagoAdelantado.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPagoAdelantado.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPagoAdelantado.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPagoAdelantado.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPagoAdelantado.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPagoAdelantado.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPagoAdelantado.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPagoAdelantado.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPagoAdelantado.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPagoAdelantado.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPagoAdelantado.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPagoAdelantado.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPagoAdelantado.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPagoAdelantado.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPagoAdelantado.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chPagoAdelantado.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chPagoAdelantado.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chPagoAdelantado.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chPagoAdelantado.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chPagoAdelantado.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chPagoAdelantado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chPagoAdelantado.Properties.Caption = "Pago Adelantado"
        Me.chPagoAdelantado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chPagoAdelantado.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chPagoAdelantado.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chPagoAdelantado.Properties.LookAndFeel.SkinName = "Black"
        Me.chPagoAdelantado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chPagoAdelantado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chPagoAdelantado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chPagoAdelantado.Properties.ValueChecked = "S"
        Me.chPagoAdelantado.Properties.ValueUnchecked = "N"
        Me.chPagoAdelantado.Size = New System.Drawing.Size(209, 22)
        Me.chPagoAdelantado.TabIndex = 14
        Me.chPagoAdelantado.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'chOPago
        '
        Me.chOPago.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chOPago.EditValue = "N"
        Me.DxValidationProvider1.SetIconAlignment(Me.chOPago, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chOPago.Location = New System.Drawing.Point(316, 163)
        Me.chOPago.Name = "chOPago"
        Me.chOPago.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chOPago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chOPago.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chOPago.Properties.Appearance.Options.UseFont = True
        Me.chOPago.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chOPago.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chOPago.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chOPago.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chOPago.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chOPago.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chOPago.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chOPago.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chOPago.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chOPago.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chOPago.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chOPago.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    End Sub

End Class
