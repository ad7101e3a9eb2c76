<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Familia_Categoria_Edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Familia_Categoria_Edit))
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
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
        Me.txtDesc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.chPredeterminado = New DevExpress.XtraEditors.CheckEdit()
        Me.chExisteciaAlmacen = New DevExpress.XtraEditors.CheckEdit()
        Me.peFoto = New DevExpress.XtraEditors.PictureEdit()
        Me.cbUbicacion = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtAbrev = New DevExpress.XtraEditors.TextEdit()
        Me.lbUbicacion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cboComprador = New UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSecuenciaCategoria = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cbSegmento_SUNAT = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chPredeterminado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chExisteciaAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUbicacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecuenciaCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSegmento_SUNAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbFPV.Caption = "Categoria"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(613, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 340)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(613, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 310)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(613, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 310)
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
        'txtDesc
        '
        Me.txtDesc.EditValue = ""
        Me.txtDesc.EnterMoveNextControl = True
        Me.txtDesc.Location = New System.Drawing.Point(97, 88)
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
        Me.txtDesc.Size = New System.Drawing.Size(346, 22)
        Me.txtDesc.TabIndex = 0
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Ingrese la Categoria"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDesc, ConditionValidationRule2)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(28, 91)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl9.TabIndex = 110
        Me.LabelControl9.Text = "Categoria :"
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Auto
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(372, 215)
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
        Me.chEstado.Size = New System.Drawing.Size(62, 22)
        Me.chEstado.TabIndex = 5
        '
        'chPredeterminado
        '
        Me.chPredeterminado.EditValue = "N"
        Me.chPredeterminado.Location = New System.Drawing.Point(95, 150)
        Me.chPredeterminado.Name = "chPredeterminado"
        Me.chPredeterminado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chPredeterminado.Properties.Appearance.Options.UseFont = True
        Me.chPredeterminado.Properties.Caption = "Predeterminado"
        Me.chPredeterminado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chPredeterminado.Properties.LookAndFeel.SkinName = "Black"
        Me.chPredeterminado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chPredeterminado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chPredeterminado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chPredeterminado.Properties.ValueChecked = "S"
        Me.chPredeterminado.Properties.ValueUnchecked = "N"
        Me.chPredeterminado.Size = New System.Drawing.Size(122, 22)
        Me.chPredeterminado.TabIndex = 2
        '
        'chExisteciaAlmacen
        '
        Me.chExisteciaAlmacen.EditValue = "N"
        Me.chExisteciaAlmacen.Location = New System.Drawing.Point(95, 178)
        Me.chExisteciaAlmacen.Name = "chExisteciaAlmacen"
        Me.chExisteciaAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chExisteciaAlmacen.Properties.Appearance.Options.UseFont = True
        Me.chExisteciaAlmacen.Properties.Caption = "Existencias en Almacen"
        Me.chExisteciaAlmacen.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chExisteciaAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.chExisteciaAlmacen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chExisteciaAlmacen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chExisteciaAlmacen.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chExisteciaAlmacen.Properties.ValueChecked = "S"
        Me.chExisteciaAlmacen.Properties.ValueUnchecked = "N"
        Me.chExisteciaAlmacen.Size = New System.Drawing.Size(169, 22)
        Me.chExisteciaAlmacen.TabIndex = 3
        '
        'peFoto
        '
        Me.peFoto.Enabled = False
        Me.peFoto.Location = New System.Drawing.Point(449, 87)
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.peFoto.Size = New System.Drawing.Size(150, 150)
        Me.peFoto.TabIndex = 6
        Me.peFoto.TabStop = True
        '
        'cbUbicacion
        '
        Me.cbUbicacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbUbicacion.Location = New System.Drawing.Point(452, 248)
        Me.cbUbicacion.Name = "cbUbicacion"
        Me.cbUbicacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUbicacion.Properties.Appearance.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbUbicacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUbicacion.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_ubicacion", "codigo_ubicacion", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ubicacion", "ubicacion")})
        Me.cbUbicacion.Properties.DisplayMember = "ubicacion"
        Me.cbUbicacion.Properties.LookAndFeel.SkinName = "Black"
        Me.cbUbicacion.Properties.NullText = ""
        Me.cbUbicacion.Properties.ShowFooter = False
        Me.cbUbicacion.Properties.ShowHeader = False
        Me.cbUbicacion.Properties.ValueMember = "codigo_ubicacion"
        Me.cbUbicacion.Size = New System.Drawing.Size(149, 22)
        Me.cbUbicacion.TabIndex = 4
        Me.cbUbicacion.Visible = False
        '
        'txtAbrev
        '
        Me.txtAbrev.EditValue = ""
        Me.txtAbrev.EnterMoveNextControl = True
        Me.txtAbrev.Location = New System.Drawing.Point(97, 116)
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
        Me.txtAbrev.Properties.MaxLength = 30
        Me.txtAbrev.Size = New System.Drawing.Size(250, 22)
        Me.txtAbrev.TabIndex = 1
        '
        'lbUbicacion
        '
        Me.lbUbicacion.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUbicacion.Location = New System.Drawing.Point(378, 254)
        Me.lbUbicacion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbUbicacion.Name = "lbUbicacion"
        Me.lbUbicacion.Size = New System.Drawing.Size(65, 16)
        Me.lbUbicacion.TabIndex = 113
        Me.lbUbicacion.Text = "Ubicacion :"
        Me.lbUbicacion.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(27, 119)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl10.TabIndex = 119
        Me.LabelControl10.Text = "Abreviado :"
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
        Me.cboComprador.Location = New System.Drawing.Point(97, 206)
        Me.cboComprador.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimientos
        Me.cboComprador.Mostrar_Codigo = False
        Me.cboComprador.Name = "cboComprador"
        Me.cboComprador.Siguiente_Control = True
        Me.cboComprador.Size = New System.Drawing.Size(250, 22)
        Me.cboComprador.TabIndex = 124
        Me.cboComprador.Tabla = Nothing
        Me.cboComprador.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Usuarios
        Me.cboComprador.VerRegistro = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(22, 209)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(69, 15)
        Me.LabelControl1.TabIndex = 125
        Me.LabelControl1.Text = "Comprador :"
        '
        'txtSecuenciaCategoria
        '
        Me.txtSecuenciaCategoria.Location = New System.Drawing.Point(97, 235)
        Me.txtSecuenciaCategoria.MenuManager = Me.BarManager1
        Me.txtSecuenciaCategoria.Name = "txtSecuenciaCategoria"
        Me.txtSecuenciaCategoria.Size = New System.Drawing.Size(100, 20)
        Me.txtSecuenciaCategoria.TabIndex = 130
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(27, 238)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(64, 15)
        Me.LabelControl2.TabIndex = 131
        Me.LabelControl2.Text = "Secuencia :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(25, 57)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl3.TabIndex = 136
        Me.LabelControl3.Text = "Segmento :"
        '
        'cbSegmento_SUNAT
        '
        Me.cbSegmento_SUNAT.Location = New System.Drawing.Point(97, 56)
        Me.cbSegmento_SUNAT.MenuManager = Me.BarManager1
        Me.cbSegmento_SUNAT.Name = "cbSegmento_SUNAT"
        Me.cbSegmento_SUNAT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSegmento_SUNAT.Properties.DisplayMember = "SEGMENTO_SUNAT"
        Me.cbSegmento_SUNAT.Properties.NullText = ""
        Me.cbSegmento_SUNAT.Properties.ShowFooter = False
        Me.cbSegmento_SUNAT.Properties.ShowHeader = False
        Me.cbSegmento_SUNAT.Properties.ValueMember = "IDSEGMENTO_SUNAT"
        Me.cbSegmento_SUNAT.Size = New System.Drawing.Size(346, 20)
        Me.cbSegmento_SUNAT.TabIndex = 142
        '
        'Man_Familia_Categoria_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(613, 374)
        Me.Controls.Add(Me.cbSegmento_SUNAT)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtSecuenciaCategoria)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cboComprador)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtAbrev)
        Me.Controls.Add(Me.lbUbicacion)
        Me.Controls.Add(Me.cbUbicacion)
        Me.Controls.Add(Me.peFoto)
        Me.Controls.Add(Me.chExisteciaAlmacen)
        Me.Controls.Add(Me.chPredeterminado)
        Me.Controls.Add(Me.chEstado)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtDesc)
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
        Me.Name = "Man_Familia_Categoria_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Categoria"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chPredeterminado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chExisteciaAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.peFoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUbicacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecuenciaCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSegmento_SUNAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents txtDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents chEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chExisteciaAlmacen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chPredeterminado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents peFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lbUbicacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbUbicacion As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAbrev As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboComprador As UC_Buscador_Nuevo
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSecuenciaCategoria As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbSegmento_SUNAT As DevExpress.XtraEditors.LookUpEdit
End Class
