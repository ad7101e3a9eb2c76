<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrdenDesarrollo_Edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdenDesarrollo_Edit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbOD = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnReceta = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.txtOD = New DevExpress.XtraEditors.TextEdit()
        Me.LblOD = New DevExpress.XtraEditors.LabelControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.txtunidades = New DevExpress.XtraEditors.TextEdit()
        Me.txtCodigoTela = New DevExpress.XtraEditors.TextEdit()
        Me.txtAnchoTela = New DevExpress.XtraEditors.TextEdit()
        Me.txtProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmpaque = New DevExpress.XtraEditors.TextEdit()
        Me.txtComposicion = New DevExpress.XtraEditors.TextEdit()
        Me.txtProceso = New DevExpress.XtraEditors.TextEdit()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.LblCodigo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaCreacion = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmpaque = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblProceso = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lblComposicion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbColeccion = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cbPatronista = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cbTaller = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbAuditor = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnEliminarFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.peFoto = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtunidades.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoTela.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnchoTela.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpaque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComposicion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProceso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.deFechaCreacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaCreacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbColeccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.cbPatronista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTaller.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAuditor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbOD, Me.btnSalir, Me.btnGrabar, Me.BarLargeButtonItem1, Me.btnReceta})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 54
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarLargeButtonItem1.Caption = "Imprimir"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.BarLargeButtonItem1.Id = 52
        Me.BarLargeButtonItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarLargeButtonItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarLargeButtonItem1.LargeGlyph = My.Resources.Resources.printer
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbOD, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbOD
        '
        Me.lbOD.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbOD.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbOD.Caption = "Orden de Desarrollo"
        Me.lbOD.Glyph = CType(resources.GetObject("lbOD.Glyph"), System.Drawing.Image)
        Me.lbOD.Id = 19
        Me.lbOD.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOD.ItemAppearance.Normal.Options.UseFont = True
        Me.lbOD.Name = "lbOD"
        Me.lbOD.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Office 2010 Black"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(811, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 548)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(811, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 520)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(811, 28)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 520)
        '
        'btnReceta
        '
        Me.btnReceta.Caption = "Agregar Receta [F1]"
        Me.btnReceta.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnReceta.Id = 53
        Me.btnReceta.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReceta.ItemAppearance.Normal.Options.UseFont = True
        Me.btnReceta.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReceta.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.btnReceta.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnReceta.LargeGlyph = CType(resources.GetObject("btnReceta.LargeGlyph"), System.Drawing.Image)
        Me.btnReceta.Name = "btnReceta"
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.FirstStandard7
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-136, 249)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Office 2010 Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'txtOD
        '
        Me.txtOD.EditValue = "00000"
        Me.txtOD.Enabled = False
        Me.txtOD.EnterMoveNextControl = True
        Me.txtOD.Location = New System.Drawing.Point(97, 21)
        Me.txtOD.Name = "txtOD"
        Me.txtOD.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtOD.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOD.Properties.Appearance.Options.UseBackColor = True
        Me.txtOD.Properties.Appearance.Options.UseFont = True
        Me.txtOD.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOD.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOD.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtOD.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtOD.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtOD.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOD.Properties.DisplayFormat.FormatString = "00000"
        Me.txtOD.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOD.Properties.EditFormat.FormatString = "00000"
        Me.txtOD.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOD.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtOD.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOD.Properties.Mask.EditMask = "00000"
        Me.txtOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOD.Properties.MaxLength = 5
        Me.txtOD.Size = New System.Drawing.Size(66, 22)
        Me.txtOD.TabIndex = 0
        Me.txtOD.TabStop = False
        '
        'LblOD
        '
        Me.LblOD.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOD.Location = New System.Drawing.Point(63, 24)
        Me.LblOD.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LblOD.Name = "LblOD"
        Me.LblOD.Size = New System.Drawing.Size(27, 16)
        Me.LblOD.TabIndex = 110
        Me.LblOD.Text = "OD :"
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'txtCodigo
        '
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.EnterMoveNextControl = True
        Me.txtCodigo.Location = New System.Drawing.Point(97, 51)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Properties.Appearance.Options.UseFont = True
        Me.txtCodigo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodigo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCodigo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtCodigo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodigo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodigo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigo.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtCodigo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodigo.Properties.MaxLength = 20
        Me.txtCodigo.Size = New System.Drawing.Size(132, 22)
        Me.txtCodigo.TabIndex = 1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el código genérico"
        Me.DxValidationProvider1.SetValidationRule(Me.txtCodigo, ConditionValidationRule1)
        '
        'txtDescripcion
        '
        Me.txtDescripcion.EditValue = ""
        Me.txtDescripcion.EnterMoveNextControl = True
        Me.txtDescripcion.Location = New System.Drawing.Point(97, 79)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.Appearance.Options.UseFont = True
        Me.txtDescripcion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescripcion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtDescripcion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDescripcion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcion.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtDescripcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDescripcion.Properties.MaxLength = 200
        Me.txtDescripcion.Size = New System.Drawing.Size(242, 22)
        Me.txtDescripcion.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese una descripción"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDescripcion, ConditionValidationRule2)
        '
        'txtunidades
        '
        Me.txtunidades.EditValue = ""
        Me.txtunidades.Enabled = False
        Me.txtunidades.EnterMoveNextControl = True
        Me.txtunidades.Location = New System.Drawing.Point(97, 107)
        Me.txtunidades.Name = "txtunidades"
        Me.txtunidades.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtunidades.Properties.Appearance.Options.UseFont = True
        Me.txtunidades.Properties.Appearance.Options.UseTextOptions = True
        Me.txtunidades.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtunidades.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtunidades.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtunidades.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtunidades.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtunidades.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtunidades.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtunidades.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtunidades.Properties.DisplayFormat.FormatString = "f0"
        Me.txtunidades.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtunidades.Properties.EditFormat.FormatString = "f0"
        Me.txtunidades.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtunidades.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtunidades.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtunidades.Properties.Mask.EditMask = "n0"
        Me.txtunidades.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtunidades.Size = New System.Drawing.Size(45, 22)
        Me.txtunidades.TabIndex = 157
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Ingrese el nro de prendas"
        Me.DxValidationProvider1.SetValidationRule(Me.txtunidades, ConditionValidationRule3)
        '
        'txtCodigoTela
        '
        Me.txtCodigoTela.EditValue = ""
        Me.txtCodigoTela.EnterMoveNextControl = True
        Me.txtCodigoTela.Location = New System.Drawing.Point(97, 73)
        Me.txtCodigoTela.Name = "txtCodigoTela"
        Me.txtCodigoTela.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoTela.Properties.Appearance.Options.UseFont = True
        Me.txtCodigoTela.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodigoTela.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigoTela.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoTela.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodigoTela.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodigoTela.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigoTela.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoTela.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtCodigoTela.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodigoTela.Properties.MaxLength = 200
        Me.txtCodigoTela.Size = New System.Drawing.Size(131, 22)
        Me.txtCodigoTela.TabIndex = 152
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "Ingrese una descripción"
        Me.DxValidationProvider1.SetValidationRule(Me.txtCodigoTela, ConditionValidationRule4)
        '
        'txtAnchoTela
        '
        Me.txtAnchoTela.EditValue = ""
        Me.txtAnchoTela.EnterMoveNextControl = True
        Me.txtAnchoTela.Location = New System.Drawing.Point(97, 99)
        Me.txtAnchoTela.Name = "txtAnchoTela"
        Me.txtAnchoTela.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnchoTela.Properties.Appearance.Options.UseFont = True
        Me.txtAnchoTela.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAnchoTela.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAnchoTela.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnchoTela.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAnchoTela.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAnchoTela.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAnchoTela.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAnchoTela.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtAnchoTela.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAnchoTela.Properties.Mask.EditMask = "n2"
        Me.txtAnchoTela.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtAnchoTela.Properties.MaxLength = 200
        Me.txtAnchoTela.Size = New System.Drawing.Size(74, 22)
        Me.txtAnchoTela.TabIndex = 154
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "Ingrese una descripción"
        Me.DxValidationProvider1.SetValidationRule(Me.txtAnchoTela, ConditionValidationRule5)
        '
        'txtProveedor
        '
        Me.txtProveedor.EditValue = ""
        Me.txtProveedor.EnterMoveNextControl = True
        Me.txtProveedor.Location = New System.Drawing.Point(97, 125)
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProveedor.Properties.Appearance.Options.UseFont = True
        Me.txtProveedor.Properties.Appearance.Options.UseTextOptions = True
        Me.txtProveedor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProveedor.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProveedor.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtProveedor.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtProveedor.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProveedor.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProveedor.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtProveedor.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProveedor.Properties.MaxLength = 200
        Me.txtProveedor.Size = New System.Drawing.Size(302, 22)
        Me.txtProveedor.TabIndex = 156
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "Ingrese una descripción"
        Me.DxValidationProvider1.SetValidationRule(Me.txtProveedor, ConditionValidationRule6)
        '
        'txtEmpaque
        '
        Me.txtEmpaque.EditValue = ""
        Me.txtEmpaque.EnterMoveNextControl = True
        Me.txtEmpaque.Location = New System.Drawing.Point(97, 151)
        Me.txtEmpaque.Name = "txtEmpaque"
        Me.txtEmpaque.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpaque.Properties.Appearance.Options.UseFont = True
        Me.txtEmpaque.Properties.Appearance.Options.UseTextOptions = True
        Me.txtEmpaque.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtEmpaque.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpaque.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtEmpaque.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtEmpaque.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtEmpaque.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmpaque.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtEmpaque.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEmpaque.Properties.MaxLength = 200
        Me.txtEmpaque.Size = New System.Drawing.Size(242, 22)
        Me.txtEmpaque.TabIndex = 161
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "Ingrese una descripción"
        Me.DxValidationProvider1.SetValidationRule(Me.txtEmpaque, ConditionValidationRule7)
        '
        'txtComposicion
        '
        Me.txtComposicion.EditValue = ""
        Me.txtComposicion.EnterMoveNextControl = True
        Me.txtComposicion.Location = New System.Drawing.Point(97, 177)
        Me.txtComposicion.Name = "txtComposicion"
        Me.txtComposicion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComposicion.Properties.Appearance.Options.UseFont = True
        Me.txtComposicion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComposicion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtComposicion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComposicion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtComposicion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtComposicion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtComposicion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComposicion.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtComposicion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtComposicion.Properties.MaxLength = 200
        Me.txtComposicion.Size = New System.Drawing.Size(242, 22)
        Me.txtComposicion.TabIndex = 168
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "Ingrese una descripción"
        Me.DxValidationProvider1.SetValidationRule(Me.txtComposicion, ConditionValidationRule8)
        '
        'txtProceso
        '
        Me.txtProceso.EditValue = ""
        Me.txtProceso.EnterMoveNextControl = True
        Me.txtProceso.Location = New System.Drawing.Point(97, 203)
        Me.txtProceso.Name = "txtProceso"
        Me.txtProceso.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProceso.Properties.Appearance.Options.UseFont = True
        Me.txtProceso.Properties.Appearance.Options.UseTextOptions = True
        Me.txtProceso.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProceso.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProceso.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtProceso.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtProceso.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtProceso.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProceso.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtProceso.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProceso.Properties.MaxLength = 200
        Me.txtProceso.Size = New System.Drawing.Size(242, 22)
        Me.txtProceso.TabIndex = 170
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "Ingrese una descripción"
        Me.DxValidationProvider1.SetValidationRule(Me.txtProceso, ConditionValidationRule9)
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        '
        'LblCodigo
        '
        Me.LblCodigo.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(42, 54)
        Me.LblCodigo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(48, 16)
        Me.LblCodigo.TabIndex = 138
        Me.LblCodigo.Text = "Código :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(14, 82)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl1.TabIndex = 140
        Me.LabelControl1.Text = "Descripción :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(46, 49)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 142
        Me.LabelControl2.Text = "Marca :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(25, 21)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl3.TabIndex = 148
        Me.LabelControl3.Text = "Colección :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.txtunidades)
        Me.GroupBox1.Controls.Add(Me.deFechaCreacion)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.txtCodigo)
        Me.GroupBox1.Controls.Add(Me.LblOD)
        Me.GroupBox1.Controls.Add(Me.txtDescripcion)
        Me.GroupBox1.Controls.Add(Me.txtOD)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(413, 137)
        Me.GroupBox1.TabIndex = 151
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(198, 24)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl7.TabIndex = 159
        Me.LabelControl7.Text = "Fecha :"
        '
        'deFechaCreacion
        '
        Me.deFechaCreacion.EditValue = Nothing
        Me.deFechaCreacion.EnterMoveNextControl = True
        Me.deFechaCreacion.Location = New System.Drawing.Point(249, 22)
        Me.deFechaCreacion.Name = "deFechaCreacion"
        Me.deFechaCreacion.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaCreacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaCreacion.Properties.Appearance.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deFechaCreacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.deFechaCreacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaCreacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaCreacion.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaCreacion.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaCreacion.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.deFechaCreacion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaCreacion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaCreacion.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaCreacion.Size = New System.Drawing.Size(90, 22)
        Me.deFechaCreacion.TabIndex = 158
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(2, 110)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl4.TabIndex = 158
        Me.LabelControl4.Text = "Total Prendas :"
        '
        'lblEmpaque
        '
        Me.lblEmpaque.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpaque.Location = New System.Drawing.Point(27, 154)
        Me.lblEmpaque.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblEmpaque.Name = "lblEmpaque"
        Me.lblEmpaque.Size = New System.Drawing.Size(63, 16)
        Me.lblEmpaque.TabIndex = 160
        Me.lblEmpaque.Text = "Empaque :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblProceso)
        Me.GroupBox2.Controls.Add(Me.txtProceso)
        Me.GroupBox2.Controls.Add(Me.txtProveedor)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.txtComposicion)
        Me.GroupBox2.Controls.Add(Me.txtAnchoTela)
        Me.GroupBox2.Controls.Add(Me.lblComposicion)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.txtEmpaque)
        Me.GroupBox2.Controls.Add(Me.txtCodigoTela)
        Me.GroupBox2.Controls.Add(Me.lblEmpaque)
        Me.GroupBox2.Controls.Add(Me.LabelControl5)
        Me.GroupBox2.Controls.Add(Me.cbMarca)
        Me.GroupBox2.Controls.Add(Me.cbColeccion)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(11, 183)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(413, 237)
        Me.GroupBox2.TabIndex = 152
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Detalles Prenda"
        '
        'lblProceso
        '
        Me.lblProceso.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProceso.Location = New System.Drawing.Point(34, 205)
        Me.lblProceso.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblProceso.Name = "lblProceso"
        Me.lblProceso.Size = New System.Drawing.Size(56, 16)
        Me.lblProceso.TabIndex = 169
        Me.lblProceso.Text = "Proceso :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(25, 128)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl10.TabIndex = 155
        Me.LabelControl10.Text = "Proveedor :"
        '
        'lblComposicion
        '
        Me.lblComposicion.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComposicion.Location = New System.Drawing.Point(7, 179)
        Me.lblComposicion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblComposicion.Name = "lblComposicion"
        Me.lblComposicion.Size = New System.Drawing.Size(83, 16)
        Me.lblComposicion.TabIndex = 167
        Me.lblComposicion.Text = "Composición :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(17, 102)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl6.TabIndex = 153
        Me.LabelControl6.Text = "Ancho Tela :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(14, 75)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl5.TabIndex = 151
        Me.LabelControl5.Text = "Código Tela :"
        '
        'cbMarca
        '
        Me.cbMarca.EnterMoveNextControl = True
        Me.cbMarca.Location = New System.Drawing.Point(97, 47)
        Me.cbMarca.Name = "cbMarca"
        Me.cbMarca.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarca.Properties.Appearance.Options.UseFont = True
        Me.cbMarca.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMarca.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMarca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarca.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMarca.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbMarca.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMarca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_marca", "codigo_marca", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("marca", "marca")})
        Me.cbMarca.Properties.DisplayMember = "marca"
        Me.cbMarca.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbMarca.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMarca.Properties.NullText = ""
        Me.cbMarca.Properties.ShowFooter = False
        Me.cbMarca.Properties.ShowHeader = False
        Me.cbMarca.Properties.ValueMember = "codigo_marca"
        Me.cbMarca.Size = New System.Drawing.Size(302, 22)
        Me.cbMarca.TabIndex = 150
        '
        'cbColeccion
        '
        Me.cbColeccion.EnterMoveNextControl = True
        Me.cbColeccion.Location = New System.Drawing.Point(97, 21)
        Me.cbColeccion.Name = "cbColeccion"
        Me.cbColeccion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbColeccion.Properties.Appearance.Options.UseFont = True
        Me.cbColeccion.Properties.Appearance.Options.UseTextOptions = True
        Me.cbColeccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbColeccion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbColeccion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbColeccion.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbColeccion.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbColeccion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbColeccion.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idcoleccion", "idcoleccion", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("coleccion", "coleccion")})
        Me.cbColeccion.Properties.DisplayMember = "coleccion"
        Me.cbColeccion.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbColeccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbColeccion.Properties.NullText = ""
        Me.cbColeccion.Properties.ShowFooter = False
        Me.cbColeccion.Properties.ShowHeader = False
        Me.cbColeccion.Properties.ValueMember = "idcoleccion"
        Me.cbColeccion.Size = New System.Drawing.Size(302, 22)
        Me.cbColeccion.TabIndex = 149
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.DimGray
        Me.GroupBox3.Controls.Add(Me.cbPatronista)
        Me.GroupBox3.Controls.Add(Me.LabelControl15)
        Me.GroupBox3.Controls.Add(Me.cbTaller)
        Me.GroupBox3.Controls.Add(Me.cbAuditor)
        Me.GroupBox3.Controls.Add(Me.LabelControl9)
        Me.GroupBox3.Controls.Add(Me.LabelControl8)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(11, 426)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(413, 109)
        Me.GroupBox3.TabIndex = 156
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Auditoria"
        '
        'cbPatronista
        '
        Me.cbPatronista.EnterMoveNextControl = True
        Me.cbPatronista.Location = New System.Drawing.Point(97, 80)
        Me.cbPatronista.Name = "cbPatronista"
        Me.cbPatronista.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPatronista.Properties.Appearance.Options.UseFont = True
        Me.cbPatronista.Properties.Appearance.Options.UseTextOptions = True
        Me.cbPatronista.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbPatronista.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPatronista.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbPatronista.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbPatronista.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbPatronista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPatronista.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CODIGO_PATRONISTA", "CODIGO_PATRONISTA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("patronista", "patronista")})
        Me.cbPatronista.Properties.DisplayMember = "patronista"
        Me.cbPatronista.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbPatronista.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbPatronista.Properties.NullText = ""
        Me.cbPatronista.Properties.ShowFooter = False
        Me.cbPatronista.Properties.ShowHeader = False
        Me.cbPatronista.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbPatronista.Properties.ValueMember = "codigo_patronista"
        Me.cbPatronista.Size = New System.Drawing.Size(285, 22)
        Me.cbPatronista.TabIndex = 160
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(24, 82)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl15.TabIndex = 159
        Me.LabelControl15.Text = "Patronista :"
        '
        'cbTaller
        '
        Me.cbTaller.EnterMoveNextControl = True
        Me.cbTaller.Location = New System.Drawing.Point(97, 50)
        Me.cbTaller.Name = "cbTaller"
        Me.cbTaller.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTaller.Properties.Appearance.Options.UseFont = True
        Me.cbTaller.Properties.Appearance.Options.UseTextOptions = True
        Me.cbTaller.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTaller.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTaller.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbTaller.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbTaller.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTaller.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTaller.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PERSONA", "IDPERSONA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PERSONA", "PERSONA")})
        Me.cbTaller.Properties.DisplayMember = "PERSONA"
        Me.cbTaller.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbTaller.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTaller.Properties.NullText = ""
        Me.cbTaller.Properties.ShowFooter = False
        Me.cbTaller.Properties.ShowHeader = False
        Me.cbTaller.Properties.ValueMember = "IDPERSONA"
        Me.cbTaller.Size = New System.Drawing.Size(285, 22)
        Me.cbTaller.TabIndex = 158
        '
        'cbAuditor
        '
        Me.cbAuditor.EnterMoveNextControl = True
        Me.cbAuditor.Location = New System.Drawing.Point(97, 21)
        Me.cbAuditor.Name = "cbAuditor"
        Me.cbAuditor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuditor.Properties.Appearance.Options.UseFont = True
        Me.cbAuditor.Properties.Appearance.Options.UseTextOptions = True
        Me.cbAuditor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbAuditor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuditor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAuditor.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbAuditor.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbAuditor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAuditor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idauditor", "idauditor", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("auditor", "auditor")})
        Me.cbAuditor.Properties.DisplayMember = "auditor"
        Me.cbAuditor.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbAuditor.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbAuditor.Properties.NullText = ""
        Me.cbAuditor.Properties.ShowFooter = False
        Me.cbAuditor.Properties.ShowHeader = False
        Me.cbAuditor.Properties.ValueMember = "codigo_auditor"
        Me.cbAuditor.Size = New System.Drawing.Size(285, 22)
        Me.cbAuditor.TabIndex = 157
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(52, 52)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl9.TabIndex = 152
        Me.LabelControl9.Text = "Taller :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(40, 23)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl8.TabIndex = 153
        Me.LabelControl8.Text = "Auditor :"
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        '
        'GridView2
        '
        Me.GridView2.Name = "GridView2"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnEliminarFoto)
        Me.GroupBox4.Controls.Add(Me.btnAgregarFoto)
        Me.GroupBox4.Controls.Add(Me.LabelControl11)
        Me.GroupBox4.Controls.Add(Me.peFoto)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(435, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(363, 495)
        Me.GroupBox4.TabIndex = 162
        Me.GroupBox4.TabStop = False
        '
        'btnEliminarFoto
        '
        Me.btnEliminarFoto.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEliminarFoto.Appearance.Options.UseForeColor = True
        Me.btnEliminarFoto.Location = New System.Drawing.Point(245, 465)
        Me.btnEliminarFoto.LookAndFeel.SkinMaskColor = System.Drawing.Color.Black
        Me.btnEliminarFoto.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Transparent
        Me.btnEliminarFoto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEliminarFoto.Name = "btnEliminarFoto"
        Me.btnEliminarFoto.Size = New System.Drawing.Size(75, 23)
        Me.btnEliminarFoto.TabIndex = 164
        Me.btnEliminarFoto.Text = "Eliminar"
        '
        'btnAgregarFoto
        '
        Me.btnAgregarFoto.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAgregarFoto.Appearance.Options.UseForeColor = True
        Me.btnAgregarFoto.Location = New System.Drawing.Point(148, 465)
        Me.btnAgregarFoto.LookAndFeel.SkinMaskColor = System.Drawing.Color.Black
        Me.btnAgregarFoto.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Transparent
        Me.btnAgregarFoto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregarFoto.Name = "btnAgregarFoto"
        Me.btnAgregarFoto.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregarFoto.TabIndex = 162
        Me.btnAgregarFoto.Text = "Agregar"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(15, 468)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(113, 16)
        Me.LabelControl11.TabIndex = 163
        Me.LabelControl11.Text = "Imagen de Prenda :"
        '
        'peFoto
        '
        Me.peFoto.Location = New System.Drawing.Point(10, 18)
        Me.peFoto.MenuManager = Me.BarManager1
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.peFoto.Properties.InitialImage = CType(resources.GetObject("peFoto.Properties.InitialImage"), System.Drawing.Image)
        Me.peFoto.Properties.NullText = "Seleccionar Imagen"
        Me.peFoto.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.peFoto.Size = New System.Drawing.Size(342, 433)
        Me.peFoto.TabIndex = 9
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'OrdenDesarrollo_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(811, 583)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Office 2010 Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OrdenDesarrollo_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Orden de Desarrollo"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtunidades.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoTela.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnchoTela.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpaque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComposicion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProceso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.deFechaCreacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaCreacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbColeccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.cbPatronista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTaller.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAuditor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lbOD As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents txtOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOD As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCodigo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaCreacion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtunidades As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cbTaller As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbAuditor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbColeccion As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnReceta As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtCodigoTela As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProveedor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAnchoTela As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEmpaque As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEmpaque As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProceso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProceso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComposicion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblComposicion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbPatronista As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAgregarFoto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEliminarFoto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
End Class
