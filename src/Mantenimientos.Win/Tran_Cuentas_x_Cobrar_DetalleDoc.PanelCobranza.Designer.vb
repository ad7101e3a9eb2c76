Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Styles
Partial Class Tran_Cuentas_x_Cobrar_DetalleDoc
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
   
    Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.barDockControlTop.Size = New System.Drawing.Size(950, 29)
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
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 691)
    Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.barDockControlBottom.Size = New System.Drawing.Size(950, 0)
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
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 29)
    Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 662)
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
    Me.barDockControlRight.Location = New System.Drawing.Point(950, 29)
    Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 662)
    '
    'DockManager1
    '
    Me.DockManager1.Controller = Me.BarAndDockingController1
    Me.DockManager1.DockMode = DevExpress.XtraBars.Docking.Helpers.DockMode.VS2005
    Me.DockManager1.Form = Me
    Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1, Me.DockPanel2})
    Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
    '
    'DockPanel1
    '
    Me.DockPanel1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DockPanel1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.DockPanel1.Appearance.Options.UseFont = True
    Me.DockPanel1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.DockPanel1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.DockPanel1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.DockPanel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.DockPanel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
    Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
    Me.DockPanel1.DockVertical = DevExpress.Utils.DefaultBoolean.[Default]
    Me.DockPanel1.ID = New System.Guid("a8c8ccab-628b-4645-bfb7-202616357e00")
    Me.DockPanel1.Location = New System.Drawing.Point(0, 29)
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
    Me.DockPanel1.OriginalSize = New System.Drawing.Size(292, 200)
    Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Float
    Me.DockPanel1.Size = New System.Drawing.Size(292, 564)
    Me.DockPanel1.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Left
    Me.DockPanel1.Text = "Cobranza"
    Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
    '
    'DockPanel1_Container
    '
    Me.DockPanel1_Container.Controls.Add(Me.tabcontrol)
    Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 29)
    Me.DockPanel1_Container.Name = "DockPanel1_Container"
    Me.DockPanel1_Container.Size = New System.Drawing.Size(286, 532)
    Me.DockPanel1_Container.TabIndex = 0
    '
    'tabcontrol
    '
    Me.tabcontrol.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.tabcontrol.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.tabcontrol.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.tabcontrol.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.tabcontrol.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.tabcontrol.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.tabcontrol.AppearancePage.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.tabcontrol.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.tabcontrol.AppearancePage.Header.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.tabcontrol.AppearancePage.Header.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.tabcontrol.AppearancePage.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.tabcontrol.AppearancePage.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.tabcontrol.AppearancePage.HeaderActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.tabcontrol.AppearancePage.HeaderActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.tabcontrol.AppearancePage.HeaderActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.tabcontrol.AppearancePage.HeaderActive.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.tabcontrol.AppearancePage.HeaderActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.tabcontrol.AppearancePage.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.tabcontrol.AppearancePage.HeaderDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.tabcontrol.AppearancePage.HeaderDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.tabcontrol.AppearancePage.HeaderDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.tabcontrol.AppearancePage.HeaderDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.tabcontrol.AppearancePage.HeaderDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.tabcontrol.AppearancePage.HeaderDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.tabcontrol.AppearancePage.HeaderHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.tabcontrol.AppearancePage.HeaderHotTracked.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.tabcontrol.AppearancePage.HeaderHotTracked.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.tabcontrol.AppearancePage.HeaderHotTracked.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.tabcontrol.AppearancePage.HeaderHotTracked.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.tabcontrol.AppearancePage.HeaderHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.tabcontrol.AppearancePage.PageClient.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.tabcontrol.AppearancePage.PageClient.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.tabcontrol.AppearancePage.PageClient.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.tabcontrol.AppearancePage.PageClient.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.tabcontrol.AppearancePage.PageClient.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.tabcontrol.AppearancePage.PageClient.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.tabcontrol.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
    Me.tabcontrol.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
    Me.tabcontrol.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.[Default]
    Me.tabcontrol.Dock = System.Windows.Forms.DockStyle.Fill
    Me.tabcontrol.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[Default]
    Me.tabcontrol.HeaderButtons = DevExpress.XtraTab.TabButtons.[Default]
    Me.tabcontrol.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.[Default]
    Me.tabcontrol.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
    Me.tabcontrol.HeaderOrientation = DevExpress.XtraTab.TabOrientation.[Default]
    Me.tabcontrol.Location = New System.Drawing.Point(0, 0)
    Me.tabcontrol.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.tabcontrol.MultiLine = DevExpress.Utils.DefaultBoolean.[Default]
    Me.tabcontrol.Name = "tabcontrol"
    Me.tabcontrol.PageImagePosition = DevExpress.XtraTab.TabPageImagePosition.Near
    Me.tabcontrol.SelectedTabPage = Me.panelCobranza
    Me.tabcontrol.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[True]
    Me.tabcontrol.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
    Me.tabcontrol.ShowToolTips = DevExpress.Utils.DefaultBoolean.[Default]
    Me.tabcontrol.Size = New System.Drawing.Size(286, 532)
    Me.tabcontrol.TabIndex = 0
    Me.tabcontrol.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.panelCobranza})
    '
    'panelCobranza
    '
    Me.panelCobranza.Appearance.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.panelCobranza.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.panelCobranza.Appearance.Header.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.panelCobranza.Appearance.Header.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.panelCobranza.Appearance.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.panelCobranza.Appearance.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.panelCobranza.Appearance.HeaderActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.panelCobranza.Appearance.HeaderActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.panelCobranza.Appearance.HeaderActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.panelCobranza.Appearance.HeaderActive.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.panelCobranza.Appearance.HeaderActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.panelCobranza.Appearance.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.panelCobranza.Appearance.HeaderDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.panelCobranza.Appearance.HeaderDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.panelCobranza.Appearance.HeaderDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.panelCobranza.Appearance.HeaderDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.panelCobranza.Appearance.HeaderDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.panelCobranza.Appearance.HeaderDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.panelCobranza.Appearance.HeaderHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.panelCobranza.Appearance.HeaderHotTracked.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.panelCobranza.Appearance.HeaderHotTracked.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.panelCobranza.Appearance.HeaderHotTracked.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.panelCobranza.Appearance.HeaderHotTracked.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.panelCobranza.Appearance.HeaderHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.panelCobranza.Appearance.PageClient.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.panelCobranza.Appearance.PageClient.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.panelCobranza.Appearance.PageClient.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.panelCobranza.Appearance.PageClient.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.panelCobranza.Appearance.PageClient.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.panelCobranza.Appearance.PageClient.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.panelCobranza.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.panelCobranza.Controls.Add(Me.popDecimal_FPV)
    Me.panelCobranza.Controls.Add(Me.GridControl2)
    Me.panelCobranza.Controls.Add(Me.lbTarjeta)
    Me.panelCobranza.Controls.Add(Me.txtImporte_TouchPanel)
    Me.panelCobranza.Controls.Add(Me.LabelControl2)
    Me.panelCobranza.Controls.Add(Me.d_cambio)
    Me.panelCobranza.Controls.Add(Me.LabelControl3)
    Me.panelCobranza.Controls.Add(Me.LabelControl5)
    Me.panelCobranza.Controls.Add(Me.s_pago)
    Me.panelCobranza.Controls.Add(Me.d_recibir)
    Me.panelCobranza.Controls.Add(Me.LabelControl9)
    Me.panelCobranza.Controls.Add(Me.s_recibir)
    Me.panelCobranza.Controls.Add(Me.d_pago)
    Me.panelCobranza.Controls.Add(Me.s_cambio)
    Me.panelCobranza.Controls.Add(Me.LabelControl11)
    Me.panelCobranza.Controls.Add(Me.RibbonControl1)
    Me.panelCobranza.Controls.Add(Me.LabelControl7)
    Me.panelCobranza.Controls.Add(Me.txtImporte)
    Me.panelCobranza.Name = "panelCobranza"
    Me.panelCobranza.ShowCloseButton = DevExpress.Utils.DefaultBoolean.[Default]
    Me.panelCobranza.Size = New System.Drawing.Size(279, 525)
    Me.panelCobranza.Text = "XtraTabPage2"
    Me.panelCobranza.TooltipIconType = DevExpress.Utils.ToolTipIconType.None
    '
    'popDecimal_FPV
    '
    Me.popDecimal_FPV.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.popDecimal_FPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.popDecimal_FPV.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.popDecimal_FPV.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.popDecimal_FPV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.popDecimal_FPV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.popDecimal_FPV.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.popDecimal_FPV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.popDecimal_FPV.ContentImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    Me.popDecimal_FPV.Controls.Add(Me.UcDecimal_FPV)
    Me.popDecimal_FPV.Location = New System.Drawing.Point(63, 279)
    Me.popDecimal_FPV.LookAndFeel.SkinName = "Blue"
    Me.popDecimal_FPV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.popDecimal_FPV.LookAndFeel.UseDefaultLookAndFeel = False
    Me.popDecimal_FPV.Name = "popDecimal_FPV"
    Me.popDecimal_FPV.Size = New System.Drawing.Size(120, 38)
    Me.popDecimal_FPV.TabIndex = 113
    '
    'UcDecimal_FPV
    '
    Me.UcDecimal_FPV.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.UcDecimal_FPV.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UcDecimal_FPV.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.UcDecimal_FPV.Appearance.Options.UseBackColor = True
    Me.UcDecimal_FPV.Appearance.Options.UseFont = True
    Me.UcDecimal_FPV.Appearance.Options.UseTextOptions = True
    Me.UcDecimal_FPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.UcDecimal_FPV.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.UcDecimal_FPV.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.UcDecimal_FPV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.UcDecimal_FPV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.UcDecimal_FPV.Dock = System.Windows.Forms.DockStyle.Fill
    Me.UcDecimal_FPV.EditValue = 0!
    Me.UcDecimal_FPV.Fuente = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
    Me.UcDecimal_FPV.Largo = 0
    Me.UcDecimal_FPV.Location = New System.Drawing.Point(2, 2)
    Me.UcDecimal_FPV.LookAndFeel.SkinName = "VS2010"
    Me.UcDecimal_FPV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.UcDecimal_FPV.LookAndFeel.UseDefaultLookAndFeel = False
    Me.UcDecimal_FPV.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
    Me.UcDecimal_FPV.Mascara = "n"
    Me.UcDecimal_FPV.Name = "UcDecimal_FPV"
    Me.UcDecimal_FPV.NroDecimal = True
    Me.UcDecimal_FPV.Size = New System.Drawing.Size(116, 34)
    Me.UcDecimal_FPV.TabIndex = 8
    '
    'GridControl2
    '
    Me.GridControl2.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[Default]
    Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GridControl2.EmbeddedNavigator.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
    Me.GridControl2.EmbeddedNavigator.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridControl2.EmbeddedNavigator.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridControl2.EmbeddedNavigator.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridControl2.EmbeddedNavigator.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridControl2.EmbeddedNavigator.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridControl2.EmbeddedNavigator.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridControl2.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
    Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.GridControl2.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
    Me.GridControl2.EmbeddedNavigator.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
    Me.GridControl2.Location = New System.Drawing.Point(0, 173)
    Me.GridControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GridControl2.MainView = Me.GridView1
    Me.GridControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.GridControl2.Name = "GridControl2"
    Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtDecimal_FPV, Me.cbDecimal_FPV})
    Me.GridControl2.Size = New System.Drawing.Size(277, 202)
    Me.GridControl2.TabIndex = 115
    Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'GridView1
    '
    Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
    Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
    Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
    Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
    Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
    Me.GridView1.Appearance.ColumnFilterButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.ColumnFilterButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.ColumnFilterButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.ColumnFilterButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.ColumnFilterButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
    Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
    Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
    Me.GridView1.Appearance.ColumnFilterButtonActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.ColumnFilterButtonActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.ColumnFilterButtonActive.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.ColumnFilterButtonActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.ColumnFilterButtonActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.CustomizationFormHint.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.CustomizationFormHint.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.CustomizationFormHint.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.CustomizationFormHint.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.CustomizationFormHint.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.CustomizationFormHint.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.DetailTip.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.DetailTip.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.DetailTip.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.DetailTip.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.DetailTip.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.DetailTip.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
    Me.GridView1.Appearance.Empty.BackColor2 = System.Drawing.Color.White
    Me.GridView1.Appearance.Empty.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.Empty.Options.UseBackColor = True
    Me.GridView1.Appearance.Empty.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.Empty.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.Empty.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.Empty.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.Empty.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
    Me.GridView1.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
    Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
    Me.GridView1.Appearance.EvenRow.Options.UseBorderColor = True
    Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
    Me.GridView1.Appearance.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.EvenRow.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.EvenRow.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.EvenRow.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.EvenRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
    Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
    Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
    Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
    Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
    Me.GridView1.Appearance.FilterCloseButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.FilterCloseButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.FilterCloseButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.FilterCloseButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.FilterCloseButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
    Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
    Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
    Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
    Me.GridView1.Appearance.FilterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.FilterPanel.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.FilterPanel.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.FilterPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.FilterPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.GridView1.Appearance.FixedLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
    Me.GridView1.Appearance.FixedLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.FixedLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.FixedLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.FixedLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.FixedLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
    Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.FocusedCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
    Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
    Me.GridView1.Appearance.FocusedCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.FocusedCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.FocusedCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.FocusedCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.FocusedCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
    Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
    Me.GridView1.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
    Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
    Me.GridView1.Appearance.FocusedRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.FocusedRow.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.FocusedRow.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.FocusedRow.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.FocusedRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
    Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
    Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
    Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
    Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
    Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.FooterPanel.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.FooterPanel.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.FooterPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.FooterPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
    Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
    Me.GridView1.Appearance.GroupButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
    Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
    Me.GridView1.Appearance.GroupButton.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.GroupButton.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.GroupButton.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.GroupButton.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.GroupButton.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
    Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
    Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
    Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
    Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
    Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.GroupFooter.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.GroupFooter.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
    Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
    Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.GroupPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
    Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
    Me.GridView1.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.GroupPanel.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.GroupPanel.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.GroupPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.GroupPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
    Me.GridView1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
    Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.GroupRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
    Me.GridView1.Appearance.GroupRow.Options.UseBorderColor = True
    Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
    Me.GridView1.Appearance.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.GroupRow.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.GroupRow.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.GroupRow.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.GroupRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
    Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
    Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
    Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
    Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.HeaderPanel.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.HeaderPanel.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
    Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
    Me.GridView1.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
    Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
    Me.GridView1.Appearance.HideSelectionRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.HideSelectionRow.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.HideSelectionRow.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.HideSelectionRow.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.HideSelectionRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
    Me.GridView1.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.GridView1.Appearance.HorzLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
    Me.GridView1.Appearance.HorzLine.Options.UseBorderColor = True
    Me.GridView1.Appearance.HorzLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.HorzLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.HorzLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.HorzLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.HorzLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
    Me.GridView1.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
    Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
    Me.GridView1.Appearance.OddRow.Options.UseBorderColor = True
    Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
    Me.GridView1.Appearance.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.OddRow.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.OddRow.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.OddRow.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.OddRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
    Me.GridView1.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
    Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
    Me.GridView1.Appearance.Preview.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.Preview.Options.UseBackColor = True
    Me.GridView1.Appearance.Preview.Options.UseFont = True
    Me.GridView1.Appearance.Preview.Options.UseForeColor = True
    Me.GridView1.Appearance.Preview.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.Preview.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.Preview.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.Preview.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.Preview.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
    Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.Row.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.Row.Options.UseBackColor = True
    Me.GridView1.Appearance.Row.Options.UseForeColor = True
    Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.Row.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.Row.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
    Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
    Me.GridView1.Appearance.RowSeparator.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
    Me.GridView1.Appearance.RowSeparator.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.RowSeparator.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.RowSeparator.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.RowSeparator.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.RowSeparator.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
    Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
    Me.GridView1.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
    Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
    Me.GridView1.Appearance.SelectedRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.SelectedRow.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.SelectedRow.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.SelectedRow.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.SelectedRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
    Me.GridView1.Appearance.TopNewRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.TopNewRow.Options.UseBackColor = True
    Me.GridView1.Appearance.TopNewRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.TopNewRow.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.TopNewRow.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.TopNewRow.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.TopNewRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
    Me.GridView1.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.GridView1.Appearance.VertLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
    Me.GridView1.Appearance.VertLine.Options.UseBorderColor = True
    Me.GridView1.Appearance.VertLine.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.VertLine.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.VertLine.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.VertLine.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    Me.GridView1.Appearance.VertLine.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
    Me.GridView1.Appearance.ViewCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.GridView1.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
    Me.GridView1.Appearance.ViewCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
    Me.GridView1.Appearance.ViewCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
    Me.GridView1.Appearance.ViewCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
   
End Sub
End Class
