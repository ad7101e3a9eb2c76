<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParametrosPuntos
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.chkRedondeo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtnombreTarjeta = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcentajePuntos = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemitente = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAsunto = New DevExpress.XtraEditors.TextEdit()
        Me.txtMensaje = New DevExpress.XtraEditors.MemoEdit()
        Me.chkEmailBienvenida = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkAutenticacion = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmailPrueba = New DevExpress.XtraEditors.TextEdit()
        Me.btnProbarConexion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEnviarMensaje = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtServidor = New DevExpress.XtraEditors.TextEdit()
        Me.txtClave = New DevExpress.XtraEditors.TextEdit()
        Me.txtPuerto = New DevExpress.XtraEditors.TextEdit()
        Me.txtUsuario = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.txtFactorImportacion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.chkRedondeo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtnombreTarjeta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentajePuntos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtRemitente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsunto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMensaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEmailBienvenida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkAutenticacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailPrueba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServidor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuerto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactorImportacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1, Me.btnAuditoria})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.BarAppearance.Normal.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = My.Resources.Resources.database_lock
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Parámetros Puntos"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(821, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 307)
        Me.barDockControlBottom.Size = New System.Drawing.Size(821, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 277)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(821, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 277)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 29)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Black"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(821, 280)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(816, 249)
        Me.XtraTabPage1.Text = "GENERAL"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.chkRedondeo)
        Me.GroupControl3.Controls.Add(Me.chkEstado)
        Me.GroupControl3.Controls.Add(Me.LabelControl11)
        Me.GroupControl3.Controls.Add(Me.txtnombreTarjeta)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.txtPorcentajePuntos)
        Me.GroupControl3.Location = New System.Drawing.Point(11, 15)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(373, 222)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Parámetros"
        '
        'chkRedondeo
        '
        Me.chkRedondeo.EditValue = "02"
        Me.chkRedondeo.Location = New System.Drawing.Point(8, 81)
        Me.chkRedondeo.MenuManager = Me.BarManager1
        Me.chkRedondeo.Name = "chkRedondeo"
        Me.chkRedondeo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.chkRedondeo.Properties.Appearance.Options.UseFont = True
        Me.chkRedondeo.Properties.Caption = "Redondeo de Puntos Aplicados (Ej: 15.45=15  ó 15.89=15)"
        Me.chkRedondeo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style1
        Me.chkRedondeo.Properties.ValueChecked = "01"
        Me.chkRedondeo.Properties.ValueUnchecked = "02"
        Me.chkRedondeo.Size = New System.Drawing.Size(362, 22)
        Me.chkRedondeo.TabIndex = 32
        Me.chkRedondeo.Tag = "flag_redondeo"
        '
        'chkEstado
        '
        Me.chkEstado.EditValue = "01"
        Me.chkEstado.Location = New System.Drawing.Point(286, 195)
        Me.chkEstado.MenuManager = Me.BarManager1
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.chkEstado.Properties.Appearance.Options.UseFont = True
        Me.chkEstado.Properties.Caption = "Activo"
        Me.chkEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style1
        Me.chkEstado.Properties.ValueChecked = "01"
        Me.chkEstado.Properties.ValueUnchecked = "02"
        Me.chkEstado.Size = New System.Drawing.Size(82, 22)
        Me.chkEstado.TabIndex = 31
        Me.chkEstado.Tag = "codigo_estado"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl11.Location = New System.Drawing.Point(14, 27)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(112, 14)
        Me.LabelControl11.TabIndex = 13
        Me.LabelControl11.Text = "Nombre de Tarjeta :"
        '
        'txtnombreTarjeta
        '
        Me.txtnombreTarjeta.EditValue = ""
        Me.txtnombreTarjeta.Location = New System.Drawing.Point(159, 24)
        Me.txtnombreTarjeta.MenuManager = Me.BarManager1
        Me.txtnombreTarjeta.Name = "txtnombreTarjeta"
        Me.txtnombreTarjeta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtnombreTarjeta.Properties.Appearance.Options.UseFont = True
        Me.txtnombreTarjeta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtnombreTarjeta.Size = New System.Drawing.Size(147, 20)
        Me.txtnombreTarjeta.TabIndex = 1
        Me.txtnombreTarjeta.Tag = "nombre_tarjeta"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl7.Location = New System.Drawing.Point(14, 54)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(139, 14)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "% de puntos por Venta :"
        '
        'txtPorcentajePuntos
        '
        Me.txtPorcentajePuntos.EditValue = "0"
        Me.txtPorcentajePuntos.Location = New System.Drawing.Point(159, 51)
        Me.txtPorcentajePuntos.MenuManager = Me.BarManager1
        Me.txtPorcentajePuntos.Name = "txtPorcentajePuntos"
        Me.txtPorcentajePuntos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtPorcentajePuntos.Properties.Appearance.Options.UseFont = True
        Me.txtPorcentajePuntos.Properties.Mask.EditMask = "p0"
        Me.txtPorcentajePuntos.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcentajePuntos.Size = New System.Drawing.Size(42, 20)
        Me.txtPorcentajePuntos.TabIndex = 2
        Me.txtPorcentajePuntos.Tag = "porcentaje_puntos"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.txtRemitente)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.txtAsunto)
        Me.GroupControl2.Controls.Add(Me.txtMensaje)
        Me.GroupControl2.Controls.Add(Me.chkEmailBienvenida)
        Me.GroupControl2.Location = New System.Drawing.Point(390, 14)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(412, 223)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Mensaje de bienvenida"
        Me.GroupControl2.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl10.Location = New System.Drawing.Point(7, 60)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl10.TabIndex = 25
        Me.LabelControl10.Text = "Remitente :"
        '
        'txtRemitente
        '
        Me.txtRemitente.EditValue = ""
        Me.txtRemitente.Enabled = False
        Me.txtRemitente.Location = New System.Drawing.Point(78, 57)
        Me.txtRemitente.MenuManager = Me.BarManager1
        Me.txtRemitente.Name = "txtRemitente"
        Me.txtRemitente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtRemitente.Properties.Appearance.Options.UseFont = True
        Me.txtRemitente.Properties.MaxLength = 80
        Me.txtRemitente.Size = New System.Drawing.Size(321, 20)
        Me.txtRemitente.TabIndex = 3
        Me.txtRemitente.Tag = "bienvenida_remitente"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl9.Location = New System.Drawing.Point(7, 112)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl9.TabIndex = 23
        Me.LabelControl9.Text = "Mensaje :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl8.Location = New System.Drawing.Point(7, 86)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl8.TabIndex = 22
        Me.LabelControl8.Text = "Asunto :"
        '
        'txtAsunto
        '
        Me.txtAsunto.EditValue = ""
        Me.txtAsunto.Enabled = False
        Me.txtAsunto.Location = New System.Drawing.Point(78, 83)
        Me.txtAsunto.MenuManager = Me.BarManager1
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtAsunto.Properties.Appearance.Options.UseFont = True
        Me.txtAsunto.Properties.MaxLength = 80
        Me.txtAsunto.Size = New System.Drawing.Size(321, 20)
        Me.txtAsunto.TabIndex = 4
        Me.txtAsunto.Tag = "bienvenida_asunto"
        '
        'txtMensaje
        '
        Me.txtMensaje.Enabled = False
        Me.txtMensaje.Location = New System.Drawing.Point(78, 110)
        Me.txtMensaje.MenuManager = Me.BarManager1
        Me.txtMensaje.Name = "txtMensaje"
        Me.txtMensaje.Size = New System.Drawing.Size(321, 108)
        Me.txtMensaje.TabIndex = 5
        Me.txtMensaje.Tag = "bienvenida_mensaje"
        '
        'chkEmailBienvenida
        '
        Me.chkEmailBienvenida.EditValue = "N"
        Me.chkEmailBienvenida.Location = New System.Drawing.Point(5, 25)
        Me.chkEmailBienvenida.MenuManager = Me.BarManager1
        Me.chkEmailBienvenida.Name = "chkEmailBienvenida"
        Me.chkEmailBienvenida.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.chkEmailBienvenida.Properties.Appearance.Options.UseFont = True
        Me.chkEmailBienvenida.Properties.Caption = "Enviar un Email en la emisión de tarjetas "
        Me.chkEmailBienvenida.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style1
        Me.chkEmailBienvenida.Properties.ValueChecked = "S"
        Me.chkEmailBienvenida.Properties.ValueGrayed = "N"
        Me.chkEmailBienvenida.Properties.ValueUnchecked = "N"
        Me.chkEmailBienvenida.Size = New System.Drawing.Size(281, 22)
        Me.chkEmailBienvenida.TabIndex = 2
        Me.chkEmailBienvenida.Tag = "flag_mensaje_bienvenida"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(816, 249)
        Me.XtraTabPage2.Text = "SMTP - PUNTOS"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionLocation = DevExpress.Utils.Locations.Right
        Me.GroupControl1.Controls.Add(Me.chkAutenticacion)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txtEmailPrueba)
        Me.GroupControl1.Controls.Add(Me.btnProbarConexion)
        Me.GroupControl1.Controls.Add(Me.btnEnviarMensaje)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtServidor)
        Me.GroupControl1.Controls.Add(Me.txtClave)
        Me.GroupControl1.Controls.Add(Me.txtPuerto)
        Me.GroupControl1.Controls.Add(Me.txtUsuario)
        Me.GroupControl1.Location = New System.Drawing.Point(76, 10)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(645, 237)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Configuración del Servidor"
        '
        'chkAutenticacion
        '
        Me.chkAutenticacion.EditValue = "N"
        Me.chkAutenticacion.Location = New System.Drawing.Point(119, 135)
        Me.chkAutenticacion.MenuManager = Me.BarManager1
        Me.chkAutenticacion.Name = "chkAutenticacion"
        Me.chkAutenticacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.chkAutenticacion.Properties.Appearance.Options.UseFont = True
        Me.chkAutenticacion.Properties.Caption = "Autenticación SSL"
        Me.chkAutenticacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style1
        Me.chkAutenticacion.Properties.ValueChecked = "S"
        Me.chkAutenticacion.Properties.ValueGrayed = "N"
        Me.chkAutenticacion.Properties.ValueUnchecked = "N"
        Me.chkAutenticacion.Size = New System.Drawing.Size(140, 22)
        Me.chkAutenticacion.TabIndex = 5
        Me.chkAutenticacion.Tag = "smtp_flag_autenticacion_ssl"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Location = New System.Drawing.Point(416, 34)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(116, 14)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "Mensaje de prueba"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl5.Location = New System.Drawing.Point(418, 57)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(35, 14)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Email :"
        '
        'txtEmailPrueba
        '
        Me.txtEmailPrueba.EditValue = ""
        Me.txtEmailPrueba.Location = New System.Drawing.Point(459, 54)
        Me.txtEmailPrueba.MenuManager = Me.BarManager1
        Me.txtEmailPrueba.Name = "txtEmailPrueba"
        Me.txtEmailPrueba.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtEmailPrueba.Properties.Appearance.Options.UseFont = True
        Me.txtEmailPrueba.Properties.MaxLength = 80
        Me.txtEmailPrueba.Size = New System.Drawing.Size(160, 20)
        Me.txtEmailPrueba.TabIndex = 7
        '
        'btnProbarConexion
        '
        Me.btnProbarConexion.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnProbarConexion.Appearance.Options.UseFont = True
        Me.btnProbarConexion.Location = New System.Drawing.Point(137, 163)
        Me.btnProbarConexion.Name = "btnProbarConexion"
        Me.btnProbarConexion.Size = New System.Drawing.Size(122, 23)
        Me.btnProbarConexion.TabIndex = 6
        Me.btnProbarConexion.Text = "Probar Conexión"
        Me.btnProbarConexion.Visible = False
        '
        'btnEnviarMensaje
        '
        Me.btnEnviarMensaje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnEnviarMensaje.Appearance.Options.UseFont = True
        Me.btnEnviarMensaje.Location = New System.Drawing.Point(416, 79)
        Me.btnEnviarMensaje.Name = "btnEnviarMensaje"
        Me.btnEnviarMensaje.Size = New System.Drawing.Size(122, 23)
        Me.btnEnviarMensaje.TabIndex = 8
        Me.btnEnviarMensaje.Text = "Enviar mensaje"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl4.Location = New System.Drawing.Point(20, 35)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(97, 14)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Servidor saliente :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl3.Location = New System.Drawing.Point(43, 111)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Constraseña :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl2.Location = New System.Drawing.Point(70, 85)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Usuario :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl1.Location = New System.Drawing.Point(72, 61)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 14)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Puerto :"
        '
        'txtServidor
        '
        Me.txtServidor.Location = New System.Drawing.Point(121, 32)
        Me.txtServidor.MenuManager = Me.BarManager1
        Me.txtServidor.Name = "txtServidor"
        Me.txtServidor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtServidor.Properties.Appearance.Options.UseFont = True
        Me.txtServidor.Properties.MaxLength = 80
        Me.txtServidor.Size = New System.Drawing.Size(160, 20)
        Me.txtServidor.TabIndex = 1
        Me.txtServidor.Tag = "smtp_servidor_saliente"
        '
        'txtClave
        '
        Me.txtClave.Location = New System.Drawing.Point(121, 108)
        Me.txtClave.MenuManager = Me.BarManager1
        Me.txtClave.Name = "txtClave"
        Me.txtClave.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtClave.Properties.Appearance.Options.UseFont = True
        Me.txtClave.Properties.MaxLength = 30
        Me.txtClave.Size = New System.Drawing.Size(160, 20)
        Me.txtClave.TabIndex = 4
        Me.txtClave.Tag = "smtp_clave"
        '
        'txtPuerto
        '
        Me.txtPuerto.Location = New System.Drawing.Point(121, 58)
        Me.txtPuerto.MenuManager = Me.BarManager1
        Me.txtPuerto.Name = "txtPuerto"
        Me.txtPuerto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtPuerto.Properties.Appearance.Options.UseFont = True
        Me.txtPuerto.Properties.Mask.EditMask = "f0"
        Me.txtPuerto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPuerto.Size = New System.Drawing.Size(48, 20)
        Me.txtPuerto.TabIndex = 2
        Me.txtPuerto.Tag = "smtp_puerto"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(121, 82)
        Me.txtUsuario.MenuManager = Me.BarManager1
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtUsuario.Properties.Appearance.Options.UseFont = True
        Me.txtUsuario.Properties.MaxLength = 80
        Me.txtUsuario.Size = New System.Drawing.Size(160, 20)
        Me.txtUsuario.TabIndex = 3
        Me.txtUsuario.Tag = "smtp_usuario"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.gcPrincipal)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(816, 249)
        Me.XtraTabPage3.Text = "SUCURSALES"
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.Location = New System.Drawing.Point(11, 3)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboOK, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(797, 244)
        Me.gcPrincipal.TabIndex = 2
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Activo"
        Me.GridColumn1.ColumnEdit = Me.cboOK
        Me.GridColumn1.FieldName = "ok"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'cboOK
        '
        Me.cboOK.AutoHeight = False
        Me.cboOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style1
        Me.cboOK.Name = "cboOK"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Sucursal"
        Me.GridColumn2.FieldName = "sucursal"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "idsucursal"
        Me.GridColumn3.FieldName = "idsucursal"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style1
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage4.Controls.Add(Me.txtFactorImportacion)
        Me.XtraTabPage4.Controls.Add(Me.txtTipoCambio)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(816, 249)
        Me.XtraTabPage4.Text = "PLANEAMIENTO"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.EditValue = "0.00"
        Me.txtTipoCambio.Location = New System.Drawing.Point(188, 34)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.Appearance.Options.UseFont = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.DisplayFormat.FormatString = "0.0"
        Me.txtTipoCambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.EditFormat.FormatString = "0.0"
        Me.txtTipoCambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.Mask.EditMask = "n2"
        Me.txtTipoCambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTipoCambio.Size = New System.Drawing.Size(100, 28)
        Me.txtTipoCambio.TabIndex = 2260
        '
        'txtFactorImportacion
        '
        Me.txtFactorImportacion.EditValue = "0.00"
        Me.txtFactorImportacion.Location = New System.Drawing.Point(188, 68)
        Me.txtFactorImportacion.Name = "txtFactorImportacion"
        Me.txtFactorImportacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactorImportacion.Properties.Appearance.Options.UseFont = True
        Me.txtFactorImportacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFactorImportacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFactorImportacion.Properties.DisplayFormat.FormatString = "0.0"
        Me.txtFactorImportacion.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorImportacion.Properties.EditFormat.FormatString = "0.0"
        Me.txtFactorImportacion.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorImportacion.Properties.Mask.EditMask = "n2"
        Me.txtFactorImportacion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFactorImportacion.Size = New System.Drawing.Size(100, 28)
        Me.txtFactorImportacion.TabIndex = 2261
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl12.Location = New System.Drawing.Point(49, 37)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(93, 14)
        Me.LabelControl12.TabIndex = 2262
        Me.LabelControl12.Text = "Tipo de Cambio :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl13.Location = New System.Drawing.Point(49, 77)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(129, 14)
        Me.LabelControl13.TabIndex = 2263
        Me.LabelControl13.Text = "Factor de Importacion :"
        '
        'ParametrosPuntos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 341)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ParametrosPuntos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.chkRedondeo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnombreTarjeta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentajePuntos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtRemitente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsunto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMensaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEmailBienvenida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkAutenticacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailPrueba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServidor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuerto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactorImportacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkAutenticacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmailPrueba As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnProbarConexion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEnviarMensaje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServidor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtClave As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPuerto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUsuario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAsunto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMensaje As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkEmailBienvenida As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcentajePuntos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRemitente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtnombreTarjeta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRedondeo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtFactorImportacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class
