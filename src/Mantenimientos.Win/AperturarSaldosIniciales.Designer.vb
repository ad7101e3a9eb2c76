<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AperturarSaldosIniciales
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AperturarSaldosIniciales))
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnProcesar = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.spAnio = New DevExpress.XtraEditors.SpinEdit()
        Me.btnMin = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spAnio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.BarLargeButtonItem1, Me.lbReferencia, Me.btnProcesar})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnProcesar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnProcesar
        '
        Me.btnProcesar.Caption = "Procesar [F5]"
        Me.btnProcesar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnProcesar.Id = 44
        Me.btnProcesar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnProcesar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnProcesar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnProcesar.LargeGlyph = CType(resources.GetObject("btnProcesar.LargeGlyph"), System.Drawing.Image)
        Me.btnProcesar.Name = "btnProcesar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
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
        Me.lbReferencia.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Near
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
        Me.barDockControlTop.Size = New System.Drawing.Size(489, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 212)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(489, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 176)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(489, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 176)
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style8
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
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.EditValue = 0
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(15, 165)
        Me.MarqueeProgressBarControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.MarqueeProgressBarControl1.MenuManager = Me.BarManager1
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Properties.LookAndFeel.SkinName = "VS2010"
        Me.MarqueeProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(460, 28)
        Me.MarqueeProgressBarControl1.TabIndex = 92
        Me.MarqueeProgressBarControl1.Visible = False
        '
        'cbAlmacen
        '
        Me.cbAlmacen.EnterMoveNextControl = True
        Me.cbAlmacen.Location = New System.Drawing.Point(119, 110)
        Me.cbAlmacen.Margin = New System.Windows.Forms.Padding(4)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cbAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_almacen", "codigo_almacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cbAlmacen.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbAlmacen.Properties.NullText = " [ Todos los Almacenes ]"
        Me.cbAlmacen.Properties.ShowFooter = False
        Me.cbAlmacen.Properties.ShowHeader = False
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(330, 24)
        Me.cbAlmacen.TabIndex = 123
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(39, 114)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl4.TabIndex = 122
        Me.LabelControl4.Text = "Almacén :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(276, 69)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(52, 18)
        Me.LabelControl7.TabIndex = 125
        Me.LabelControl7.Text = "Fecha :"
        '
        'deFecha
        '
        Me.deFecha.EditValue = Nothing
        Me.deFecha.Enabled = False
        Me.deFecha.EnterMoveNextControl = True
        Me.deFecha.Location = New System.Drawing.Point(339, 65)
        Me.deFecha.Margin = New System.Windows.Forms.Padding(4)
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFecha.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.Appearance.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFecha.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFecha.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFecha.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFecha.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFecha.Properties.LookAndFeel.SkinName = "Black"
        Me.deFecha.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFecha.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFecha.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFecha.Size = New System.Drawing.Size(110, 24)
        Me.deFecha.TabIndex = 124
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(73, 69)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 18)
        Me.LabelControl1.TabIndex = 127
        Me.LabelControl1.Text = "Año :"
        '
        'spAnio
        '
        Me.spAnio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spAnio.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.spAnio.Location = New System.Drawing.Point(120, 65)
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
        Me.spAnio.TabIndex = 131
        '
        'btnMin
        '
        Me.btnMin.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMin.Appearance.Options.UseFont = True
        Me.btnMin.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnMin.Location = New System.Drawing.Point(450, -1)
        Me.btnMin.LookAndFeel.SkinName = "Black"
        Me.btnMin.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMin.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(39, 41)
        Me.btnMin.TabIndex = 137
        Me.btnMin.Text = "-"
        '
        'AperturarSaldosIniciales
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(489, 252)
        Me.Controls.Add(Me.btnMin)
        Me.Controls.Add(Me.spAnio)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.deFecha)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.MarqueeProgressBarControl1)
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
        Me.Name = "AperturarSaldosIniciales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Saldos Iniciales"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnProcesar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents MarqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spAnio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnMin As DevExpress.XtraEditors.SimpleButton
End Class
