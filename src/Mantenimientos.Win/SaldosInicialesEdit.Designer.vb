<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaldosInicialesEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SaldosInicialesEdit))
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.BarLargeButtonItem4 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.spAnio = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidad = New DevExpress.XtraEditors.TextEdit()
        Me.lblStockInicial = New DevExpress.XtraEditors.LabelControl()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCostoUnitarioSoles = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCostoUnitarioDolares = New DevExpress.XtraEditors.TextEdit()
        Me.txtCostoTotalDolares = New DevExpress.XtraEditors.TextEdit()
        Me.txtCostoTotalSoles = New DevExpress.XtraEditors.TextEdit()
        Me.txtCajas = New DevExpress.XtraEditors.TextEdit()
        Me.txtBotellas = New DevExpress.XtraEditors.TextEdit()
        Me.lblBotellas = New DevExpress.XtraEditors.LabelControl()
        Me.lblCajas = New DevExpress.XtraEditors.LabelControl()
        Me.lblUM = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spAnio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostoUnitarioSoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostoUnitarioDolares.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostoTotalDolares.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostoTotalSoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCajas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBotellas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarLargeButtonItem3
        '
        Me.BarLargeButtonItem3.Caption = "&Salir (ESC)"
        Me.BarLargeButtonItem3.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.BarLargeButtonItem3.Id = 2
        Me.BarLargeButtonItem3.LargeGlyph = CType(resources.GetObject("BarLargeButtonItem3.LargeGlyph"), System.Drawing.Image)
        Me.BarLargeButtonItem3.Name = "BarLargeButtonItem3"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.BarLargeButtonItem1, Me.lbReferencia, Me.btnGrabar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 46
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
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
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 44
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.btnSalir.Id = 1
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbReferencia, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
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
        Me.lbReferencia.Caption = "Saldos Iniciales"
        Me.lbReferencia.Glyph = CType(resources.GetObject("lbReferencia.Glyph"), System.Drawing.Image)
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
        Me.barDockControlTop.Size = New System.Drawing.Size(559, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 301)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(559, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 265)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(559, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 265)
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Borrar (F4)"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.BarLargeButtonItem1.Id = 5
        Me.BarLargeButtonItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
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
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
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
        Me.cmdSalir.Location = New System.Drawing.Point(-32, 144)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(17, 29)
        Me.cmdSalir.TabIndex = 90
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'BarLargeButtonItem4
        '
        Me.BarLargeButtonItem4.Caption = "                           "
        Me.BarLargeButtonItem4.Id = 43
        Me.BarLargeButtonItem4.Name = "BarLargeButtonItem4"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'cbAlmacen
        '
        Me.cbAlmacen.EnterMoveNextControl = True
        Me.cbAlmacen.Location = New System.Drawing.Point(153, 96)
        Me.cbAlmacen.Margin = New System.Windows.Forms.Padding(4)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_almacen", "codigo_almacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cbAlmacen.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbAlmacen.Properties.NullText = " [ Todos los Almacenes ]"
        Me.cbAlmacen.Properties.ShowFooter = False
        Me.cbAlmacen.Properties.ShowHeader = False
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(330, 24)
        Me.cbAlmacen.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(72, 100)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl4.TabIndex = 122
        Me.LabelControl4.Text = "Almacen :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(309, 61)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(52, 18)
        Me.LabelControl7.TabIndex = 125
        Me.LabelControl7.Text = "Fecha :"
        '
        'deFecha
        '
        Me.deFecha.EditValue = Nothing
        Me.deFecha.EnterMoveNextControl = True
        Me.deFecha.Location = New System.Drawing.Point(373, 60)
        Me.deFecha.Margin = New System.Windows.Forms.Padding(4)
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFecha.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFecha.Properties.Appearance.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.deFecha.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.deFecha.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.deFecha.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.deFecha.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.deFecha.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFecha.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.deFecha.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFecha.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.deFecha.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFecha.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFecha.Properties.LookAndFeel.SkinName = "Black"
        Me.deFecha.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFecha.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFecha.Size = New System.Drawing.Size(110, 24)
        Me.deFecha.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(103, 61)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 18)
        Me.LabelControl1.TabIndex = 127
        Me.LabelControl1.Text = "Año :"
        '
        'spAnio
        '
        Me.spAnio.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.spAnio.EnterMoveNextControl = True
        Me.spAnio.Location = New System.Drawing.Point(153, 58)
        Me.spAnio.Margin = New System.Windows.Forms.Padding(4)
        Me.spAnio.MenuManager = Me.BarManager1
        Me.spAnio.Name = "spAnio"
        Me.spAnio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.spAnio.Properties.Appearance.Options.UseFont = True
        Me.spAnio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spAnio.Properties.DisplayFormat.FormatString = "f0"
        Me.spAnio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAnio.Properties.EditFormat.FormatString = "f0"
        Me.spAnio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAnio.Properties.Mask.EditMask = "f0"
        Me.spAnio.Properties.MaxValue = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.spAnio.Properties.MinValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.spAnio.Size = New System.Drawing.Size(71, 24)
        Me.spAnio.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(71, 138)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(71, 18)
        Me.LabelControl2.TabIndex = 133
        Me.LabelControl2.Text = "Producto :"
        '
        'txtCantidad
        '
        Me.txtCantidad.EditValue = "0.00"
        Me.txtCantidad.EnterMoveNextControl = True
        Me.txtCantidad.Location = New System.Drawing.Point(153, 174)
        Me.txtCantidad.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantidad.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtCantidad.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantidad.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantidad.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCantidad.Properties.DisplayFormat.FormatString = "f0"
        Me.txtCantidad.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Properties.EditFormat.FormatString = "f0"
        Me.txtCantidad.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantidad.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantidad.Properties.Mask.EditMask = "n4"
        Me.txtCantidad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantidad.Size = New System.Drawing.Size(106, 24)
        Me.txtCantidad.TabIndex = 5
        '
        'lblStockInicial
        '
        Me.lblStockInicial.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStockInicial.Location = New System.Drawing.Point(48, 178)
        Me.lblStockInicial.Margin = New System.Windows.Forms.Padding(4)
        Me.lblStockInicial.Name = "lblStockInicial"
        Me.lblStockInicial.Size = New System.Drawing.Size(91, 18)
        Me.lblStockInicial.TabIndex = 135
        Me.lblStockInicial.Text = "Stock Inicial :"
        '
        'busGeneral
        '
        Me.busGeneral.ActivaLimpiarSinBusqueda = False
        Me.busGeneral.Agregar = False
        Me.busGeneral.CargarTodo = False
        Me.busGeneral.Codigo = Nothing
        Me.busGeneral.Descripcion = Nothing
        Me.busGeneral.Editar = False
        Me.busGeneral.Filtro = Nothing
        Me.busGeneral.Flag_Masivo = False
        Me.busGeneral.Flag_Sede_Central = False
        Me.busGeneral.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.busGeneral.Location = New System.Drawing.Point(153, 134)
        Me.busGeneral.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.busGeneral.Modulo = TelviZo.BusinessEntities.General.eModulo.Mantenimiento
        Me.busGeneral.Mostrar_Codigo = False
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Siguiente_Control = True
        Me.busGeneral.Size = New System.Drawing.Size(330, 24)
        Me.busGeneral.TabIndex = 4
        Me.busGeneral.Tabla = Nothing
        Me.busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Productos
        Me.busGeneral.VerRegistro = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(29, 217)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(108, 18)
        Me.LabelControl5.TabIndex = 146
        Me.LabelControl5.Text = "Costo Unit. S/. :"
        '
        'txtCostoUnitarioSoles
        '
        Me.txtCostoUnitarioSoles.EditValue = "0.00"
        Me.txtCostoUnitarioSoles.EnterMoveNextControl = True
        Me.txtCostoUnitarioSoles.Location = New System.Drawing.Point(153, 213)
        Me.txtCostoUnitarioSoles.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCostoUnitarioSoles.Name = "txtCostoUnitarioSoles"
        Me.txtCostoUnitarioSoles.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoUnitarioSoles.Properties.Appearance.Options.UseFont = True
        Me.txtCostoUnitarioSoles.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCostoUnitarioSoles.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtCostoUnitarioSoles.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoUnitarioSoles.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCostoUnitarioSoles.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCostoUnitarioSoles.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCostoUnitarioSoles.Properties.DisplayFormat.FormatString = "n8"
        Me.txtCostoUnitarioSoles.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCostoUnitarioSoles.Properties.EditFormat.FormatString = "n8"
        Me.txtCostoUnitarioSoles.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCostoUnitarioSoles.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCostoUnitarioSoles.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCostoUnitarioSoles.Properties.Mask.EditMask = "n8"
        Me.txtCostoUnitarioSoles.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCostoUnitarioSoles.Size = New System.Drawing.Size(106, 24)
        Me.txtCostoUnitarioSoles.TabIndex = 6
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(16, 258)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(124, 18)
        Me.LabelControl6.TabIndex = 148
        Me.LabelControl6.Text = "Costo Unit. US$. :"
        '
        'txtCostoUnitarioDolares
        '
        Me.txtCostoUnitarioDolares.EditValue = "0.00"
        Me.txtCostoUnitarioDolares.EnterMoveNextControl = True
        Me.txtCostoUnitarioDolares.Location = New System.Drawing.Point(153, 254)
        Me.txtCostoUnitarioDolares.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCostoUnitarioDolares.Name = "txtCostoUnitarioDolares"
        Me.txtCostoUnitarioDolares.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoUnitarioDolares.Properties.Appearance.Options.UseFont = True
        Me.txtCostoUnitarioDolares.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCostoUnitarioDolares.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtCostoUnitarioDolares.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoUnitarioDolares.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCostoUnitarioDolares.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCostoUnitarioDolares.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCostoUnitarioDolares.Properties.DisplayFormat.FormatString = "n8"
        Me.txtCostoUnitarioDolares.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCostoUnitarioDolares.Properties.EditFormat.FormatString = "n8"
        Me.txtCostoUnitarioDolares.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCostoUnitarioDolares.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCostoUnitarioDolares.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCostoUnitarioDolares.Properties.Mask.EditMask = "n8"
        Me.txtCostoUnitarioDolares.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCostoUnitarioDolares.Size = New System.Drawing.Size(106, 24)
        Me.txtCostoUnitarioDolares.TabIndex = 7
        '
        'txtCostoTotalDolares
        '
        Me.txtCostoTotalDolares.EditValue = "0.00"
        Me.txtCostoTotalDolares.Enabled = False
        Me.txtCostoTotalDolares.EnterMoveNextControl = True
        Me.txtCostoTotalDolares.Location = New System.Drawing.Point(266, 254)
        Me.txtCostoTotalDolares.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCostoTotalDolares.Name = "txtCostoTotalDolares"
        Me.txtCostoTotalDolares.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCostoTotalDolares.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoTotalDolares.Properties.Appearance.Options.UseBackColor = True
        Me.txtCostoTotalDolares.Properties.Appearance.Options.UseFont = True
        Me.txtCostoTotalDolares.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCostoTotalDolares.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtCostoTotalDolares.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoTotalDolares.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCostoTotalDolares.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCostoTotalDolares.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCostoTotalDolares.Properties.DisplayFormat.FormatString = "n"
        Me.txtCostoTotalDolares.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCostoTotalDolares.Properties.EditFormat.FormatString = "n"
        Me.txtCostoTotalDolares.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCostoTotalDolares.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCostoTotalDolares.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCostoTotalDolares.Size = New System.Drawing.Size(106, 24)
        Me.txtCostoTotalDolares.TabIndex = 156
        '
        'txtCostoTotalSoles
        '
        Me.txtCostoTotalSoles.EditValue = "0.00"
        Me.txtCostoTotalSoles.Enabled = False
        Me.txtCostoTotalSoles.EnterMoveNextControl = True
        Me.txtCostoTotalSoles.Location = New System.Drawing.Point(266, 213)
        Me.txtCostoTotalSoles.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCostoTotalSoles.Name = "txtCostoTotalSoles"
        Me.txtCostoTotalSoles.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCostoTotalSoles.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoTotalSoles.Properties.Appearance.Options.UseBackColor = True
        Me.txtCostoTotalSoles.Properties.Appearance.Options.UseFont = True
        Me.txtCostoTotalSoles.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCostoTotalSoles.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtCostoTotalSoles.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoTotalSoles.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCostoTotalSoles.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCostoTotalSoles.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCostoTotalSoles.Properties.DisplayFormat.FormatString = "n"
        Me.txtCostoTotalSoles.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCostoTotalSoles.Properties.EditFormat.FormatString = "n"
        Me.txtCostoTotalSoles.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCostoTotalSoles.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCostoTotalSoles.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCostoTotalSoles.Size = New System.Drawing.Size(106, 24)
        Me.txtCostoTotalSoles.TabIndex = 155
        '
        'txtCajas
        '
        Me.txtCajas.EditValue = "0.00"
        Me.txtCajas.EnterMoveNextControl = True
        Me.txtCajas.Location = New System.Drawing.Point(1535, 487)
        Me.txtCajas.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCajas.Name = "txtCajas"
        Me.txtCajas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCajas.Properties.Appearance.Options.UseFont = True
        Me.txtCajas.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCajas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtCajas.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCajas.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCajas.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCajas.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCajas.Properties.DisplayFormat.FormatString = "f0"
        Me.txtCajas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCajas.Properties.EditFormat.FormatString = "f0"
        Me.txtCajas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCajas.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCajas.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCajas.Properties.Mask.EditMask = "n4"
        Me.txtCajas.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCajas.Size = New System.Drawing.Size(106, 24)
        Me.txtCajas.TabIndex = 161
        Me.txtCajas.Visible = False
        '
        'txtBotellas
        '
        Me.txtBotellas.EditValue = "0.00"
        Me.txtBotellas.EnterMoveNextControl = True
        Me.txtBotellas.Location = New System.Drawing.Point(376, 174)
        Me.txtBotellas.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBotellas.Name = "txtBotellas"
        Me.txtBotellas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBotellas.Properties.Appearance.Options.UseFont = True
        Me.txtBotellas.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBotellas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtBotellas.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBotellas.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtBotellas.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBotellas.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtBotellas.Properties.DisplayFormat.FormatString = "f0"
        Me.txtBotellas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBotellas.Properties.EditFormat.FormatString = "f0"
        Me.txtBotellas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBotellas.Properties.LookAndFeel.SkinName = "Black"
        Me.txtBotellas.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtBotellas.Properties.Mask.EditMask = "n4"
        Me.txtBotellas.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBotellas.Size = New System.Drawing.Size(106, 24)
        Me.txtBotellas.TabIndex = 162
        Me.txtBotellas.Visible = False
        '
        'lblBotellas
        '
        Me.lblBotellas.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBotellas.Location = New System.Drawing.Point(306, 178)
        Me.lblBotellas.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBotellas.Name = "lblBotellas"
        Me.lblBotellas.Size = New System.Drawing.Size(64, 18)
        Me.lblBotellas.TabIndex = 163
        Me.lblBotellas.Text = "Botellas :"
        Me.lblBotellas.Visible = False
        '
        'lblCajas
        '
        Me.lblCajas.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCajas.Location = New System.Drawing.Point(95, 178)
        Me.lblCajas.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCajas.Name = "lblCajas"
        Me.lblCajas.Size = New System.Drawing.Size(49, 18)
        Me.lblCajas.TabIndex = 164
        Me.lblCajas.Text = "Cajas :"
        Me.lblCajas.Visible = False
        '
        'lblUM
        '
        Me.lblUM.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblUM.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblUM.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUM.Location = New System.Drawing.Point(490, 134)
        Me.lblUM.Margin = New System.Windows.Forms.Padding(4)
        Me.lblUM.Name = "lblUM"
        Me.lblUM.Size = New System.Drawing.Size(54, 28)
        Me.lblUM.TabIndex = 169
        '
        'SaldosInicialesEdit
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(559, 341)
        Me.Controls.Add(Me.lblUM)
        Me.Controls.Add(Me.lblCajas)
        Me.Controls.Add(Me.lblBotellas)
        Me.Controls.Add(Me.txtBotellas)
        Me.Controls.Add(Me.txtCajas)
        Me.Controls.Add(Me.txtCostoTotalDolares)
        Me.Controls.Add(Me.txtCostoTotalSoles)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtCostoUnitarioDolares)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtCostoUnitarioSoles)
        Me.Controls.Add(Me.busGeneral)
        Me.Controls.Add(Me.lblStockInicial)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.spAnio)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.deFecha)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.LabelControl4)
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
        Me.Name = "SaldosInicialesEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Saldo Inicial del Producto"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostoUnitarioSoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostoUnitarioDolares.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostoTotalDolares.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostoTotalSoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCajas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBotellas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarLargeButtonItem3 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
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
    Friend WithEvents BarLargeButtonItem4 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spAnio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblStockInicial As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busGeneral As UC_Buscador_Nuevo
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCostoUnitarioDolares As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCostoUnitarioSoles As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCostoTotalDolares As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCostoTotalSoles As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCajas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBotellas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBotellas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCajas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUM As DevExpress.XtraEditors.LabelControl
End Class
