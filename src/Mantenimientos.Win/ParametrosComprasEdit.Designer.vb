<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParametrosComprasEdit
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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem()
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
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTipoCosteoImportacion = New DevExpress.XtraEditors.LabelControl()
        Me.rgCosteoImportacion = New DevExpress.XtraEditors.RadioGroup()
        Me.chkValidarProveedorTieneCB = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAtenderOCCompleto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagPartidaOC = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagPartidaSC = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDetAP = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCuentaContableSC = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCabDetSC = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCabDetOC = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagProyectoOC = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCuentaContableOC = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagProyectoSC = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboEmpresa = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRutaGestor = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cboGestorCorreos = New DevExpress.XtraEditors.LookUpEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.rgCosteoImportacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValidarProveedorTieneCB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAtenderOCCompleto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagPartidaOC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagPartidaSC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDetAP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCuentaContableSC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCabDetSC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCabDetOC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagProyectoOC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCuentaContableOC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagProyectoSC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboEmpresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtRutaGestor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGestorCorreos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbReferencia, Me.btnSalir, Me.btnGrabar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 50
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = My.Resources.Resources.save
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbReferencia, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbReferencia
        '
        Me.lbReferencia.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbReferencia.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbReferencia.Caption = "Parámetros Compras"
        Me.lbReferencia.Id = 19
        Me.lbReferencia.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReferencia.ItemAppearance.Normal.Options.UseFont = True
        Me.lbReferencia.Name = "lbReferencia"
        Me.lbReferencia.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(926, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 423)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(926, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 399)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(926, 24)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 399)
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.InfoBoard
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-166, 318)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(92, 29)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = ""
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(14, 37)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextEdit1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextEdit1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit1.Properties.LookAndFeel.SkinName = "Black"
        Me.TextEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextEdit1.Properties.MaxLength = 100
        Me.TextEdit1.Size = New System.Drawing.Size(616, 22)
        Me.TextEdit1.TabIndex = 0
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = ""
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(14, 96)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextEdit2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextEdit2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit2.Properties.LookAndFeel.SkinName = "Black"
        Me.TextEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextEdit2.Properties.MaxLength = 100
        Me.TextEdit2.Size = New System.Drawing.Size(616, 22)
        Me.TextEdit2.TabIndex = 1
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Location = New System.Drawing.Point(31, 14)
        Me.LabelControl41.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl41.TabIndex = 163
        Me.LabelControl41.Text = "Rutas"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Location = New System.Drawing.Point(31, 300)
        Me.LabelControl42.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(449, 16)
        Me.LabelControl42.TabIndex = 164
        Me.LabelControl42.Text = "* Las imagenes son solo de formato JPG y la medida recomendada es "
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.LabelControl43)
        Me.GroupControl10.Controls.Add(Me.TextEdit1)
        Me.GroupControl10.Controls.Add(Me.TextEdit2)
        Me.GroupControl10.Controls.Add(Me.LabelControl44)
        Me.GroupControl10.Location = New System.Drawing.Point(17, 21)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.ShowCaption = False
        Me.GroupControl10.Size = New System.Drawing.Size(648, 126)
        Me.GroupControl10.TabIndex = 162
        Me.GroupControl10.Text = "GroupControl9"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Location = New System.Drawing.Point(14, 15)
        Me.LabelControl43.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(194, 16)
        Me.LabelControl43.TabIndex = 159
        Me.LabelControl43.Text = "Ruta de Imagenes de Productos :"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Location = New System.Drawing.Point(14, 74)
        Me.LabelControl44.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(181, 16)
        Me.LabelControl44.TabIndex = 161
        Me.LabelControl44.Text = "Ruta de Imagenes de Tarjetas :"
        '
        'btnMin
        '
        Me.btnMin.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMin.Appearance.Options.UseFont = True
        Me.btnMin.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnMin.Location = New System.Drawing.Point(934, -1)
        Me.btnMin.LookAndFeel.SkinName = "Black"
        Me.btnMin.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMin.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(39, 33)
        Me.btnMin.TabIndex = 136
        Me.btnMin.Text = "-"
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(921, 370)
        Me.XtraTabPage2.Text = "GENERAL"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Controls.Add(Me.GroupControl1)
        Me.GroupControl2.Controls.Add(Me.GroupControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 4)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(896, 362)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "GroupControl2"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.lblTipoCosteoImportacion)
        Me.GroupControl3.Controls.Add(Me.rgCosteoImportacion)
        Me.GroupControl3.Controls.Add(Me.chkValidarProveedorTieneCB)
        Me.GroupControl3.Controls.Add(Me.chkAtenderOCCompleto)
        Me.GroupControl3.Controls.Add(Me.chkFlagPartidaOC)
        Me.GroupControl3.Controls.Add(Me.chkFlagPartidaSC)
        Me.GroupControl3.Controls.Add(Me.chkDetAP)
        Me.GroupControl3.Controls.Add(Me.chkCuentaContableSC)
        Me.GroupControl3.Controls.Add(Me.chkCabDetSC)
        Me.GroupControl3.Controls.Add(Me.chkCabDetOC)
        Me.GroupControl3.Controls.Add(Me.chkFlagProyectoOC)
        Me.GroupControl3.Controls.Add(Me.chkCuentaContableOC)
        Me.GroupControl3.Controls.Add(Me.chkFlagProyectoSC)
        Me.GroupControl3.Location = New System.Drawing.Point(16, 15)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(420, 341)
        Me.GroupControl3.TabIndex = 17
        Me.GroupControl3.Text = "General"
        '
        'lblTipoCosteoImportacion
        '
        Me.lblTipoCosteoImportacion.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCosteoImportacion.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTipoCosteoImportacion.Location = New System.Drawing.Point(22, 305)
        Me.lblTipoCosteoImportacion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTipoCosteoImportacion.Name = "lblTipoCosteoImportacion"
        Me.lblTipoCosteoImportacion.Size = New System.Drawing.Size(77, 16)
        Me.lblTipoCosteoImportacion.TabIndex = 555726
        Me.lblTipoCosteoImportacion.Text = "Tipo Costeo :"
        '
        'rgCosteoImportacion
        '
        Me.rgCosteoImportacion.Location = New System.Drawing.Point(102, 302)
        Me.rgCosteoImportacion.MenuManager = Me.BarManager1
        Me.rgCosteoImportacion.Name = "rgCosteoImportacion"
        Me.rgCosteoImportacion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgCosteoImportacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgCosteoImportacion.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rgCosteoImportacion.Properties.Appearance.Options.UseBackColor = True
        Me.rgCosteoImportacion.Properties.Appearance.Options.UseFont = True
        Me.rgCosteoImportacion.Properties.Appearance.Options.UseForeColor = True
        Me.rgCosteoImportacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgCosteoImportacion.Properties.Columns = 2
        Me.rgCosteoImportacion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Prorrateado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Porcentaje")})
        Me.rgCosteoImportacion.Size = New System.Drawing.Size(226, 26)
        Me.rgCosteoImportacion.TabIndex = 5580
        '
        'chkValidarProveedorTieneCB
        '
        Me.chkValidarProveedorTieneCB.EditValue = "N"
        Me.chkValidarProveedorTieneCB.Location = New System.Drawing.Point(22, 273)
        Me.chkValidarProveedorTieneCB.Margin = New System.Windows.Forms.Padding(4)
        Me.chkValidarProveedorTieneCB.Name = "chkValidarProveedorTieneCB"
        Me.chkValidarProveedorTieneCB.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkValidarProveedorTieneCB.Properties.Appearance.Options.UseFont = True
        Me.chkValidarProveedorTieneCB.Properties.Caption = "Validar si proveedor tiene cuenta de banco"
        Me.chkValidarProveedorTieneCB.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkValidarProveedorTieneCB.Properties.LookAndFeel.SkinName = "Black"
        Me.chkValidarProveedorTieneCB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkValidarProveedorTieneCB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkValidarProveedorTieneCB.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkValidarProveedorTieneCB.Properties.ValueChecked = "S"
        Me.chkValidarProveedorTieneCB.Properties.ValueUnchecked = "N"
        Me.chkValidarProveedorTieneCB.Size = New System.Drawing.Size(394, 22)
        Me.chkValidarProveedorTieneCB.TabIndex = 16
        '
        'chkAtenderOCCompleto
        '
        Me.chkAtenderOCCompleto.EditValue = "N"
        Me.chkAtenderOCCompleto.Location = New System.Drawing.Point(21, 250)
        Me.chkAtenderOCCompleto.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAtenderOCCompleto.Name = "chkAtenderOCCompleto"
        Me.chkAtenderOCCompleto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkAtenderOCCompleto.Properties.Appearance.Options.UseFont = True
        Me.chkAtenderOCCompleto.Properties.Caption = "Atender OC (Cabecera / Detalle ) desde Compras"
        Me.chkAtenderOCCompleto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkAtenderOCCompleto.Properties.LookAndFeel.SkinName = "Black"
        Me.chkAtenderOCCompleto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkAtenderOCCompleto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAtenderOCCompleto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkAtenderOCCompleto.Properties.ValueChecked = "S"
        Me.chkAtenderOCCompleto.Properties.ValueUnchecked = "N"
        Me.chkAtenderOCCompleto.Size = New System.Drawing.Size(394, 22)
        Me.chkAtenderOCCompleto.TabIndex = 15
        '
        'chkFlagPartidaOC
        '
        Me.chkFlagPartidaOC.EditValue = "N"
        Me.chkFlagPartidaOC.Location = New System.Drawing.Point(21, 203)
        Me.chkFlagPartidaOC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlagPartidaOC.Name = "chkFlagPartidaOC"
        Me.chkFlagPartidaOC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkFlagPartidaOC.Properties.Appearance.Options.UseFont = True
        Me.chkFlagPartidaOC.Properties.Caption = "OC requiere Partida Control"
        Me.chkFlagPartidaOC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagPartidaOC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkFlagPartidaOC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkFlagPartidaOC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFlagPartidaOC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkFlagPartidaOC.Properties.ValueChecked = "S"
        Me.chkFlagPartidaOC.Properties.ValueUnchecked = "N"
        Me.chkFlagPartidaOC.Size = New System.Drawing.Size(328, 22)
        Me.chkFlagPartidaOC.TabIndex = 14
        '
        'chkFlagPartidaSC
        '
        Me.chkFlagPartidaSC.EditValue = "N"
        Me.chkFlagPartidaSC.Location = New System.Drawing.Point(21, 226)
        Me.chkFlagPartidaSC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlagPartidaSC.Name = "chkFlagPartidaSC"
        Me.chkFlagPartidaSC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkFlagPartidaSC.Properties.Appearance.Options.UseFont = True
        Me.chkFlagPartidaSC.Properties.Caption = "SC requiere Partida Control"
        Me.chkFlagPartidaSC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagPartidaSC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkFlagPartidaSC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkFlagPartidaSC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFlagPartidaSC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkFlagPartidaSC.Properties.ValueChecked = "S"
        Me.chkFlagPartidaSC.Properties.ValueUnchecked = "N"
        Me.chkFlagPartidaSC.Size = New System.Drawing.Size(328, 22)
        Me.chkFlagPartidaSC.TabIndex = 13
        '
        'chkDetAP
        '
        Me.chkDetAP.EditValue = "N"
        Me.chkDetAP.Location = New System.Drawing.Point(21, 84)
        Me.chkDetAP.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDetAP.Name = "chkDetAP"
        Me.chkDetAP.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkDetAP.Properties.Appearance.Options.UseFont = True
        Me.chkDetAP.Properties.Caption = "Visualizar Cabecera y Detalle en Aprobaciones"
        Me.chkDetAP.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkDetAP.Properties.LookAndFeel.SkinName = "Black"
        Me.chkDetAP.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkDetAP.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkDetAP.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkDetAP.Properties.ValueChecked = "S"
        Me.chkDetAP.Properties.ValueUnchecked = "N"
        Me.chkDetAP.Size = New System.Drawing.Size(394, 22)
        Me.chkDetAP.TabIndex = 12
        '
        'chkCuentaContableSC
        '
        Me.chkCuentaContableSC.EditValue = "N"
        Me.chkCuentaContableSC.Location = New System.Drawing.Point(21, 107)
        Me.chkCuentaContableSC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCuentaContableSC.Name = "chkCuentaContableSC"
        Me.chkCuentaContableSC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkCuentaContableSC.Properties.Appearance.Options.UseFont = True
        Me.chkCuentaContableSC.Properties.Caption = "SC requiere cuenta contable"
        Me.chkCuentaContableSC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCuentaContableSC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkCuentaContableSC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkCuentaContableSC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCuentaContableSC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkCuentaContableSC.Properties.ValueChecked = "S"
        Me.chkCuentaContableSC.Properties.ValueUnchecked = "N"
        Me.chkCuentaContableSC.Size = New System.Drawing.Size(363, 22)
        Me.chkCuentaContableSC.TabIndex = 8
        '
        'chkCabDetSC
        '
        Me.chkCabDetSC.EditValue = "N"
        Me.chkCabDetSC.Location = New System.Drawing.Point(21, 35)
        Me.chkCabDetSC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCabDetSC.Name = "chkCabDetSC"
        Me.chkCabDetSC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkCabDetSC.Properties.Appearance.Options.UseFont = True
        Me.chkCabDetSC.Properties.Caption = "Visualizar Cabecera y Detalle para los SC"
        Me.chkCabDetSC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCabDetSC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkCabDetSC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkCabDetSC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCabDetSC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkCabDetSC.Properties.ValueChecked = "S"
        Me.chkCabDetSC.Properties.ValueUnchecked = "N"
        Me.chkCabDetSC.Size = New System.Drawing.Size(363, 22)
        Me.chkCabDetSC.TabIndex = 6
        '
        'chkCabDetOC
        '
        Me.chkCabDetOC.EditValue = "N"
        Me.chkCabDetOC.Location = New System.Drawing.Point(21, 59)
        Me.chkCabDetOC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCabDetOC.Name = "chkCabDetOC"
        Me.chkCabDetOC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkCabDetOC.Properties.Appearance.Options.UseFont = True
        Me.chkCabDetOC.Properties.Caption = "Visualizar Cabecera y Detalle para los OC"
        Me.chkCabDetOC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCabDetOC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkCabDetOC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkCabDetOC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCabDetOC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkCabDetOC.Properties.ValueChecked = "S"
        Me.chkCabDetOC.Properties.ValueUnchecked = "N"
        Me.chkCabDetOC.Size = New System.Drawing.Size(363, 22)
        Me.chkCabDetOC.TabIndex = 7
        '
        'chkFlagProyectoOC
        '
        Me.chkFlagProyectoOC.EditValue = "N"
        Me.chkFlagProyectoOC.Location = New System.Drawing.Point(21, 180)
        Me.chkFlagProyectoOC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlagProyectoOC.Name = "chkFlagProyectoOC"
        Me.chkFlagProyectoOC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkFlagProyectoOC.Properties.Appearance.Options.UseFont = True
        Me.chkFlagProyectoOC.Properties.Caption = "OC requiere Proyecto"
        Me.chkFlagProyectoOC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagProyectoOC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkFlagProyectoOC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkFlagProyectoOC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFlagProyectoOC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkFlagProyectoOC.Properties.ValueChecked = "S"
        Me.chkFlagProyectoOC.Properties.ValueUnchecked = "N"
        Me.chkFlagProyectoOC.Size = New System.Drawing.Size(328, 22)
        Me.chkFlagProyectoOC.TabIndex = 11
        '
        'chkCuentaContableOC
        '
        Me.chkCuentaContableOC.EditValue = "N"
        Me.chkCuentaContableOC.Location = New System.Drawing.Point(21, 132)
        Me.chkCuentaContableOC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCuentaContableOC.Name = "chkCuentaContableOC"
        Me.chkCuentaContableOC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkCuentaContableOC.Properties.Appearance.Options.UseFont = True
        Me.chkCuentaContableOC.Properties.Caption = "OC requiere cuenta contable "
        Me.chkCuentaContableOC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCuentaContableOC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkCuentaContableOC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkCuentaContableOC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCuentaContableOC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkCuentaContableOC.Properties.ValueChecked = "S"
        Me.chkCuentaContableOC.Properties.ValueUnchecked = "N"
        Me.chkCuentaContableOC.Size = New System.Drawing.Size(363, 22)
        Me.chkCuentaContableOC.TabIndex = 9
        '
        'chkFlagProyectoSC
        '
        Me.chkFlagProyectoSC.EditValue = "N"
        Me.chkFlagProyectoSC.Location = New System.Drawing.Point(21, 156)
        Me.chkFlagProyectoSC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlagProyectoSC.Name = "chkFlagProyectoSC"
        Me.chkFlagProyectoSC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chkFlagProyectoSC.Properties.Appearance.Options.UseFont = True
        Me.chkFlagProyectoSC.Properties.Caption = "SC requiere Proyecto"
        Me.chkFlagProyectoSC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagProyectoSC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkFlagProyectoSC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkFlagProyectoSC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFlagProyectoSC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkFlagProyectoSC.Properties.ValueChecked = "S"
        Me.chkFlagProyectoSC.Properties.ValueUnchecked = "N"
        Me.chkFlagProyectoSC.Size = New System.Drawing.Size(328, 22)
        Me.chkFlagProyectoSC.TabIndex = 10
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.cboEmpresa)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(457, 15)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(420, 86)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Aprobaciones"
        '
        'cboEmpresa
        '
        Me.cboEmpresa.Location = New System.Drawing.Point(175, 41)
        Me.cboEmpresa.Margin = New System.Windows.Forms.Padding(4)
        Me.cboEmpresa.MenuManager = Me.BarManager1
        Me.cboEmpresa.Name = "cboEmpresa"
        Me.cboEmpresa.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.cboEmpresa.Properties.Appearance.Options.UseFont = True
        Me.cboEmpresa.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboEmpresa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEmpresa.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idempresa", "idempresa", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "empresa")})
        Me.cboEmpresa.Properties.DisplayMember = "empresa"
        Me.cboEmpresa.Properties.NullText = ""
        Me.cboEmpresa.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboEmpresa.Properties.ShowHeader = False
        Me.cboEmpresa.Properties.ValueMember = "idempresa"
        Me.cboEmpresa.Size = New System.Drawing.Size(237, 22)
        Me.cboEmpresa.TabIndex = 12
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.LabelControl1.Location = New System.Drawing.Point(18, 45)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(125, 15)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Aprobación Empresa : "
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.LabelControl9)
        Me.GroupControl6.Controls.Add(Me.txtRutaGestor)
        Me.GroupControl6.Controls.Add(Me.LabelControl8)
        Me.GroupControl6.Controls.Add(Me.cboGestorCorreos)
        Me.GroupControl6.Location = New System.Drawing.Point(457, 107)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(420, 106)
        Me.GroupControl6.TabIndex = 15
        Me.GroupControl6.Text = "Gestor de Correos"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.LabelControl9.Location = New System.Drawing.Point(10, 66)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 15)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Ruta Gestor :"
        '
        'txtRutaGestor
        '
        Me.txtRutaGestor.EditValue = "C:\Program Files (x86)\Mozilla Thunderbird\Thunderbird.exe"
        Me.txtRutaGestor.Location = New System.Drawing.Point(101, 65)
        Me.txtRutaGestor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRutaGestor.MenuManager = Me.BarManager1
        Me.txtRutaGestor.Name = "txtRutaGestor"
        Me.txtRutaGestor.Properties.MaxLength = 500
        Me.txtRutaGestor.Size = New System.Drawing.Size(310, 20)
        Me.txtRutaGestor.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.LabelControl8.Location = New System.Drawing.Point(45, 41)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(43, 15)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Gestor :"
        '
        'cboGestorCorreos
        '
        Me.cboGestorCorreos.Location = New System.Drawing.Point(101, 37)
        Me.cboGestorCorreos.Margin = New System.Windows.Forms.Padding(4)
        Me.cboGestorCorreos.MenuManager = Me.BarManager1
        Me.cboGestorCorreos.Name = "cboGestorCorreos"
        Me.cboGestorCorreos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGestorCorreos.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idgestor", "idgestor", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("gestor", "gestor")})
        Me.cboGestorCorreos.Properties.DisplayMember = "gestor"
        Me.cboGestorCorreos.Properties.NullText = ""
        Me.cboGestorCorreos.Properties.ShowFooter = False
        Me.cboGestorCorreos.Properties.ShowHeader = False
        Me.cboGestorCorreos.Properties.ShowLines = False
        Me.cboGestorCorreos.Properties.ValueMember = "idgestor"
        Me.cboGestorCorreos.Size = New System.Drawing.Size(176, 20)
        Me.cboGestorCorreos.TabIndex = 13
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderButtons = DevExpress.XtraTab.TabButtons.None
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 24)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Black"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(926, 399)
        Me.XtraTabControl1.TabIndex = 117
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2})
        '
        'ParametrosComprasEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(926, 457)
        Me.Controls.Add(Me.btnMin)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ParametrosComprasEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Punto de Venta"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.rgCosteoImportacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValidarProveedorTieneCB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAtenderOCCompleto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagPartidaOC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagPartidaSC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDetAP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCuentaContableSC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCabDetSC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCabDetOC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagProyectoOC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCuentaContableOC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagProyectoSC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboEmpresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.txtRutaGestor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGestorCorreos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbReferencia As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents chkCabDetOC As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkCabDetSC As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkCuentaContableOC As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkCuentaContableSC As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkFlagProyectoOC As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkFlagProyectoSC As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents cboEmpresa As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents txtRutaGestor As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents cboGestorCorreos As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents chkDetAP As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFlagPartidaOC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFlagPartidaSC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAtenderOCCompleto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkValidarProveedorTieneCB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgCosteoImportacion As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblTipoCosteoImportacion As DevExpress.XtraEditors.LabelControl
End Class
