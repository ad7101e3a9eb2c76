Partial Class IngresoProductos
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.barDockControlTop.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.barDockControlTop.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.barDockControlTop.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.barDockControlTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(950, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.barDockControlBottom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.barDockControlBottom.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.barDockControlBottom.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.barDockControlBottom.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.barDockControlBottom.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 656)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(950, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.barDockControlLeft.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.barDockControlLeft.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.barDockControlLeft.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.barDockControlLeft.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.barDockControlLeft.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 626)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.barDockControlRight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.barDockControlRight.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.barDockControlRight.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.barDockControlRight.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.barDockControlRight.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(950, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 626)
        '
        'DockManager1
        '
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.DockMode = DevExpress.XtraBars.Docking.Helpers.DockMode.VS2005
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DockPanel1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.DockPanel1.Appearance.Options.UseFont = True
        Me.DockPanel1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.DockPanel1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.DockPanel1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.DockPanel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.DockPanel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.DockVertical = DevExpress.Utils.DefaultBoolean.[Default]
        Me.DockPanel1.ID = New System.Guid("a8c8ccab-628b-4645-bfb7-202616357e00")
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
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(288, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.DockPanel1.Size = New System.Drawing.Size(288, 626)
        Me.DockPanel1.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Left
        Me.DockPanel1.Text = "Datos del Producto"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.busGeneral)
        Me.DockPanel1_Container.Controls.Add(Me.lbSubLinea)
        Me.DockPanel1_Container.Controls.Add(Me.peFoto)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl8)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl21)
        Me.DockPanel1_Container.Controls.Add(Me.lbModelo)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl6)
        Me.DockPanel1_Container.Controls.Add(Me.lbLinea)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl10)
        Me.DockPanel1_Container.Controls.Add(Me.lbTemporada)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl19)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl18)
        Me.DockPanel1_Container.Controls.Add(Me.lbProducto)
        Me.DockPanel1_Container.Controls.Add(Me.lbCategoria)
        Me.DockPanel1_Container.Controls.Add(Me.lbCodigo)
        Me.DockPanel1_Container.Controls.Add(Me.lbMarca)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl15)
        Me.DockPanel1_Container.Controls.Add(Me.lbDisenio)
        Me.DockPanel1_Container.Controls.Add(Me.lbGeneral)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl1)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl4)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl14)
        Me.DockPanel1_Container.Controls.Add(Me.lbColor)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl16)
        Me.DockPanel1_Container.Controls.Add(Me.lbUM)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 29)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(282, 594)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'busGeneral
        '
        Me.busGeneral.Agregar = False
        Me.busGeneral.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.busGeneral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.busGeneral.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.busGeneral.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.busGeneral.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.busGeneral.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.busGeneral.CargarTodo = False
        Me.busGeneral.Codigo = Nothing
        Me.busGeneral.Descripcion = Nothing
        Me.busGeneral.Editar = False
        Me.busGeneral.Filtro = Nothing
        Me.busGeneral.Flag_Masivo = False
        Me.busGeneral.Flag_Sede_Central = False
        Me.busGeneral.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.busGeneral.Location = New System.Drawing.Point(4, 563)
        Me.busGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.busGeneral.Modulo = TelviZo.BusinessEntities.General.eModulo.Facturacion
        Me.busGeneral.Mostrar_Codigo = False
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Siguiente_Control = True
        Me.busGeneral.Size = New System.Drawing.Size(273, 22)
        Me.busGeneral.TabIndex = 70
        Me.busGeneral.Tabla = Nothing
        Me.busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.GENERAL
        Me.busGeneral.VerRegistro = False
        '
        'lbSubLinea
        '
        Me.lbSubLinea.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbSubLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbSubLinea.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSubLinea.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbSubLinea.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSubLinea.Appearance.Options.UseFont = True
        Me.lbSubLinea.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.lbSubLinea.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbSubLinea.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbSubLinea.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.lbSubLinea.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbSubLinea.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbSubLinea.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbSubLinea.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbSubLinea.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbSubLinea.Location = New System.Drawing.Point(91, 512)
        Me.lbSubLinea.LookAndFeel.SkinName = "Money Twins"
        Me.lbSubLinea.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.lbSubLinea.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbSubLinea.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbSubLinea.Name = "lbSubLinea"
        Me.lbSubLinea.Size = New System.Drawing.Size(56, 15)
        Me.lbSubLinea.TabIndex = 69
        Me.lbSubLinea.Text = "Sub Linea"
        Me.lbSubLinea.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbSubLinea.Visible = False
        '
        'peFoto
        '
        Me.peFoto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.peFoto.Dock = System.Windows.Forms.DockStyle.Top
        Me.peFoto.Location = New System.Drawing.Point(0, 0)
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.peFoto.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.peFoto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.peFoto.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.peFoto.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.peFoto.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.peFoto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.peFoto.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.peFoto.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.peFoto.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.peFoto.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.peFoto.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.peFoto.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.peFoto.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.peFoto.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.peFoto.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.peFoto.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.peFoto.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.peFoto.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.peFoto.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.peFoto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.peFoto.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.peFoto.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.peFoto.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.peFoto.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.peFoto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.peFoto.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.peFoto.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.peFoto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.peFoto.Properties.PictureAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.peFoto.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.[Default]
        Me.peFoto.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.peFoto.Size = New System.Drawing.Size(282, 306)
        Me.peFoto.TabIndex = 25
        Me.peFoto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl8.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl8.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl8.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl8.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl8.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl8.Location = New System.Drawing.Point(32, 391)
        Me.LabelControl8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl8.TabIndex = 54
        Me.LabelControl8.Text = "Diseño :"
        Me.LabelControl8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl21.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl21.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl21.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl21.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl21.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl21.Location = New System.Drawing.Point(10, 511)
        Me.LabelControl21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl21.TabIndex = 68
        Me.LabelControl21.Text = "Sub Linea :"
        Me.LabelControl21.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbModelo
        '
        Me.lbModelo.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbModelo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbModelo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbModelo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbModelo.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbModelo.Appearance.Options.UseFont = True
        Me.lbModelo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.lbModelo.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbModelo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbModelo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.lbModelo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbModelo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbModelo.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbModelo.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbModelo.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbModelo.Location = New System.Drawing.Point(91, 432)
        Me.lbModelo.LookAndFeel.SkinName = "Money Twins"
        Me.lbModelo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.lbModelo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbModelo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbModelo.Name = "lbModelo"
        Me.lbModelo.Size = New System.Drawing.Size(41, 15)
        Me.lbModelo.TabIndex = 59
        Me.lbModelo.Text = "Modelo"
        Me.lbModelo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbModelo.Visible = False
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
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl6.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl6.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl6.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl6.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl6.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl6.Location = New System.Drawing.Point(41, 371)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl6.TabIndex = 52
        Me.LabelControl6.Text = "Color :"
        Me.LabelControl6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbLinea
        '
        Me.lbLinea.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbLinea.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLinea.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbLinea.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLinea.Appearance.Options.UseFont = True
        Me.lbLinea.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.lbLinea.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbLinea.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbLinea.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.lbLinea.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbLinea.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbLinea.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbLinea.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbLinea.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbLinea.Location = New System.Drawing.Point(91, 492)
        Me.lbLinea.LookAndFeel.SkinName = "Money Twins"
        Me.lbLinea.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.lbLinea.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbLinea.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbLinea.Name = "lbLinea"
        Me.lbLinea.Size = New System.Drawing.Size(31, 15)
        Me.lbLinea.TabIndex = 67
        Me.lbLinea.Text = "Linea"
        Me.lbLinea.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbLinea.Visible = False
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
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl10.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl10.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl10.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl10.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl10.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl10.Location = New System.Drawing.Point(36, 411)
        Me.LabelControl10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl10.TabIndex = 56
        Me.LabelControl10.Text = "Marca :"
        Me.LabelControl10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbTemporada
        '
        Me.lbTemporada.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbTemporada.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbTemporada.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTemporada.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbTemporada.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTemporada.Appearance.Options.UseFont = True
        Me.lbTemporada.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.lbTemporada.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbTemporada.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbTemporada.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.lbTemporada.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbTemporada.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbTemporada.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbTemporada.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbTemporada.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbTemporada.Location = New System.Drawing.Point(91, 452)
        Me.lbTemporada.LookAndFeel.SkinName = "Money Twins"
        Me.lbTemporada.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.lbTemporada.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbTemporada.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbTemporada.Name = "lbTemporada"
        Me.lbTemporada.Size = New System.Drawing.Size(65, 15)
        Me.lbTemporada.TabIndex = 61
        Me.lbTemporada.Text = "Temporada"
        Me.lbTemporada.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbTemporada.Visible = False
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
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl19.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl19.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl19.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl19.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl19.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl19.Location = New System.Drawing.Point(39, 491)
        Me.LabelControl19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl19.TabIndex = 66
        Me.LabelControl19.Text = "Linea :"
        Me.LabelControl19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl18.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl18.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl18.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl18.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl18.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl18.Location = New System.Drawing.Point(47, 351)
        Me.LabelControl18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl18.TabIndex = 62
        Me.LabelControl18.Text = "U.M. :"
        Me.LabelControl18.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbProducto
        '
        Me.lbProducto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbProducto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbProducto.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProducto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbProducto.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbProducto.Appearance.Options.UseFont = True
        Me.lbProducto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.lbProducto.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbProducto.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbProducto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.lbProducto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbProducto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbProducto.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbProducto.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbProducto.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbProducto.Location = New System.Drawing.Point(91, 332)
        Me.lbProducto.LookAndFeel.SkinName = "Money Twins"
        Me.lbProducto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.lbProducto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbProducto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbProducto.Name = "lbProducto"
        Me.lbProducto.Size = New System.Drawing.Size(52, 15)
        Me.lbProducto.TabIndex = 49
        Me.lbProducto.Text = "Producto"
        Me.lbProducto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbProducto.Visible = False
        '
        'lbCategoria
        '
        Me.lbCategoria.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbCategoria.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbCategoria.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCategoria.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbCategoria.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbCategoria.Appearance.Options.UseFont = True
        Me.lbCategoria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.lbCategoria.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbCategoria.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbCategoria.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.lbCategoria.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbCategoria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbCategoria.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbCategoria.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbCategoria.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbCategoria.Location = New System.Drawing.Point(91, 472)
        Me.lbCategoria.LookAndFeel.SkinName = "Money Twins"
        Me.lbCategoria.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.WindowsXP
        Me.lbCategoria.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbCategoria.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbCategoria.Name = "lbCategoria"
        Me.lbCategoria.Size = New System.Drawing.Size(55, 15)
        Me.lbCategoria.TabIndex = 65
        Me.lbCategoria.Text = "Categoria"
        Me.lbCategoria.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lbCategoria.Visible = False
        '
        'lbCodigo
        '
        Me.lbCodigo.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbCodigo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbCodigo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCodigo.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbCodigo.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbCodigo.Appearance.Options.UseFont = True
        Me.lbCodigo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.lbCodigo.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbCodigo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbCodigo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.lbCodigo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbCodigo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbCodigo.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
    End Sub

End Class
