<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Familia_SubLinea_Edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Familia_SubLinea_Edit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbFPV = New DevExpress.XtraBars.BarStaticItem()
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
        Me.txtAbrev = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDesc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.txtCategoria = New DevExpress.XtraEditors.TextEdit()
        Me.txtLinea = New DevExpress.XtraEditors.TextEdit()
        Me.txtSegmento_SUNAT = New DevExpress.XtraEditors.TextEdit()
        Me.txtFamilia_SUNAT = New DevExpress.XtraEditors.TextEdit()
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.peFoto = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboComprador = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSecuenciaSublinea = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cbClase_SUNAT = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSegmento_SUNAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilia_SUNAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecuenciaSublinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbClase_SUNAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbFPV, Me.btnSalir, Me.btnGrabar})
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
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbFPV, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbFPV
        '
        Me.lbFPV.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbFPV.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbFPV.Caption = "Sub Linea"
        Me.lbFPV.Glyph = CType(resources.GetObject("lbFPV.Glyph"), System.Drawing.Image)
        Me.lbFPV.Id = 19
        Me.lbFPV.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFPV.ItemAppearance.Normal.Options.UseFont = True
        Me.lbFPV.Name = "lbFPV"
        Me.lbFPV.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(723, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 346)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(723, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 316)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(723, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 316)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style8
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
        'txtAbrev
        '
        Me.txtAbrev.EditValue = ""
        Me.txtAbrev.EnterMoveNextControl = True
        Me.txtAbrev.Location = New System.Drawing.Point(123, 217)
        Me.txtAbrev.Name = "txtAbrev"
        Me.txtAbrev.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrev.Properties.Appearance.Options.UseFont = True
        Me.txtAbrev.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAbrev.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbrev.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrev.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAbrev.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAbrev.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbrev.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbrev.Properties.LookAndFeel.SkinName = "Black"
        Me.txtAbrev.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAbrev.Properties.MaxLength = 15
        Me.txtAbrev.Size = New System.Drawing.Size(120, 22)
        Me.txtAbrev.TabIndex = 3
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(53, 220)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl10.TabIndex = 112
        Me.LabelControl10.Text = "Abreviado :"
        '
        'txtDesc
        '
        Me.txtDesc.EditValue = ""
        Me.txtDesc.EnterMoveNextControl = True
        Me.txtDesc.Location = New System.Drawing.Point(123, 189)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Properties.Appearance.Options.UseFont = True
        Me.txtDesc.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesc.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDesc.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDesc.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDesc.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDesc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDesc.Properties.MaxLength = 50
        Me.txtDesc.Size = New System.Drawing.Size(347, 22)
        Me.txtDesc.TabIndex = 2
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese la Sub Linea"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDesc, ConditionValidationRule1)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(51, 192)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl9.TabIndex = 110
        Me.LabelControl9.Text = "Sub Linea :"
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'txtCategoria
        '
        Me.txtCategoria.EditValue = ""
        Me.txtCategoria.Enabled = False
        Me.txtCategoria.EnterMoveNextControl = True
        Me.txtCategoria.Location = New System.Drawing.Point(123, 46)
        Me.txtCategoria.Name = "txtCategoria"
        Me.txtCategoria.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCategoria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoria.Properties.Appearance.Options.UseBackColor = True
        Me.txtCategoria.Properties.Appearance.Options.UseFont = True
        Me.txtCategoria.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCategoria.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCategoria.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoria.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCategoria.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCategoria.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCategoria.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCategoria.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCategoria.Properties.MaxLength = 50
        Me.txtCategoria.Size = New System.Drawing.Size(347, 22)
        Me.txtCategoria.TabIndex = 0
        Me.txtCategoria.TabStop = False
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese la Categoria"
        Me.DxValidationProvider1.SetValidationRule(Me.txtCategoria, ConditionValidationRule2)
        '
        'txtLinea
        '
        Me.txtLinea.EditValue = ""
        Me.txtLinea.Enabled = False
        Me.txtLinea.EnterMoveNextControl = True
        Me.txtLinea.Location = New System.Drawing.Point(123, 74)
        Me.txtLinea.Name = "txtLinea"
        Me.txtLinea.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLinea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLinea.Properties.Appearance.Options.UseBackColor = True
        Me.txtLinea.Properties.Appearance.Options.UseFont = True
        Me.txtLinea.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLinea.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtLinea.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLinea.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtLinea.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtLinea.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtLinea.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLinea.Properties.LookAndFeel.SkinName = "Black"
        Me.txtLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtLinea.Properties.MaxLength = 50
        Me.txtLinea.Size = New System.Drawing.Size(347, 22)
        Me.txtLinea.TabIndex = 1
        Me.txtLinea.TabStop = False
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Ingrese la Linea"
        Me.DxValidationProvider1.SetValidationRule(Me.txtLinea, ConditionValidationRule3)
        '
        'txtSegmento_SUNAT
        '
        Me.txtSegmento_SUNAT.EditValue = ""
        Me.txtSegmento_SUNAT.Enabled = False
        Me.txtSegmento_SUNAT.EnterMoveNextControl = True
        Me.txtSegmento_SUNAT.Location = New System.Drawing.Point(123, 103)
        Me.txtSegmento_SUNAT.Name = "txtSegmento_SUNAT"
        Me.txtSegmento_SUNAT.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSegmento_SUNAT.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSegmento_SUNAT.Properties.Appearance.Options.UseBackColor = True
        Me.txtSegmento_SUNAT.Properties.Appearance.Options.UseFont = True
        Me.txtSegmento_SUNAT.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSegmento_SUNAT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtSegmento_SUNAT.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSegmento_SUNAT.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSegmento_SUNAT.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSegmento_SUNAT.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtSegmento_SUNAT.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSegmento_SUNAT.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSegmento_SUNAT.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSegmento_SUNAT.Properties.MaxLength = 50
        Me.txtSegmento_SUNAT.Size = New System.Drawing.Size(347, 22)
        Me.txtSegmento_SUNAT.TabIndex = 140
        Me.txtSegmento_SUNAT.TabStop = False
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "Ingrese la Categoria"
        Me.DxValidationProvider1.SetValidationRule(Me.txtSegmento_SUNAT, ConditionValidationRule4)
        '
        'txtFamilia_SUNAT
        '
        Me.txtFamilia_SUNAT.EditValue = ""
        Me.txtFamilia_SUNAT.Enabled = False
        Me.txtFamilia_SUNAT.EnterMoveNextControl = True
        Me.txtFamilia_SUNAT.Location = New System.Drawing.Point(123, 131)
        Me.txtFamilia_SUNAT.Name = "txtFamilia_SUNAT"
        Me.txtFamilia_SUNAT.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFamilia_SUNAT.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFamilia_SUNAT.Properties.Appearance.Options.UseBackColor = True
        Me.txtFamilia_SUNAT.Properties.Appearance.Options.UseFont = True
        Me.txtFamilia_SUNAT.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFamilia_SUNAT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFamilia_SUNAT.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFamilia_SUNAT.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFamilia_SUNAT.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFamilia_SUNAT.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFamilia_SUNAT.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFamilia_SUNAT.Properties.LookAndFeel.SkinName = "Black"
        Me.txtFamilia_SUNAT.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFamilia_SUNAT.Properties.MaxLength = 50
        Me.txtFamilia_SUNAT.Size = New System.Drawing.Size(347, 22)
        Me.txtFamilia_SUNAT.TabIndex = 142
        Me.txtFamilia_SUNAT.TabStop = False
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "Ingrese la Categoria"
        Me.DxValidationProvider1.SetValidationRule(Me.txtFamilia_SUNAT, ConditionValidationRule5)
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(397, 257)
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
        Me.chEstado.TabIndex = 4
        '
        'peFoto
        '
        Me.peFoto.Enabled = False
        Me.peFoto.Location = New System.Drawing.Point(541, 49)
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.peFoto.Size = New System.Drawing.Size(150, 150)
        Me.peFoto.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(54, 49)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl1.TabIndex = 123
        Me.LabelControl1.Text = "Categoria :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(78, 77)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl2.TabIndex = 122
        Me.LabelControl2.Text = "Linea :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(48, 260)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(69, 15)
        Me.LabelControl3.TabIndex = 129
        Me.LabelControl3.Text = "Comprador :"
        '
        'cboComprador
        '
        Me.cboComprador.ActivaLimpiarSinBusqueda = False
        Me.cboComprador.Agregar = False
        Me.cboComprador.CargarTodo = True
        Me.cboComprador.Codigo = Nothing
        Me.cboComprador.Descripcion = Nothing
        Me.cboComprador.Editar = False
        Me.cboComprador.Filtro = Nothing
        Me.cboComprador.Flag_Masivo = False
        Me.cboComprador.Flag_Sede_Central = False
        Me.cboComprador.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboComprador.Location = New System.Drawing.Point(123, 257)
        Me.cboComprador.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboComprador.Mostrar_Codigo = False
        Me.cboComprador.Name = "cboComprador"
        Me.cboComprador.Siguiente_Control = True
        Me.cboComprador.Size = New System.Drawing.Size(250, 22)
        Me.cboComprador.TabIndex = 128
        Me.cboComprador.Tabla = Nothing
        Me.cboComprador.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Comprador
        Me.cboComprador.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(53, 288)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(64, 15)
        Me.LabelControl4.TabIndex = 135
        Me.LabelControl4.Text = "Secuencia :"
        '
        'txtSecuenciaSublinea
        '
        Me.txtSecuenciaSublinea.Location = New System.Drawing.Point(123, 285)
        Me.txtSecuenciaSublinea.MenuManager = Me.BarManager1
        Me.txtSecuenciaSublinea.Name = "txtSecuenciaSublinea"
        Me.txtSecuenciaSublinea.Size = New System.Drawing.Size(100, 20)
        Me.txtSecuenciaSublinea.TabIndex = 134
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(7, 109)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl5.TabIndex = 141
        Me.LabelControl5.Text = "Segmento SUNAT:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(24, 134)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl6.TabIndex = 143
        Me.LabelControl6.Text = "Familia SUNAT:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(33, 163)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl7.TabIndex = 147
        Me.LabelControl7.Text = "Clase SUNAT:"
        '
        'cbClase_SUNAT
        '
        Me.cbClase_SUNAT.Location = New System.Drawing.Point(124, 159)
        Me.cbClase_SUNAT.MenuManager = Me.BarManager1
        Me.cbClase_SUNAT.Name = "cbClase_SUNAT"
        Me.cbClase_SUNAT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbClase_SUNAT.Properties.DisplayMember = "Clase_SUNAT"
        Me.cbClase_SUNAT.Properties.NullText = ""
        Me.cbClase_SUNAT.Properties.ShowFooter = False
        Me.cbClase_SUNAT.Properties.ShowHeader = False
        Me.cbClase_SUNAT.Properties.ValueMember = "IdClase_SUNAT"
        Me.cbClase_SUNAT.Size = New System.Drawing.Size(346, 20)
        Me.cbClase_SUNAT.TabIndex = 146
        '
        'Man_Familia_SubLinea_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(723, 380)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cbClase_SUNAT)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtFamilia_SUNAT)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtSegmento_SUNAT)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtSecuenciaSublinea)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboComprador)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtCategoria)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtLinea)
        Me.Controls.Add(Me.peFoto)
        Me.Controls.Add(Me.chEstado)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtAbrev)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Man_Familia_SubLinea_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sub Linea"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSegmento_SUNAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilia_SUNAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecuenciaSublinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbClase_SUNAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lbFPV As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents txtAbrev As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents chEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCategoria As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLinea As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboComprador As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSecuenciaSublinea As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFamilia_SUNAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSegmento_SUNAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbClase_SUNAT As DevExpress.XtraEditors.LookUpEdit

End Class
