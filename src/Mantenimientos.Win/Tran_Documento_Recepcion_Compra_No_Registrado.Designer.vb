Partial Class Tran_Documento_Recepcion_Compra_No_Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Documento_Recepcion_Compra_No_Registrado))
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.busCentroCostos = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbCC = New DevExpress.XtraEditors.LabelControl()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.lbGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.rgDebeHaber = New DevExpress.XtraEditors.RadioGroup()
        Me.cbTipoCalculo = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNoAfecto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidad = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPU = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgDebeHaber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoCalculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoAfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImpuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnGrabar})
        Me.BarManager1.MaxItemId = 53
        Me.BarManager1.MdiMenuMergeStyle = DevExpress.XtraBars.BarMdiMenuMergeStyle.Always
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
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
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.[Bottom]
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.[Bottom]
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.BarState = DevExpress.XtraBars.BarState.Expanded
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnGrabar.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnGrabar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.[Default]
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSalir.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSalir.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.[Default]
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.[Default]
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.MergeType = DevExpress.XtraBars.BarMenuMerge.Add
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(504, 0)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 211)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(504, 34)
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
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 211)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(504, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 211)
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
        Me.RepositoryItemRichTextEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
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
        Me.RepositoryItemMarqueeProgressBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.RepositoryItemMarqueeProgressBar1.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemMarqueeProgressBar1.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        Me.RepositoryItemMarqueeProgressBar1.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.[Default]
        Me.RepositoryItemMarqueeProgressBar1.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Horizontal
        Me.RepositoryItemMarqueeProgressBar1.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style7
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cmdSalir.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cmdSalir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cmdSalir.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cmdSalir.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cmdSalir.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cmdSalir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cmdSalir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.cmdSalir.Location = New System.Drawing.Point(-136, 249)
        Me.cmdSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        Me.cmdSalir.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'AlertControl1
        '
        Me.AlertControl1.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.AlertControl1.AppearanceCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.AlertControl1.AppearanceCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.AlertControl1.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.AlertControl1.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.AlertControl1.AppearanceHotTrackedText.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AlertControl1.AppearanceText.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.AlertControl1.AppearanceText.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.AlertControl1.AppearanceText.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.AlertControl1.AppearanceText.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.AlertControl1.AppearanceText.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.AlertControl1.AppearanceText.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'busCentroCostos
        '
        Me.busCentroCostos.Agregar = False
        Me.busCentroCostos.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.busCentroCostos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.busCentroCostos.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.busCentroCostos.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.busCentroCostos.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.busCentroCostos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.busCentroCostos.CargarTodo = True
        Me.busCentroCostos.Codigo = Nothing
        Me.busCentroCostos.Descripcion = Nothing
        Me.busCentroCostos.Editar = False
        Me.busCentroCostos.Enabled = False
        Me.busCentroCostos.Filtro = Nothing
        Me.busCentroCostos.Flag_Masivo = False
        Me.busCentroCostos.Flag_Sede_Central = False
        Me.busCentroCostos.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busCentroCostos.Location = New System.Drawing.Point(94, 64)
        Me.busCentroCostos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.busCentroCostos.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.busCentroCostos.Mostrar_Codigo = True
        Me.busCentroCostos.Name = "busCentroCostos"
        Me.busCentroCostos.Siguiente_Control = True
        Me.busCentroCostos.Size = New System.Drawing.Size(400, 22)
        Me.busCentroCostos.TabIndex = 2
        Me.busCentroCostos.Tabla = Nothing
        Me.busCentroCostos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Centro_Costos
        Me.busCentroCostos.VerRegistro = False
        '
        'lbCC
        '
        Me.lbCC.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbCC.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCC.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbCC.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbCC.Appearance.Options.UseFont = True
        Me.lbCC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lbCC.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbCC.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbCC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbCC.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbCC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lbCC.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbCC.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbCC.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbCC.Location = New System.Drawing.Point(21, 67)
        Me.lbCC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbCC.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbCC.Name = "lbCC"
        Me.lbCC.Size = New System.Drawing.Size(66, 16)
        Me.lbCC.TabIndex = 5
        Me.lbCC.Text = "C. Costos :"
        Me.lbCC.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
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
        Me.busGeneral.CargarTodo = True
        Me.busGeneral.Codigo = Nothing
        Me.busGeneral.Descripcion = Nothing
        Me.busGeneral.Editar = False
        Me.busGeneral.Filtro = Nothing
        Me.busGeneral.Flag_Masivo = False
        Me.busGeneral.Flag_Sede_Central = False
        Me.busGeneral.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busGeneral.Location = New System.Drawing.Point(94, 8)
        Me.busGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.busGeneral.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.busGeneral.Mostrar_Codigo = True
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Siguiente_Control = True
        Me.busGeneral.Size = New System.Drawing.Size(400, 22)
        Me.busGeneral.TabIndex = 0
        Me.busGeneral.Tabla = Nothing
        Me.busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cuenta_Contable
        Me.busGeneral.VerRegistro = False
        '
        'txtImporte
        '
        Me.txtImporte.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtImporte.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtImporte.EnterMoveNextControl = True
        Me.txtImporte.Location = New System.Drawing.Point(94, 120)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtImporte.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtImporte.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporte.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImporte.Properties.Appearance.Options.UseFont = True
        Me.txtImporte.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporte.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporte.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImporte.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImporte.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImporte.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImporte.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImporte.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtImporte.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImporte.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtImporte.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtImporte.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImporte.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImporte.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImporte.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImporte.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImporte.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImporte.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImporte.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImporte.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImporte.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImporte.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImporte.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtImporte.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporte.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImporte.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtImporte.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtImporte.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtImporte.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporte.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImporte.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImporte.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImporte.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImporte.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtImporte.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporte.Properties.DisplayFormat.FormatString = "n"
        Me.txtImporte.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporte.Properties.EditFormat.FormatString = "n"
        Me.txtImporte.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporte.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtImporte.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtImporte.Properties.LookAndFeel.SkinName = "Black"
        Me.txtImporte.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtImporte.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtImporte.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtImporte.Properties.Mask.EditMask = "n"
        Me.txtImporte.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporte.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImporte.Properties.MaxLength = 20
        Me.txtImporte.Size = New System.Drawing.Size(100, 22)
        Me.txtImporte.TabIndex = 5
        Me.txtImporte.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl6
        '
        Me.LabelControl6.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl6.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl6.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl6.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl6.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl6.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl6.Location = New System.Drawing.Point(28, 123)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl6.TabIndex = 177
        Me.LabelControl6.Text = "SubTotal :"
        Me.LabelControl6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtGlosa
        '
        Me.txtGlosa.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtGlosa.EditValue = ""
        Me.txtGlosa.EnterMoveNextControl = True
        Me.txtGlosa.Location = New System.Drawing.Point(94, 36)
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtGlosa.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtGlosa.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGlosa.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtGlosa.Properties.Appearance.Options.UseFont = True
        Me.txtGlosa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGlosa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGlosa.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtGlosa.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtGlosa.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtGlosa.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtGlosa.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtGlosa.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtGlosa.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtGlosa.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtGlosa.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtGlosa.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtGlosa.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtGlosa.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtGlosa.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtGlosa.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtGlosa.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtGlosa.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtGlosa.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtGlosa.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtGlosa.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtGlosa.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtGlosa.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtGlosa.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtGlosa.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtGlosa.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtGlosa.Properties.LookAndFeel.SkinName = "Black"
        Me.txtGlosa.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtGlosa.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGlosa.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtGlosa.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtGlosa.Properties.MaxLength = 255
        Me.txtGlosa.Size = New System.Drawing.Size(400, 22)
        Me.txtGlosa.TabIndex = 1
        Me.txtGlosa.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lbGeneral
        '
        Me.lbGeneral.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lbGeneral.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGeneral.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lbGeneral.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbGeneral.Appearance.Options.UseFont = True
        Me.lbGeneral.Appearance.Options.UseTextOptions = True
        Me.lbGeneral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbGeneral.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lbGeneral.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lbGeneral.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lbGeneral.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lbGeneral.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbGeneral.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lbGeneral.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lbGeneral.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lbGeneral.Location = New System.Drawing.Point(13, 10)
        Me.lbGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lbGeneral.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Size = New System.Drawing.Size(74, 16)
        Me.lbGeneral.TabIndex = 130
        Me.lbGeneral.Text = "Partida :"
        Me.lbGeneral.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl5
        '
        Me.LabelControl5.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl5.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl5.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl5.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl5.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl5.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl5.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl5.Location = New System.Drawing.Point(45, 39)
        Me.LabelControl5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Glosa :"
        Me.LabelControl5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'rgDebeHaber
        '
        Me.rgDebeHaber.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.rgDebeHaber.EditValue = "D"
        Me.rgDebeHaber.Location = New System.Drawing.Point(381, 93)
        Me.rgDebeHaber.MenuManager = Me.BarManager1
        Me.rgDebeHaber.Name = "rgDebeHaber"
        Me.rgDebeHaber.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.rgDebeHaber.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgDebeHaber.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgDebeHaber.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.rgDebeHaber.Properties.Appearance.Options.UseBackColor = True
        Me.rgDebeHaber.Properties.Appearance.Options.UseFont = True
        Me.rgDebeHaber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.rgDebeHaber.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.rgDebeHaber.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.rgDebeHaber.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.rgDebeHaber.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.rgDebeHaber.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.rgDebeHaber.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.rgDebeHaber.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.rgDebeHaber.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.rgDebeHaber.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.rgDebeHaber.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.rgDebeHaber.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.rgDebeHaber.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.rgDebeHaber.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.rgDebeHaber.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.rgDebeHaber.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.rgDebeHaber.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.rgDebeHaber.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.rgDebeHaber.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.rgDebeHaber.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.rgDebeHaber.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.rgDebeHaber.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.rgDebeHaber.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.rgDebeHaber.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgDebeHaber.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.rgDebeHaber.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.rgDebeHaber.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rgDebeHaber.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Debe"), New DevExpress.XtraEditors.Controls.RadioGroupItem("H", "Haber")})
        Me.rgDebeHaber.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.rgDebeHaber.Size = New System.Drawing.Size(113, 18)
        Me.rgDebeHaber.TabIndex = 4
        Me.rgDebeHaber.TabStop = False
        Me.rgDebeHaber.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cbTipoCalculo
        '
        Me.cbTipoCalculo.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbTipoCalculo.EnterMoveNextControl = True
        Me.cbTipoCalculo.Location = New System.Drawing.Point(94, 92)
        Me.cbTipoCalculo.Name = "cbTipoCalculo"
        Me.cbTipoCalculo.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.cbTipoCalculo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbTipoCalculo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbTipoCalculo.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoCalculo.Properties.Appearance.Options.UseFont = True
        Me.cbTipoCalculo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoCalculo.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoCalculo.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoCalculo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoCalculo.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbTipoCalculo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbTipoCalculo.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoCalculo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbTipoCalculo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbTipoCalculo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbTipoCalculo.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoCalculo.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbTipoCalculo.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbTipoCalculo.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoCalculo.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbTipoCalculo.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoCalculo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbTipoCalculo.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoCalculo.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbTipoCalculo.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoCalculo.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoCalculo.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoCalculo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbTipoCalculo.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbTipoCalculo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbTipoCalculo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbTipoCalculo.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbTipoCalculo.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbTipoCalculo.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoCalculo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbTipoCalculo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject4.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject4.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject4.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject4.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject4.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbTipoCalculo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cbTipoCalculo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbTipoCalculo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "codigo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cbTipoCalculo.Properties.DisplayMember = "descripcion"
        Me.cbTipoCalculo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.cbTipoCalculo.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.cbTipoCalculo.Properties.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.Default
        Me.cbTipoCalculo.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.[Default]
        Me.cbTipoCalculo.Properties.LookAndFeel.SkinName = "Black"
        Me.cbTipoCalculo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cbTipoCalculo.Properties.NullText = ""
        Me.cbTipoCalculo.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.cbTipoCalculo.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        Me.cbTipoCalculo.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cbTipoCalculo.Properties.ShowFooter = False
        Me.cbTipoCalculo.Properties.ShowHeader = False
        Me.cbTipoCalculo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbTipoCalculo.Properties.ValueMember = "codigo"
        Me.cbTipoCalculo.Size = New System.Drawing.Size(204, 22)
        Me.cbTipoCalculo.TabIndex = 3
        Me.cbTipoCalculo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl9
        '
        Me.LabelControl9.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl9.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl9.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl9.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl9.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl9.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl9.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl9.Location = New System.Drawing.Point(8, 95)
        Me.LabelControl9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl9.TabIndex = 226
        Me.LabelControl9.Text = "Tipo Calculo :"
        Me.LabelControl9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtNoAfecto
        '
        Me.txtNoAfecto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtNoAfecto.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtNoAfecto.EnterMoveNextControl = True
        Me.txtNoAfecto.Location = New System.Drawing.Point(394, 120)
        Me.txtNoAfecto.Name = "txtNoAfecto"
        Me.txtNoAfecto.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtNoAfecto.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtNoAfecto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoAfecto.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNoAfecto.Properties.Appearance.Options.UseFont = True
        Me.txtNoAfecto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNoAfecto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNoAfecto.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtNoAfecto.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtNoAfecto.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtNoAfecto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtNoAfecto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNoAfecto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtNoAfecto.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNoAfecto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNoAfecto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtNoAfecto.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtNoAfecto.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtNoAfecto.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtNoAfecto.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtNoAfecto.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtNoAfecto.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNoAfecto.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtNoAfecto.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtNoAfecto.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtNoAfecto.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtNoAfecto.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtNoAfecto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtNoAfecto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoAfecto.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtNoAfecto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtNoAfecto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNoAfecto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNoAfecto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNoAfecto.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtNoAfecto.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtNoAfecto.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtNoAfecto.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtNoAfecto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtNoAfecto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNoAfecto.Properties.DisplayFormat.FormatString = "n"
        Me.txtNoAfecto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNoAfecto.Properties.EditFormat.FormatString = "n"
        Me.txtNoAfecto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNoAfecto.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtNoAfecto.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtNoAfecto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNoAfecto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtNoAfecto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNoAfecto.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtNoAfecto.Properties.Mask.EditMask = "n"
        Me.txtNoAfecto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNoAfecto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtNoAfecto.Properties.MaxLength = 20
        Me.txtNoAfecto.Size = New System.Drawing.Size(100, 22)
        Me.txtNoAfecto.TabIndex = 6
        Me.txtNoAfecto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl1
        '
        Me.LabelControl1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.LabelControl1.Location = New System.Drawing.Point(334, 123)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl1.TabIndex = 234
        Me.LabelControl1.Text = "Inafecto :"
        Me.LabelControl1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtTotal
        '
        Me.txtTotal.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtTotal.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotal.Enabled = False
        Me.txtTotal.EnterMoveNextControl = True
        Me.txtTotal.Location = New System.Drawing.Point(394, 148)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtTotal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtTotal.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtTotal.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtTotal.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtTotal.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtTotal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotal.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtTotal.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtTotal.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtTotal.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTotal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtTotal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtTotal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Properties.EditFormat.FormatString = "n"
        Me.txtTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtTotal.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtTotal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotal.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtTotal.Properties.Mask.EditMask = "n"
        Me.txtTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotal.Properties.MaxLength = 20
        Me.txtTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtTotal.TabIndex = 8
        Me.txtTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl2
        '
        Me.LabelControl2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.LabelControl2.Location = New System.Drawing.Point(351, 151)
        Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl2.TabIndex = 238
        Me.LabelControl2.Text = "Total :"
        Me.LabelControl2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtImpuesto
        '
        Me.txtImpuesto.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtImpuesto.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtImpuesto.Enabled = False
        Me.txtImpuesto.EnterMoveNextControl = True
        Me.txtImpuesto.Location = New System.Drawing.Point(94, 148)
        Me.txtImpuesto.Name = "txtImpuesto"
        Me.txtImpuesto.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtImpuesto.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtImpuesto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpuesto.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImpuesto.Properties.Appearance.Options.UseFont = True
        Me.txtImpuesto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImpuesto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImpuesto.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImpuesto.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImpuesto.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImpuesto.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImpuesto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtImpuesto.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImpuesto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtImpuesto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpuesto.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImpuesto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtImpuesto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImpuesto.Properties.DisplayFormat.FormatString = "n"
        Me.txtImpuesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImpuesto.Properties.EditFormat.FormatString = "n"
        Me.txtImpuesto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImpuesto.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtImpuesto.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtImpuesto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtImpuesto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtImpuesto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtImpuesto.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtImpuesto.Properties.Mask.EditMask = "n"
        Me.txtImpuesto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImpuesto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImpuesto.Properties.MaxLength = 20
        Me.txtImpuesto.Size = New System.Drawing.Size(100, 22)
        Me.txtImpuesto.TabIndex = 7
        Me.txtImpuesto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl3
        '
        Me.LabelControl3.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl3.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl3.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl3.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl3.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl3.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl3.Location = New System.Drawing.Point(26, 151)
        Me.LabelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl3.TabIndex = 236
        Me.LabelControl3.Text = "Impuesto :"
        Me.LabelControl3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtCantidad
        '
        Me.txtCantidad.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtCantidad.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtCantidad.Enabled = False
        Me.txtCantidad.EnterMoveNextControl = True
        Me.txtCantidad.Location = New System.Drawing.Point(394, 176)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtCantidad.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantidad.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidad.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCantidad.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCantidad.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCantidad.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCantidad.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCantidad.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtCantidad.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCantidad.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtCantidad.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCantidad.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtCantidad.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCantidad.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCantidad.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCantidad.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCantidad.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCantidad.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtCantidad.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCantidad.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCantidad.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCantidad.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCantidad.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantidad.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCantidad.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantidad.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantidad.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantidad.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidad.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCantidad.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCantidad.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCantidad.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCantidad.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtCantidad.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantidad.Properties.DisplayFormat.FormatString = "n"
        Me.txtCantidad.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Properties.EditFormat.FormatString = "n"
        Me.txtCantidad.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtCantidad.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtCantidad.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantidad.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtCantidad.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantidad.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtCantidad.Properties.Mask.EditMask = "n"
        Me.txtCantidad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantidad.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantidad.Properties.MaxLength = 20
        Me.txtCantidad.Size = New System.Drawing.Size(100, 22)
        Me.txtCantidad.TabIndex = 10
        Me.txtCantidad.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl4
        '
        Me.LabelControl4.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl4.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl4.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl4.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl4.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl4.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl4.Location = New System.Drawing.Point(352, 179)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl4.TabIndex = 242
        Me.LabelControl4.Text = "Cant :"
        Me.LabelControl4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtPU
        '
        Me.txtPU.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtPU.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtPU.Enabled = False
        Me.txtPU.EnterMoveNextControl = True
        Me.txtPU.Location = New System.Drawing.Point(94, 176)
        Me.txtPU.Name = "txtPU"
        Me.txtPU.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtPU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtPU.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPU.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtPU.Properties.Appearance.Options.UseFont = True
        Me.txtPU.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPU.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtPU.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtPU.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtPU.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtPU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtPU.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtPU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtPU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPU.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtPU.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtPU.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtPU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtPU.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtPU.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtPU.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtPU.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtPU.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtPU.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtPU.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtPU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPU.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtPU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPU.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtPU.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtPU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtPU.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtPU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtPU.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPU.Properties.DisplayFormat.FormatString = "n"
        Me.txtPU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPU.Properties.EditFormat.FormatString = "n"
        Me.txtPU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPU.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtPU.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtPU.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtPU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPU.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtPU.Properties.Mask.EditMask = "n"
        Me.txtPU.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPU.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPU.Properties.MaxLength = 20
        Me.txtPU.Size = New System.Drawing.Size(100, 22)
        Me.txtPU.TabIndex = 9
        Me.txtPU.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'LabelControl7
        '
        Me.LabelControl7.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl7.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl7.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl7.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl7.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl7.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl7.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl7.Location = New System.Drawing.Point(53, 179)
        Me.LabelControl7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl7.TabIndex = 240
        Me.LabelControl7.Text = "P.U. :"
        Me.LabelControl7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'Tran_Documento_Recepcion_Compra_No_Registrado
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.Options.UseFont = True
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(504, 245)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtPU)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtImpuesto)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtNoAfecto)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.cbTipoCalculo)
        Me.Controls.Add(Me.rgDebeHaber)
        Me.Controls.Add(Me.busCentroCostos)
        Me.Controls.Add(Me.lbCC)
        Me.Controls.Add(Me.busGeneral)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lbGeneral)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tran_Documento_Recepcion_Compra_No_Registrado"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compra"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgDebeHaber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoCalculo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoAfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
