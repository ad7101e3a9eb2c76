<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Caja_Registradora_Edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Caja_Registradora_Edit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbCaja = New DevExpress.XtraBars.BarStaticItem()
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
        Me.txtCaja = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerieImpresora = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPCDefault = New DevExpress.XtraEditors.TextEdit()
        Me.txtPuertoTicketera = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.seNumerador = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerie = New DevExpress.XtraEditors.TextEdit()
        Me.chTouchPanel = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerieImpresora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPCDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuertoTicketera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seNumerador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chTouchPanel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbCaja, Me.btnSalir, Me.btnGrabar})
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
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = CType(2, DevExpress.XtraBars.BarItemCaptionAlignment)
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = CType(2, DevExpress.XtraBars.BarItemCaptionAlignment)
        Me.btnSalir.Id = 44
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(CType(4, DevExpress.XtraBars.BarLinkUserDefines), Me.lbCaja, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbCaja
        '
        Me.lbCaja.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbCaja.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCaja.Appearance.Options.UseFont = True
        Me.lbCaja.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbCaja.Caption = "Caja Registradora"
        Me.lbCaja.Glyph = CType(resources.GetObject("lbCaja.Glyph"), System.Drawing.Image)
        Me.lbCaja.Id = 19
        Me.lbCaja.Name = "lbCaja"
        Me.lbCaja.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = CType(7, DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType)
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
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'txtCaja
        '
        Me.txtCaja.EditValue = ""
        Me.txtCaja.EnterMoveNextControl = True
        Me.txtCaja.Location = New System.Drawing.Point(133, 49)
        Me.txtCaja.Name = "txtCaja"
        Me.txtCaja.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaja.Properties.Appearance.Options.UseFont = True
        Me.txtCaja.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCaja.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtCaja.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaja.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCaja.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCaja.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtCaja.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCaja.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCaja.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCaja.Properties.MaxLength = 50
        Me.txtCaja.Size = New System.Drawing.Size(350, 22)
        Me.txtCaja.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el nombre de la Caja"
        Me.DxValidationProvider1.SetValidationRule(Me.txtCaja, ConditionValidationRule1)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(92, 52)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl9.TabIndex = 110
        Me.LabelControl9.Text = "Caja :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(27, 83)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(99, 16)
        Me.LabelControl1.TabIndex = 114
        Me.LabelControl1.Text = "Serie Impresora :"
        '
        'txtSerieImpresora
        '
        Me.txtSerieImpresora.EditValue = ""
        Me.txtSerieImpresora.EnterMoveNextControl = True
        Me.txtSerieImpresora.Location = New System.Drawing.Point(133, 80)
        Me.txtSerieImpresora.Name = "txtSerieImpresora"
        Me.txtSerieImpresora.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerieImpresora.Properties.Appearance.Options.UseFont = True
        Me.txtSerieImpresora.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSerieImpresora.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtSerieImpresora.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerieImpresora.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSerieImpresora.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSerieImpresora.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtSerieImpresora.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSerieImpresora.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSerieImpresora.Properties.MaxLength = 50
        Me.txtSerieImpresora.Size = New System.Drawing.Size(350, 22)
        Me.txtSerieImpresora.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(56, 149)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl3.TabIndex = 118
        Me.LabelControl3.Text = "PC Default :"
        '
        'txtPCDefault
        '
        Me.txtPCDefault.EditValue = ""
        Me.txtPCDefault.EnterMoveNextControl = True
        Me.txtPCDefault.Location = New System.Drawing.Point(133, 146)
        Me.txtPCDefault.Name = "txtPCDefault"
        Me.txtPCDefault.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCDefault.Properties.Appearance.Options.UseFont = True
        Me.txtPCDefault.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPCDefault.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtPCDefault.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCDefault.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPCDefault.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPCDefault.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtPCDefault.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPCDefault.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPCDefault.Properties.MaxLength = 15
        Me.txtPCDefault.Size = New System.Drawing.Size(150, 22)
        Me.txtPCDefault.TabIndex = 4
        '
        'txtPuertoTicketera
        '
        Me.txtPuertoTicketera.EditValue = ""
        Me.txtPuertoTicketera.EnterMoveNextControl = True
        Me.txtPuertoTicketera.Location = New System.Drawing.Point(133, 179)
        Me.txtPuertoTicketera.Name = "txtPuertoTicketera"
        Me.txtPuertoTicketera.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuertoTicketera.Properties.Appearance.Options.UseFont = True
        Me.txtPuertoTicketera.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPuertoTicketera.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtPuertoTicketera.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuertoTicketera.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPuertoTicketera.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPuertoTicketera.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtPuertoTicketera.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPuertoTicketera.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPuertoTicketera.Properties.MaxLength = 50
        Me.txtPuertoTicketera.Size = New System.Drawing.Size(238, 22)
        Me.txtPuertoTicketera.TabIndex = 6
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(23, 182)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl7.TabIndex = 155
        Me.LabelControl7.Text = "Puerto Ticketera :"
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(377, 179)
        Me.chEstado.Name = "chEstado"
        Me.chEstado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chEstado.Properties.Appearance.Options.UseFont = True
        Me.chEstado.Properties.Caption = "Activo"
        Me.chEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chEstado.Properties.LookAndFeel.SkinName = "Black"
        Me.chEstado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chEstado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chEstado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chEstado.Properties.ValueChecked = "01"
        Me.chEstado.Properties.ValueUnchecked = "02"
        Me.chEstado.Size = New System.Drawing.Size(73, 22)
        Me.chEstado.TabIndex = 7
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(233, 118)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl2.TabIndex = 162
        Me.LabelControl2.Text = "Nº Actual :"
        '
        'seNumerador
        '
        Me.seNumerador.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seNumerador.EnterMoveNextControl = True
        Me.seNumerador.Location = New System.Drawing.Point(303, 115)
        Me.seNumerador.MenuManager = Me.BarManager1
        Me.seNumerador.Name = "seNumerador"
        Me.seNumerador.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.seNumerador.Properties.Appearance.Options.UseFont = True
        Me.seNumerador.Properties.Appearance.Options.UseTextOptions = True
        Me.seNumerador.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.seNumerador.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seNumerador.Properties.DisplayFormat.FormatString = "f0"
        Me.seNumerador.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.seNumerador.Properties.EditFormat.FormatString = "f0"
        Me.seNumerador.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.seNumerador.Properties.Mask.EditMask = "f0"
        Me.seNumerador.Size = New System.Drawing.Size(68, 22)
        Me.seNumerador.TabIndex = 160
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(88, 118)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl4.TabIndex = 161
        Me.LabelControl4.Text = "Serie :"
        '
        'txtSerie
        '
        Me.txtSerie.EditValue = ""
        Me.txtSerie.EnterMoveNextControl = True
        Me.txtSerie.Location = New System.Drawing.Point(133, 115)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Properties.Appearance.Options.UseFont = True
        Me.txtSerie.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSerie.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtSerie.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSerie.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSerie.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.txtSerie.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSerie.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSerie.Properties.MaxLength = 3
        Me.txtSerie.Size = New System.Drawing.Size(40, 22)
        Me.txtSerie.TabIndex = 159
        '
        'chTouchPanel
        '
        Me.chTouchPanel.EditValue = "N"
        Me.chTouchPanel.Location = New System.Drawing.Point(377, 143)
        Me.chTouchPanel.Name = "chTouchPanel"
        Me.chTouchPanel.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chTouchPanel.Properties.Appearance.Options.UseFont = True
        Me.chTouchPanel.Properties.Appearance.Options.UseTextOptions = True
        Me.chTouchPanel.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chTouchPanel.Properties.Caption = "Touch Panel"
        Me.chTouchPanel.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chTouchPanel.Properties.LookAndFeel.SkinName = "Black"
        Me.chTouchPanel.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chTouchPanel.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chTouchPanel.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chTouchPanel.Properties.ValueChecked = "S"
        Me.chTouchPanel.Properties.ValueUnchecked = "N"
        Me.chTouchPanel.Size = New System.Drawing.Size(106, 22)
        Me.chTouchPanel.TabIndex = 5
        '
        'Man_Caja_Registradora_Edit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(500, 250)
        Me.Controls.Add(Me.chTouchPanel)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.seNumerador)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.chEstado)
        Me.Controls.Add(Me.txtPuertoTicketera)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtPCDefault)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtSerieImpresora)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtCaja)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Man_Caja_Registradora_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caja Registradora"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerieImpresora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPCDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuertoTicketera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seNumerador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chTouchPanel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents lbCaja As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents txtCaja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPCDefault As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerieImpresora As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPuertoTicketera As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seNumerador As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chTouchPanel As DevExpress.XtraEditors.CheckEdit
End Class
