Partial Class SalidaProductos
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.DockPanel1.Location = New System.Drawing.Point(0, 30)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockRight = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(286, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.DockPanel1.Size = New System.Drawing.Size(286, 626)
        Me.DockPanel1.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Left
        Me.DockPanel1.Text = "Datos del Producto"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.lbSubLinea)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl21)
        Me.DockPanel1_Container.Controls.Add(Me.busGeneral)
        Me.DockPanel1_Container.Controls.Add(Me.lbLinea)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl19)
        Me.DockPanel1_Container.Controls.Add(Me.lbCategoria)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl15)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl4)
        Me.DockPanel1_Container.Controls.Add(Me.lbUM)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl14)
        Me.DockPanel1_Container.Controls.Add(Me.lbDisenio)
        Me.DockPanel1_Container.Controls.Add(Me.lbCodigo)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl18)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl10)
        Me.DockPanel1_Container.Controls.Add(Me.lbModelo)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl8)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl6)
        Me.DockPanel1_Container.Controls.Add(Me.lbTemporada)
        Me.DockPanel1_Container.Controls.Add(Me.lbProducto)
        Me.DockPanel1_Container.Controls.Add(Me.lbMarca)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl1)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl16)
        Me.DockPanel1_Container.Controls.Add(Me.lbColor)
        Me.DockPanel1_Container.Controls.Add(Me.lbGeneral)
        Me.DockPanel1_Container.Controls.Add(Me.peFoto)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 29)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(280, 594)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'lbSubLinea
        '
        Me.lbSubLinea.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbSubLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbSubLinea.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSubLinea.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbSubLinea.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSubLinea.Appearance.Options.UseFont = True
        Me.lbSubLinea.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbSubLinea.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbSubLinea.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbSubLinea.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbSubLinea.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbSubLinea.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbSubLinea.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbSubLinea.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbSubLinea.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbSubLinea.Location = New System.Drawing.Point(94, 509)
        Me.lbSubLinea.LookAndFeel.SkinName = "Money Twins"
        Me.lbSubLinea.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbSubLinea.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbSubLinea.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbSubLinea.Name = "lbSubLinea"
        Me.lbSubLinea.Size = New System.Drawing.Size(56, 15)
        Me.lbSubLinea.TabIndex = 94
        Me.lbSubLinea.Text = "Sub Linea"
        Me.lbSubLinea.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbSubLinea.Visible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl21.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl21.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl21.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl21.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl21.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl21.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl21.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl21.Location = New System.Drawing.Point(13, 508)
        Me.LabelControl21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl21.TabIndex = 93
        Me.LabelControl21.Text = "Sub Linea :"
        Me.LabelControl21.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'busGeneral
        '
        Me.busGeneral.Agregar = False
        Me.busGeneral.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.busGeneral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.busGeneral.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.busGeneral.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.busGeneral.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.busGeneral.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.busGeneral.CargarTodo = False
        Me.busGeneral.Codigo = Nothing
        Me.busGeneral.Descripcion = Nothing
        Me.busGeneral.Editar = False
        Me.busGeneral.Filtro = Nothing
        Me.busGeneral.Flag_Masivo = False
        Me.busGeneral.Flag_Sede_Central = False
        Me.busGeneral.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.busGeneral.Location = New System.Drawing.Point(4, 569)
        Me.busGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.busGeneral.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
        Me.busGeneral.Mostrar_Codigo = False
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Siguiente_Control = True
        Me.busGeneral.Size = New System.Drawing.Size(273, 22)
        Me.busGeneral.TabIndex = 148
        Me.busGeneral.Tabla = Nothing
        Me.busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Producto
        Me.busGeneral.VerRegistro = False
        '
        'lbLinea
        '
        Me.lbLinea.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbLinea.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLinea.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbLinea.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLinea.Appearance.Options.UseFont = True
        Me.lbLinea.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbLinea.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbLinea.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbLinea.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbLinea.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbLinea.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbLinea.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbLinea.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbLinea.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbLinea.Location = New System.Drawing.Point(94, 489)
        Me.lbLinea.LookAndFeel.SkinName = "Money Twins"
        Me.lbLinea.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbLinea.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbLinea.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbLinea.Name = "lbLinea"
        Me.lbLinea.Size = New System.Drawing.Size(31, 15)
        Me.lbLinea.TabIndex = 92
        Me.lbLinea.Text = "Linea"
        Me.lbLinea.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbLinea.Visible = False
        '
        'LabelControl19
        '
        Me.LabelControl19.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl19.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl19.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl19.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl19.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl19.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl19.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl19.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl19.Location = New System.Drawing.Point(42, 488)
        Me.LabelControl19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl19.TabIndex = 91
        Me.LabelControl19.Text = "Linea :"
        Me.LabelControl19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbCategoria
        '
        Me.lbCategoria.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbCategoria.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbCategoria.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCategoria.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbCategoria.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbCategoria.Appearance.Options.UseFont = True
        Me.lbCategoria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbCategoria.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbCategoria.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbCategoria.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbCategoria.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbCategoria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbCategoria.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbCategoria.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbCategoria.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbCategoria.Location = New System.Drawing.Point(94, 469)
        Me.lbCategoria.LookAndFeel.SkinName = "Money Twins"
        Me.lbCategoria.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbCategoria.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbCategoria.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbCategoria.Name = "lbCategoria"
        Me.lbCategoria.Size = New System.Drawing.Size(55, 15)
        Me.lbCategoria.TabIndex = 90
        Me.lbCategoria.Text = "Categoria"
        Me.lbCategoria.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbCategoria.Visible = False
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
        Me.LabelControl15.Location = New System.Drawing.Point(16, 468)
        Me.LabelControl15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl15.TabIndex = 89
        Me.LabelControl15.Text = "Categoria :"
        Me.LabelControl15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.LabelControl4.Location = New System.Drawing.Point(33, 308)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl4.TabIndex = 75
        Me.LabelControl4.Text = "Codigo :"
        Me.LabelControl4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.lbUM.Location = New System.Drawing.Point(94, 349)
        Me.lbUM.LookAndFeel.SkinName = "Money Twins"
        Me.lbUM.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbUM.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbUM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbUM.Name = "lbUM"
        Me.lbUM.Size = New System.Drawing.Size(24, 15)
        Me.lbUM.TabIndex = 88
        Me.lbUM.Text = "U.M."
        Me.lbUM.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbUM.Visible = False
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
        Me.LabelControl14.Location = New System.Drawing.Point(31, 428)
        Me.LabelControl14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl14.TabIndex = 83
        Me.LabelControl14.Text = "Modelo :"
        Me.LabelControl14.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.lbDisenio.Location = New System.Drawing.Point(94, 389)
        Me.lbDisenio.LookAndFeel.SkinName = "Money Twins"
        Me.lbDisenio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbDisenio.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbDisenio.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbDisenio.Name = "lbDisenio"
        Me.lbDisenio.Size = New System.Drawing.Size(39, 15)
        Me.lbDisenio.TabIndex = 80
        Me.lbDisenio.Text = "Diseño"
        Me.lbDisenio.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbDisenio.Visible = False
        '
        'lbCodigo
        '
        Me.lbCodigo.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbCodigo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbCodigo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCodigo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbCodigo.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbCodigo.Appearance.Options.UseFont = True
        Me.lbCodigo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbCodigo.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbCodigo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbCodigo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbCodigo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbCodigo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbCodigo.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbCodigo.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbCodigo.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbCodigo.Location = New System.Drawing.Point(94, 309)
        Me.lbCodigo.LookAndFeel.SkinName = "Money Twins"
        Me.lbCodigo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbCodigo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbCodigo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbCodigo.Name = "lbCodigo"
        Me.lbCodigo.Size = New System.Drawing.Size(39, 15)
        Me.lbCodigo.TabIndex = 8
        Me.lbCodigo.Text = "Codigo"
        Me.lbCodigo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbCodigo.Visible = False
        '
        'LabelControl18
        '
        Me.LabelControl18.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl18.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl18.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl18.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl18.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl18.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl18.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl18.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl18.Location = New System.Drawing.Point(50, 348)
        Me.LabelControl18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl18.TabIndex = 87
        Me.LabelControl18.Text = "U.M. :"
        Me.LabelControl18.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl10
        '
        Me.LabelControl10.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl10.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl10.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl10.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl10.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl10.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl10.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl10.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl10.Location = New System.Drawing.Point(39, 408)
        Me.LabelControl10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl10.TabIndex = 81
        Me.LabelControl10.Text = "Marca :"
        Me.LabelControl10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbModelo
        '
        Me.lbModelo.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbModelo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbModelo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbModelo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbModelo.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbModelo.Appearance.Options.UseFont = True
        Me.lbModelo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbModelo.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbModelo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbModelo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbModelo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbModelo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbModelo.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbModelo.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbModelo.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbModelo.Location = New System.Drawing.Point(94, 429)
        Me.lbModelo.LookAndFeel.SkinName = "Money Twins"
        Me.lbModelo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbModelo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbModelo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbModelo.Name = "lbModelo"
        Me.lbModelo.Size = New System.Drawing.Size(41, 15)
        Me.lbModelo.TabIndex = 84
        Me.lbModelo.Text = "Modelo"
        Me.lbModelo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbModelo.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl8.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl8.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl8.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl8.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl8.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl8.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl8.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl8.Location = New System.Drawing.Point(35, 388)
        Me.LabelControl8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl8.TabIndex = 79
        Me.LabelControl8.Text = "Diseño :"
        Me.LabelControl8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl6
        '
        Me.LabelControl6.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl6.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl6.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl6.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl6.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl6.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl6.Location = New System.Drawing.Point(44, 368)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl6.TabIndex = 77
        Me.LabelControl6.Text = "Color :"
        Me.LabelControl6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbTemporada
        '
        Me.lbTemporada.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbTemporada.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbTemporada.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTemporada.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbTemporada.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTemporada.Appearance.Options.UseFont = True
        Me.lbTemporada.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbTemporada.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbTemporada.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbTemporada.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbTemporada.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbTemporada.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbTemporada.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbTemporada.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbTemporada.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbTemporada.Location = New System.Drawing.Point(94, 449)
        Me.lbTemporada.LookAndFeel.SkinName = "Money Twins"
        Me.lbTemporada.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    End Sub

End Class
