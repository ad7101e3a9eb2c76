<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TranAcuerdoProveedor_add
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.cboProducto = New Mantenimientos.Win.UC_Buscador_Nuevo()
		Me.txtPrecio = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
		Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
		Me.Bar3 = New DevExpress.XtraBars.Bar()
		Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
		Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
		CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cboProducto
		'
		Me.cboProducto.Agregar = False
		Me.cboProducto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.cboProducto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.cboProducto.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.cboProducto.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.cboProducto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.cboProducto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.cboProducto.CargarTodo = True
		Me.cboProducto.Codigo = Nothing
		Me.cboProducto.Descripcion = Nothing
		Me.cboProducto.Editar = False
		Me.cboProducto.Filtro = Nothing
		Me.cboProducto.Flag_Masivo = False
		Me.cboProducto.Flag_Sede_Central = False
		Me.cboProducto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
		Me.cboProducto.Location = New System.Drawing.Point(74, 12)
		Me.cboProducto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.cboProducto.Modulo = TelviZo.BusinessEntities.General.eModulo.Tab_tiMantenimiento
		Me.cboProducto.Mostrar_Codigo = False
		Me.cboProducto.Name = "cboProducto"
		Me.cboProducto.Siguiente_Control = True
		Me.cboProducto.Size = New System.Drawing.Size(424, 22)
		Me.cboProducto.TabIndex = 0
		Me.cboProducto.Tabla = Nothing
		Me.cboProducto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Producto
		Me.cboProducto.VerRegistro = False
		'
		'txtPrecio
		'
		Me.txtPrecio.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
		Me.txtPrecio.Location = New System.Drawing.Point(74, 40)
		Me.txtPrecio.Name = "txtPrecio"
		Me.txtPrecio.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
		Me.txtPrecio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
		Me.txtPrecio.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.txtPrecio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.txtPrecio.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.txtPrecio.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.txtPrecio.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.txtPrecio.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.txtPrecio.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.txtPrecio.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.txtPrecio.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.txtPrecio.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.txtPrecio.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.txtPrecio.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.txtPrecio.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.txtPrecio.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.txtPrecio.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.txtPrecio.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.txtPrecio.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.txtPrecio.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.txtPrecio.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.txtPrecio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.txtPrecio.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.txtPrecio.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.txtPrecio.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.txtPrecio.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.txtPrecio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
		Me.txtPrecio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
		Me.txtPrecio.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
		Me.txtPrecio.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
		Me.txtPrecio.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.txtPrecio.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
		Me.txtPrecio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
		Me.txtPrecio.Size = New System.Drawing.Size(100, 20)
		Me.txtPrecio.TabIndex = 1
		Me.txtPrecio.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
		'
		'LabelControl1
		'
		Me.LabelControl1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
		Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.LabelControl1.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LabelControl1.Appearance.Options.UseFont = True
		Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.LabelControl1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.LabelControl1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
		Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
		Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
		Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
		Me.LabelControl1.Location = New System.Drawing.Point(13, 12)
		Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Size = New System.Drawing.Size(55, 15)
		Me.LabelControl1.TabIndex = 2
		Me.LabelControl1.Text = "Producto :"
		Me.LabelControl1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
		'
		'LabelControl2
		'
		Me.LabelControl2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
		Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.LabelControl2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LabelControl2.Appearance.Options.UseFont = True
		Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.LabelControl2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.LabelControl2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
		Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
		Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
		Me.LabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
		Me.LabelControl2.Location = New System.Drawing.Point(39, 43)
		Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.LabelControl2.Name = "LabelControl2"
		Me.LabelControl2.Size = New System.Drawing.Size(29, 15)
		Me.LabelControl2.TabIndex = 3
		Me.LabelControl2.Text = "P.U. :"
		Me.LabelControl2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
		'
		'BarManager1
		'
		Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
		Me.BarManager1.Controller = Me.BarAndDockingController1
		Me.BarManager1.DockControls.Add(Me.barDockControlTop)
		Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
		Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
		Me.BarManager1.DockControls.Add(Me.barDockControlRight)
		Me.BarManager1.Form = Me
		Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarLargeButtonItem1, Me.BarLargeButtonItem2})
		Me.BarManager1.MaxItemId = 2
		Me.BarManager1.MdiMenuMergeStyle = DevExpress.XtraBars.BarMdiMenuMergeStyle.Always
		Me.BarManager1.StatusBar = Me.Bar3
		'
		'Bar3
		'
		Me.Bar3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.Bar3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.Bar3.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.Bar3.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.Bar3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.Bar3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.Bar3.BarName = "Status bar"
		Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
		Me.Bar3.DockCol = 0
		Me.Bar3.DockRow = 0
		Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
		Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarLargeButtonItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarLargeButtonItem2, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
		Me.Bar3.OptionsBar.AllowQuickCustomization = False
		Me.Bar3.OptionsBar.BarState = DevExpress.XtraBars.BarState.Expanded
		Me.Bar3.OptionsBar.DrawDragBorder = False
		Me.Bar3.OptionsBar.MultiLine = True
		Me.Bar3.OptionsBar.UseWholeRow = True
		Me.Bar3.Text = "Status bar"
		'
		'BarLargeButtonItem1
		'
		Me.BarLargeButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.[Default]
		Me.BarLargeButtonItem1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarLargeButtonItem1.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarLargeButtonItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
		Me.BarLargeButtonItem1.Caption = "Agregar"
		Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
		Me.BarLargeButtonItem1.Id = 0
		Me.BarLargeButtonItem1.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.Default
		Me.BarLargeButtonItem1.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
		Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
		Me.BarLargeButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
		'
		'BarLargeButtonItem2
		'
		Me.BarLargeButtonItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
		Me.BarLargeButtonItem2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarLargeButtonItem2.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarLargeButtonItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
		Me.BarLargeButtonItem2.Caption = "Salir"
		Me.BarLargeButtonItem2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
		Me.BarLargeButtonItem2.Id = 1
		Me.BarLargeButtonItem2.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.Default
		Me.BarLargeButtonItem2.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
		Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
		Me.BarLargeButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
		'
		'BarAndDockingController1
		'
		Me.BarAndDockingController1.AppearancesBar.Bar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesBar.Dock.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesBar.MainMenu.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesBar.StatusBar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.ActiveTab.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HideContainer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Panel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Tabs.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.FormCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Item.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageCategory.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
		Me.BarAndDockingController1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
		Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
		Me.BarAndDockingController1.PropertiesBar.MenuAnimationType = DevExpress.XtraBars.AnimationType.[Default]
		'
		'barDockControlTop
		'
		Me.barDockControlTop.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.barDockControlTop.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.barDockControlTop.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.barDockControlTop.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.barDockControlTop.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.barDockControlTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
		Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
		Me.barDockControlTop.Size = New System.Drawing.Size(509, 0)
		'
		'barDockControlBottom
		'
		Me.barDockControlBottom.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.barDockControlBottom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.barDockControlBottom.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.barDockControlBottom.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.barDockControlBottom.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.barDockControlBottom.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.barDockControlBottom.Location = New System.Drawing.Point(0, 73)
		Me.barDockControlBottom.Size = New System.Drawing.Size(509, 34)
		'
		'barDockControlLeft
		'
		Me.barDockControlLeft.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.barDockControlLeft.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.barDockControlLeft.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.barDockControlLeft.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.barDockControlLeft.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.barDockControlLeft.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
		Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
		Me.barDockControlLeft.Size = New System.Drawing.Size(0, 73)
		'
		'barDockControlRight
		'
		Me.barDockControlRight.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.barDockControlRight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.barDockControlRight.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.barDockControlRight.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.barDockControlRight.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.barDockControlRight.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
		Me.barDockControlRight.Location = New System.Drawing.Point(509, 0)
		Me.barDockControlRight.Size = New System.Drawing.Size(0, 73)
		'
		'TranAcuerdoProveedor_add
		'
		Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
		Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
		Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
		Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
		Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(509, 107)
		Me.Controls.Add(Me.LabelControl2)
		Me.Controls.Add(Me.LabelControl1)
		Me.Controls.Add(Me.txtPrecio)
		Me.Controls.Add(Me.cboProducto)
		Me.Controls.Add(Me.barDockControlLeft)
		Me.Controls.Add(Me.barDockControlRight)
		Me.Controls.Add(Me.barDockControlBottom)
		Me.Controls.Add(Me.barDockControlTop)
		Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.Name = "TranAcuerdoProveedor_add"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Agregar Producto"
		CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents cboProducto As Mantenimientos.Win.UC_Buscador_Nuevo
	Friend WithEvents txtPrecio As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
	Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
	Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
	Friend WithEvents BarLargeButtonItem2 As DevExpress.XtraBars.BarLargeButtonItem
	Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
	Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
End Class
