<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Empresa_Edit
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
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Empresa_Edit))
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
        Me.txtDiereccion = New DevExpress.XtraEditors.TextEdit()
        Me.txtRuc = New DevExpress.XtraEditors.TextEdit()
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.chDefault = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCabReporte = New DevExpress.XtraEditors.TextEdit()
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.txtCodPostal = New DevExpress.XtraEditors.TextEdit()
        Me.chAgenteRetencion = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAprueba = New DevExpress.XtraEditors.TextEdit()
        Me.txtResponsable = New DevExpress.XtraEditors.TextEdit()
        Me.txtRevisa = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkAgentePercepcion = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cbColor = New DevExpress.XtraEditors.ColorEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.peLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.chkGranComprador = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiereccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRuc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCabReporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chAgenteRetencion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAprueba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResponsable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRevisa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.chkAgentePercepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.peLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGranComprador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
        Me.lbFPV.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFPV.Appearance.Options.UseFont = True
        Me.lbFPV.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbFPV.Caption = "Empresa"
        Me.lbFPV.Glyph = CType(resources.GetObject("lbFPV.Glyph"), System.Drawing.Image)
        Me.lbFPV.Id = 19
        Me.lbFPV.Name = "lbFPV"
        Me.lbFPV.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(510, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 302)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(510, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 272)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(510, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 272)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style7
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
        Me.txtAbrev.Location = New System.Drawing.Point(92, 40)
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
        Me.txtAbrev.Properties.MaxLength = 50
        Me.txtAbrev.Size = New System.Drawing.Size(234, 22)
        Me.txtAbrev.TabIndex = 1
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(24, 43)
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
        Me.txtDesc.Location = New System.Drawing.Point(92, 12)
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
        Me.txtDesc.Properties.MaxLength = 100
        Me.txtDesc.Size = New System.Drawing.Size(400, 22)
        Me.txtDesc.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese la Empresa"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDesc, ConditionValidationRule1)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(28, 15)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl9.TabIndex = 110
        Me.LabelControl9.Text = "Empresa :"
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'txtDiereccion
        '
        Me.txtDiereccion.EditValue = ""
        Me.txtDiereccion.EnterMoveNextControl = True
        Me.txtDiereccion.Location = New System.Drawing.Point(92, 97)
        Me.txtDiereccion.Name = "txtDiereccion"
        Me.txtDiereccion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiereccion.Properties.Appearance.Options.UseFont = True
        Me.txtDiereccion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiereccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDiereccion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiereccion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDiereccion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDiereccion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDiereccion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDiereccion.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDiereccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDiereccion.Properties.MaxLength = 200
        Me.txtDiereccion.Size = New System.Drawing.Size(400, 22)
        Me.txtDiereccion.TabIndex = 4
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese la Direccion"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDiereccion, ConditionValidationRule2)
        '
        'txtRuc
        '
        Me.txtRuc.EditValue = ""
        Me.txtRuc.EnterMoveNextControl = True
        Me.txtRuc.Location = New System.Drawing.Point(372, 40)
        Me.txtRuc.Name = "txtRuc"
        Me.txtRuc.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuc.Properties.Appearance.Options.UseFont = True
        Me.txtRuc.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRuc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtRuc.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuc.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtRuc.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRuc.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtRuc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRuc.Properties.LookAndFeel.SkinName = "Black"
        Me.txtRuc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRuc.Properties.MaxLength = 15
        Me.txtRuc.Size = New System.Drawing.Size(120, 22)
        Me.txtRuc.TabIndex = 2
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Ingrese el RUC"
        Me.DxValidationProvider1.SetValidationRule(Me.txtRuc, ConditionValidationRule3)
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(426, 185)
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
        Me.chEstado.Size = New System.Drawing.Size(65, 22)
        Me.chEstado.TabIndex = 8
        Me.chEstado.TabStop = False
        '
        'chDefault
        '
        Me.chDefault.EditValue = "N"
        Me.chDefault.Location = New System.Drawing.Point(89, 185)
        Me.chDefault.Name = "chDefault"
        Me.chDefault.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chDefault.Properties.Appearance.Options.UseFont = True
        Me.chDefault.Properties.Caption = "Predeterminada"
        Me.chDefault.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chDefault.Properties.LookAndFeel.SkinName = "Black"
        Me.chDefault.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chDefault.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chDefault.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chDefault.Properties.ValueChecked = "S"
        Me.chDefault.Properties.ValueUnchecked = "N"
        Me.chDefault.Size = New System.Drawing.Size(118, 22)
        Me.chDefault.TabIndex = 7
        Me.chDefault.TabStop = False
        '
        'txtCabReporte
        '
        Me.txtCabReporte.EditValue = ""
        Me.txtCabReporte.EnterMoveNextControl = True
        Me.txtCabReporte.Location = New System.Drawing.Point(92, 68)
        Me.txtCabReporte.Name = "txtCabReporte"
        Me.txtCabReporte.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCabReporte.Properties.Appearance.Options.UseFont = True
        Me.txtCabReporte.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCabReporte.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCabReporte.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCabReporte.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCabReporte.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCabReporte.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCabReporte.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCabReporte.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCabReporte.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCabReporte.Properties.MaxLength = 100
        Me.txtCabReporte.Size = New System.Drawing.Size(400, 22)
        Me.txtCabReporte.TabIndex = 3
        '
        'txtTelefono
        '
        Me.txtTelefono.EditValue = ""
        Me.txtTelefono.EnterMoveNextControl = True
        Me.txtTelefono.Location = New System.Drawing.Point(92, 124)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.Properties.Appearance.Options.UseFont = True
        Me.txtTelefono.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTelefono.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTelefono.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTelefono.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTelefono.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTelefono.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTelefono.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTelefono.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTelefono.Properties.MaxLength = 80
        Me.txtTelefono.Size = New System.Drawing.Size(155, 22)
        Me.txtTelefono.TabIndex = 5
        '
        'txtCodPostal
        '
        Me.txtCodPostal.EditValue = ""
        Me.txtCodPostal.EnterMoveNextControl = True
        Me.txtCodPostal.Location = New System.Drawing.Point(372, 124)
        Me.txtCodPostal.Name = "txtCodPostal"
        Me.txtCodPostal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodPostal.Properties.Appearance.Options.UseFont = True
        Me.txtCodPostal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodPostal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodPostal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodPostal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodPostal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodPostal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodPostal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodPostal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCodPostal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodPostal.Properties.MaxLength = 6
        Me.txtCodPostal.Size = New System.Drawing.Size(60, 22)
        Me.txtCodPostal.TabIndex = 6
        '
        'chAgenteRetencion
        '
        Me.chAgenteRetencion.EditValue = "N"
        Me.chAgenteRetencion.Location = New System.Drawing.Point(253, 185)
        Me.chAgenteRetencion.Name = "chAgenteRetencion"
        Me.chAgenteRetencion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chAgenteRetencion.Properties.Appearance.Options.UseFont = True
        Me.chAgenteRetencion.Properties.Caption = "Agente de Retención"
        Me.chAgenteRetencion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chAgenteRetencion.Properties.LookAndFeel.SkinName = "Black"
        Me.chAgenteRetencion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chAgenteRetencion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chAgenteRetencion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chAgenteRetencion.Properties.ValueChecked = "S"
        Me.chAgenteRetencion.Properties.ValueUnchecked = "N"
        Me.chAgenteRetencion.Size = New System.Drawing.Size(149, 22)
        Me.chAgenteRetencion.TabIndex = 135
        Me.chAgenteRetencion.TabStop = False
        '
        'txtAprueba
        '
        Me.txtAprueba.EditValue = ""
        Me.txtAprueba.EnterMoveNextControl = True
        Me.txtAprueba.Location = New System.Drawing.Point(86, 81)
        Me.txtAprueba.Name = "txtAprueba"
        Me.txtAprueba.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAprueba.Properties.Appearance.Options.UseFont = True
        Me.txtAprueba.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAprueba.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAprueba.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAprueba.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAprueba.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAprueba.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAprueba.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAprueba.Properties.LookAndFeel.SkinName = "Black"
        Me.txtAprueba.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAprueba.Properties.MaxLength = 150
        Me.txtAprueba.Size = New System.Drawing.Size(410, 22)
        Me.txtAprueba.TabIndex = 13
        '
        'txtResponsable
        '
        Me.txtResponsable.EditValue = ""
        Me.txtResponsable.EnterMoveNextControl = True
        Me.txtResponsable.Location = New System.Drawing.Point(86, 18)
        Me.txtResponsable.Name = "txtResponsable"
        Me.txtResponsable.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResponsable.Properties.Appearance.Options.UseFont = True
        Me.txtResponsable.Properties.Appearance.Options.UseTextOptions = True
        Me.txtResponsable.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtResponsable.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResponsable.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtResponsable.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtResponsable.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtResponsable.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtResponsable.Properties.LookAndFeel.SkinName = "Black"
        Me.txtResponsable.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtResponsable.Properties.MaxLength = 150
        Me.txtResponsable.Size = New System.Drawing.Size(410, 22)
        Me.txtResponsable.TabIndex = 11
        '
        'txtRevisa
        '
        Me.txtRevisa.EditValue = ""
        Me.txtRevisa.EnterMoveNextControl = True
        Me.txtRevisa.Location = New System.Drawing.Point(86, 49)
        Me.txtRevisa.Name = "txtRevisa"
        Me.txtRevisa.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRevisa.Properties.Appearance.Options.UseFont = True
        Me.txtRevisa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRevisa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtRevisa.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRevisa.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtRevisa.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRevisa.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtRevisa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRevisa.Properties.LookAndFeel.SkinName = "Black"
        Me.txtRevisa.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRevisa.Properties.MaxLength = 150
        Me.txtRevisa.Size = New System.Drawing.Size(410, 22)
        Me.txtRevisa.TabIndex = 12
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(26, 99)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl1.TabIndex = 114
        Me.LabelControl1.Text = "Direccion :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(4, 71)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl2.TabIndex = 124
        Me.LabelControl2.Text = "Cab. Reporte :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(333, 43)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl3.TabIndex = 126
        Me.LabelControl3.Text = "RUC :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(32, 127)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl4.TabIndex = 128
        Me.LabelControl4.Text = "Telefono :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(279, 127)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl5.TabIndex = 130
        Me.LabelControl5.Text = "Codigo Postal :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(510, 272)
        Me.XtraTabControl1.TabIndex = 140
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.chkGranComprador)
        Me.XtraTabPage1.Controls.Add(Me.chkAgentePercepcion)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.cbColor)
        Me.XtraTabPage1.Controls.Add(Me.txtDesc)
        Me.XtraTabPage1.Controls.Add(Me.chAgenteRetencion)
        Me.XtraTabPage1.Controls.Add(Me.txtAbrev)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.txtCodPostal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.chEstado)
        Me.XtraTabPage1.Controls.Add(Me.txtTelefono)
        Me.XtraTabPage1.Controls.Add(Me.txtDiereccion)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.txtRuc)
        Me.XtraTabPage1.Controls.Add(Me.chDefault)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.txtCabReporte)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(505, 244)
        Me.XtraTabPage1.Text = "General"
        '
        'chkAgentePercepcion
        '
        Me.chkAgentePercepcion.EditValue = "N"
        Me.chkAgentePercepcion.Location = New System.Drawing.Point(89, 213)
        Me.chkAgentePercepcion.Name = "chkAgentePercepcion"
        Me.chkAgentePercepcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAgentePercepcion.Properties.Appearance.Options.UseFont = True
        Me.chkAgentePercepcion.Properties.Caption = "Agente de Percepción"
        Me.chkAgentePercepcion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkAgentePercepcion.Properties.LookAndFeel.SkinName = "Black"
        Me.chkAgentePercepcion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkAgentePercepcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAgentePercepcion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkAgentePercepcion.Properties.ValueChecked = "S"
        Me.chkAgentePercepcion.Properties.ValueUnchecked = "N"
        Me.chkAgentePercepcion.Size = New System.Drawing.Size(158, 22)
        Me.chkAgentePercepcion.TabIndex = 138
        Me.chkAgentePercepcion.TabStop = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(50, 157)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl11.TabIndex = 137
        Me.LabelControl11.Text = "Color :"
        '
        'cbColor
        '
        Me.cbColor.EditValue = System.Drawing.Color.Empty
        Me.cbColor.EnterMoveNextControl = True
        Me.cbColor.Location = New System.Drawing.Point(92, 154)
        Me.cbColor.MenuManager = Me.BarManager1
        Me.cbColor.Name = "cbColor"
        Me.cbColor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbColor.Properties.Appearance.Options.UseFont = True
        Me.cbColor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbColor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbColor.Properties.ColorAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cbColor.Properties.StoreColorAsInteger = True
        Me.cbColor.Size = New System.Drawing.Size(65, 22)
        Me.cbColor.TabIndex = 136
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage2.Controls.Add(Me.txtAprueba)
        Me.XtraTabPage2.Controls.Add(Me.txtResponsable)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage2.Controls.Add(Me.txtRevisa)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(505, 244)
        Me.XtraTabPage2.Text = "Voucher de Egresos"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(33, 52)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl6.TabIndex = 124
        Me.LabelControl6.Text = "Revisa :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(23, 84)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl7.TabIndex = 123
        Me.LabelControl7.Text = "Aprueba :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(3, 21)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl8.TabIndex = 122
        Me.LabelControl8.Text = "Reponsable :"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage3.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage3.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage3.Controls.Add(Me.peLogo)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(505, 244)
        Me.XtraTabPage3.Text = "Logo"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl12.Location = New System.Drawing.Point(86, 21)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(34, 15)
        Me.LabelControl12.TabIndex = 13
        Me.LabelControl12.Text = "Logo :"
        '
        'peLogo
        '
        Me.peLogo.Location = New System.Drawing.Point(126, 21)
        Me.peLogo.MenuManager = Me.BarManager1
        Me.peLogo.Name = "peLogo"
        Me.peLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.peLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.peLogo.Size = New System.Drawing.Size(246, 165)
        Me.peLogo.TabIndex = 12
        '
        'chkGranComprador
        '
        Me.chkGranComprador.EditValue = "N"
        Me.chkGranComprador.Location = New System.Drawing.Point(253, 213)
        Me.chkGranComprador.Name = "chkGranComprador"
        Me.chkGranComprador.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGranComprador.Properties.Appearance.Options.UseFont = True
        Me.chkGranComprador.Properties.Caption = "Gran Comprador"
        Me.chkGranComprador.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkGranComprador.Properties.LookAndFeel.SkinName = "Black"
        Me.chkGranComprador.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkGranComprador.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGranComprador.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkGranComprador.Properties.ValueChecked = "S"
        Me.chkGranComprador.Properties.ValueUnchecked = "N"
        Me.chkGranComprador.Size = New System.Drawing.Size(158, 22)
        Me.chkGranComprador.TabIndex = 139
        Me.chkGranComprador.TabStop = False
        '
        'Man_Empresa_Edit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(510, 336)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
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
        Me.Name = "Man_Empresa_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Empresa"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiereccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCabReporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chAgenteRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAprueba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResponsable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRevisa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.chkAgentePercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.peLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGranComprador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiereccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chDefault As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodPostal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTelefono As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRuc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCabReporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chAgenteRetencion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAprueba As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtResponsable As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRevisa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbColor As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents peLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents chkAgentePercepcion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGranComprador As DevExpress.XtraEditors.CheckEdit
End Class
