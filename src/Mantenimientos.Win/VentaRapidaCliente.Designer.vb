<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VentaRapidaCliente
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VentaRapidaCliente))
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAceptar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lbGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.txtAuxiliar = New DevExpress.XtraEditors.TextEdit()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.txtAuxiliar_TouchPanel = New Mantenimientos.Win.UC_Letras()
        Me.txtNumero_TouchPanel = New Mantenimientos.Win.UC_Numeros()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAuxiliar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarLargeButtonItem3
        '
        Me.BarLargeButtonItem3.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Default
        Me.BarLargeButtonItem3.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarLargeButtonItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.BarLargeButtonItem3.Caption = "&Salir (ESC)"
        Me.BarLargeButtonItem3.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem3.Id = 2
        Me.BarLargeButtonItem3.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.Default
        Me.BarLargeButtonItem3.LargeGlyph = CType(resources.GetObject("BarLargeButtonItem3.LargeGlyph"), System.Drawing.Image)
        Me.BarLargeButtonItem3.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.BarLargeButtonItem3.Name = "BarLargeButtonItem3"
        Me.BarLargeButtonItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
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
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAceptar, Me.btnSalir, Me.BarLargeButtonItem1, Me.lbReferencia})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 44
        Me.BarManager1.MdiMenuMergeStyle = DevExpress.XtraBars.BarMdiMenuMergeStyle.Always
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Bar3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.Bar3.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.Bar3.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.Bar3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.Bar3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAceptar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.BarState = DevExpress.XtraBars.BarState.Expanded
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Default
        Me.btnAceptar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Appearance.Options.UseFont = True
        Me.btnAceptar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnAceptar.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnAceptar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.btnAceptar.Caption = "Aceptar [F5]"
        Me.btnAceptar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAceptar.Id = 0
        Me.btnAceptar.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.Default
        Me.btnAceptar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnAceptar.LargeGlyph = CType(resources.GetObject("btnAceptar.LargeGlyph"), System.Drawing.Image)
        Me.btnAceptar.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnSalir.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnSalir.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 1
        Me.btnSalir.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.Default
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'Bar1
        '
        Me.Bar1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Bar1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.Bar1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.Bar1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.Bar1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.Bar1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.All
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbReferencia, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.BarState = DevExpress.XtraBars.BarState.Expanded
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbReferencia
        '
        Me.lbReferencia.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbReferencia.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReferencia.Appearance.Options.UseFont = True
        Me.lbReferencia.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbReferencia.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbReferencia.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Content
        Me.lbReferencia.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.lbReferencia.Caption = "Cliente"
        Me.lbReferencia.Glyph = CType(resources.GetObject("lbReferencia.Glyph"), System.Drawing.Image)
        Me.lbReferencia.Id = 19
        Me.lbReferencia.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.Default
        Me.lbReferencia.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.lbReferencia.Name = "lbReferencia"
        Me.lbReferencia.TextAlignment = System.Drawing.StringAlignment.Far
        Me.lbReferencia.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesBar.Bar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.Bar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.Dock.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.MainMenu.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.StatusBar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.Menu.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuBar.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.MenuCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStrip.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesBar.SubMenu.SideStripNonRecent.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.ActiveTab.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.FloatFormCaptionActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HideContainer.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.HidePanelButtonActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.Panel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesDocking.Tabs.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.FormCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.FilterPanelCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.GroupCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Gallery.ItemDescription.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.Item.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.Item.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescription.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDescriptionDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.ItemDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageCategory.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageCategory.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.BarAndDockingController1.AppearancesRibbon.PageHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.MenuAnimationType = DevExpress.XtraBars.AnimationType.Default
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.barDockControlTop.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.barDockControlTop.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.barDockControlTop.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.barDockControlTop.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.barDockControlTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(500, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.barDockControlBottom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.barDockControlBottom.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.barDockControlBottom.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.barDockControlBottom.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.barDockControlBottom.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 132)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(500, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.barDockControlLeft.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.barDockControlLeft.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.barDockControlLeft.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.barDockControlLeft.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.barDockControlLeft.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 102)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.barDockControlRight.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.barDockControlRight.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.barDockControlRight.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.barDockControlRight.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.barDockControlRight.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(500, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 102)
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Default
        Me.BarLargeButtonItem1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarLargeButtonItem1.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.BarLargeButtonItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Default
        Me.BarLargeButtonItem1.Caption = "Borrar (F4)"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem1.Id = 5
        Me.BarLargeButtonItem1.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.Default
        Me.BarLargeButtonItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.BarLargeButtonItem1.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        Me.BarLargeButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.RepositoryItemRichTextEdit1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemRichTextEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemRichTextEdit1.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemRichTextEdit1.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemRichTextEdit1.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemRichTextEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.RepositoryItemRichTextEdit1.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemRichTextEdit1.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.RepositoryItemRichTextEdit1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Copy = DevExpress.XtraRichEdit.DocumentCapability.Default
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Cut = DevExpress.XtraRichEdit.DocumentCapability.Default
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Drag = DevExpress.XtraRichEdit.DocumentCapability.Default
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Drop = DevExpress.XtraRichEdit.DocumentCapability.Default
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.FontSource = DevExpress.XtraRichEdit.RichEditBaseValueSource.Auto
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.ForeColorSource = DevExpress.XtraRichEdit.RichEditBaseValueSource.Auto
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.Paste = DevExpress.XtraRichEdit.DocumentCapability.Default
        Me.RepositoryItemRichTextEdit1.OptionsBehavior.ShowPopupMenu = DevExpress.XtraRichEdit.DocumentCapability.Default
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.RepositoryItemMarqueeProgressBar1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemMarqueeProgressBar1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.RepositoryItemMarqueeProgressBar1.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.RepositoryItemMarqueeProgressBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.RepositoryItemMarqueeProgressBar1.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemMarqueeProgressBar1.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Default
        Me.RepositoryItemMarqueeProgressBar1.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Shape7Segment
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.cmdSalir.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cmdSalir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.cmdSalir.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.cmdSalir.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.cmdSalir.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.cmdSalir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.cmdSalir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.Default
        Me.cmdSalir.Location = New System.Drawing.Point(-17, 263)
        Me.cmdSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(8, 23)
        Me.cmdSalir.TabIndex = 90
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        Me.cmdSalir.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl2
        '
        Me.LabelControl2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.LabelControl2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.LabelControl2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.LabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.LabelControl2.Location = New System.Drawing.Point(17, 95)
        Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl2.TabIndex = 102
        Me.LabelControl2.Text = "Nº Doc. :"
        Me.LabelControl2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'lbGeneral
        '
        Me.lbGeneral.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.lbGeneral.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGeneral.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbGeneral.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbGeneral.Appearance.Options.UseFont = True
        Me.lbGeneral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.lbGeneral.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.lbGeneral.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.lbGeneral.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.lbGeneral.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lbGeneral.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.lbGeneral.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbGeneral.LineLocation = DevExpress.XtraEditors.LineLocation.Default
        Me.lbGeneral.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Default
        Me.lbGeneral.Location = New System.Drawing.Point(17, 53)
        Me.lbGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbGeneral.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Size = New System.Drawing.Size(57, 18)
        Me.lbGeneral.TabIndex = 101
        Me.lbGeneral.Text = "Cliente :"
        Me.lbGeneral.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtAuxiliar
        '
        Me.txtAuxiliar.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.txtAuxiliar.EditValue = ""
        Me.txtAuxiliar.EnterMoveNextControl = True
        Me.txtAuxiliar.Location = New System.Drawing.Point(81, 47)
        Me.txtAuxiliar.Name = "txtAuxiliar"
        Me.txtAuxiliar.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtAuxiliar.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.Default
        Me.txtAuxiliar.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuxiliar.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAuxiliar.Properties.Appearance.Options.UseFont = True
        Me.txtAuxiliar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtAuxiliar.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtAuxiliar.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtAuxiliar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtAuxiliar.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtAuxiliar.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAuxiliar.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtAuxiliar.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtAuxiliar.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtAuxiliar.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtAuxiliar.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtAuxiliar.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAuxiliar.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtAuxiliar.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtAuxiliar.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtAuxiliar.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtAuxiliar.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtAuxiliar.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAuxiliar.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtAuxiliar.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtAuxiliar.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtAuxiliar.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtAuxiliar.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtAuxiliar.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.txtAuxiliar.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAuxiliar.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtAuxiliar.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtAuxiliar.Properties.LookAndFeel.SkinName = "Black"
        Me.txtAuxiliar.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtAuxiliar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAuxiliar.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtAuxiliar.Properties.Mask.EditMask = "0000000"
        Me.txtAuxiliar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtAuxiliar.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAuxiliar.Properties.MaxLength = 120
        Me.txtAuxiliar.Size = New System.Drawing.Size(407, 28)
        Me.txtAuxiliar.TabIndex = 0
        Me.txtAuxiliar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtNumero
        '
        Me.txtNumero.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.txtNumero.EditValue = "000000000000000"
        Me.txtNumero.EnterMoveNextControl = True
        Me.txtNumero.Location = New System.Drawing.Point(81, 89)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtNumero.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.Default
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumero.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumero.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtNumero.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtNumero.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtNumero.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtNumero.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNumero.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtNumero.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtNumero.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtNumero.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtNumero.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtNumero.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNumero.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtNumero.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtNumero.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtNumero.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtNumero.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtNumero.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNumero.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.txtNumero.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtNumero.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtNumero.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtNumero.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtNumero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.txtNumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtNumero.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtNumero.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtNumero.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNumero.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtNumero.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumero.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtNumero.Properties.Mask.EditMask = "###############"
        Me.txtNumero.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumero.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNumero.Properties.MaxLength = 15
        Me.txtNumero.Size = New System.Drawing.Size(180, 28)
        Me.txtNumero.TabIndex = 2
        Me.txtNumero.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtAuxiliar_TouchPanel
        '
        Me.txtAuxiliar_TouchPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtAuxiliar_TouchPanel.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuxiliar_TouchPanel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAuxiliar_TouchPanel.Appearance.Options.UseBackColor = True
        Me.txtAuxiliar_TouchPanel.Appearance.Options.UseFont = True
        Me.txtAuxiliar_TouchPanel.Appearance.Options.UseTextOptions = True
        Me.txtAuxiliar_TouchPanel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAuxiliar_TouchPanel.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtAuxiliar_TouchPanel.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtAuxiliar_TouchPanel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtAuxiliar_TouchPanel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtAuxiliar_TouchPanel.EditValue = Nothing
        Me.txtAuxiliar_TouchPanel.Fuente = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuxiliar_TouchPanel.Largo = 120
        Me.txtAuxiliar_TouchPanel.Location = New System.Drawing.Point(81, 47)
        Me.txtAuxiliar_TouchPanel.LookAndFeel.SkinName = "Black"
        Me.txtAuxiliar_TouchPanel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtAuxiliar_TouchPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAuxiliar_TouchPanel.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.txtAuxiliar_TouchPanel.Name = "txtAuxiliar_TouchPanel"
        Me.txtAuxiliar_TouchPanel.Password = False
        Me.txtAuxiliar_TouchPanel.Size = New System.Drawing.Size(407, 28)
        Me.txtAuxiliar_TouchPanel.TabIndex = 1
        '
        'txtNumero_TouchPanel
        '
        Me.txtNumero_TouchPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtNumero_TouchPanel.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero_TouchPanel.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNumero_TouchPanel.Appearance.Options.UseBackColor = True
        Me.txtNumero_TouchPanel.Appearance.Options.UseFont = True
        Me.txtNumero_TouchPanel.Appearance.Options.UseTextOptions = True
        Me.txtNumero_TouchPanel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumero_TouchPanel.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.txtNumero_TouchPanel.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.txtNumero_TouchPanel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.txtNumero_TouchPanel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.txtNumero_TouchPanel.EditValue = 0.0!
        Me.txtNumero_TouchPanel.Fuente = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero_TouchPanel.Largo = 15
        Me.txtNumero_TouchPanel.Location = New System.Drawing.Point(81, 89)
        Me.txtNumero_TouchPanel.LookAndFeel.SkinName = "Black"
        Me.txtNumero_TouchPanel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtNumero_TouchPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumero_TouchPanel.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.txtNumero_TouchPanel.Mascara = "###############"
        Me.txtNumero_TouchPanel.Name = "txtNumero_TouchPanel"
        Me.txtNumero_TouchPanel.NroDecimal = False
        Me.txtNumero_TouchPanel.Size = New System.Drawing.Size(180, 28)
        Me.txtNumero_TouchPanel.TabIndex = 3
        '
        'Tran_VentaRapida_Cliente
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.Options.UseFont = True
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(500, 166)
        Me.Controls.Add(Me.txtNumero_TouchPanel)
        Me.Controls.Add(Me.txtAuxiliar_TouchPanel)
        Me.Controls.Add(Me.txtAuxiliar)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lbGeneral)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tran_VentaRapida_Cliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Referencia"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAuxiliar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarLargeButtonItem3 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnAceptar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbReferencia As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAuxiliar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAuxiliar_TouchPanel As Mantenimientos.Win.UC_Letras
    Friend WithEvents txtNumero_TouchPanel As Mantenimientos.Win.UC_Numeros
End Class
