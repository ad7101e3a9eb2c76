<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tran_Documento_Venta_No_Registrado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Documento_Venta_No_Registrado))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnPartida = New DevExpress.XtraBars.BarCheckItem()
        Me.btnConcepto = New DevExpress.XtraBars.BarCheckItem()
        Me.btnCuenta = New DevExpress.XtraBars.BarCheckItem()
        Me.btnProducto = New DevExpress.XtraBars.BarCheckItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.txtSubTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lbGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.txtDscto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidad = New DevExpress.XtraEditors.TextEdit()
        Me.lblcantidad = New DevExpress.XtraEditors.LabelControl()
        Me.txtPU = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcDscto = New DevExpress.XtraEditors.TextEdit()
        Me.lbICE = New DevExpress.XtraEditors.LabelControl()
        Me.chInafecto = New DevExpress.XtraEditors.CheckEdit()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtStock = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtCajas = New DevExpress.XtraEditors.TextEdit()
        Me.txtBotellas = New DevExpress.XtraEditors.TextEdit()
        Me.lblCajas = New DevExpress.XtraEditors.LabelControl()
        Me.lblBotellas = New DevExpress.XtraEditors.LabelControl()
        Me.chkTitulo = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDscto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImpuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcDscto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chInafecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCajas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBotellas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTitulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnGrabar, Me.btnPartida, Me.btnConcepto, Me.btnCuenta, Me.btnProducto})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPartida), New DevExpress.XtraBars.LinkPersistInfo(Me.btnConcepto, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCuenta, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnProducto, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnPartida
        '
        Me.btnPartida.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnPartida.Appearance.Options.UseFont = True
        Me.btnPartida.Caption = "Partida [F1]"
        Me.btnPartida.GroupIndex = 1
        Me.btnPartida.Id = 50
        Me.btnPartida.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(System.Windows.Forms.Keys.F1, System.Windows.Forms.Keys))
        Me.btnPartida.Name = "btnPartida"
        '
        'btnConcepto
        '
        Me.btnConcepto.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnConcepto.Appearance.Options.UseFont = True
        Me.btnConcepto.Caption = "Concepto [F2]"
        Me.btnConcepto.GroupIndex = 1
        Me.btnConcepto.Id = 51
        Me.btnConcepto.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys))
        Me.btnConcepto.Name = "btnConcepto"
        '
        'btnCuenta
        '
        Me.btnCuenta.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCuenta.Appearance.Options.UseFont = True
        Me.btnCuenta.Caption = "Cuenta [F3]"
        Me.btnCuenta.GroupIndex = 1
        Me.btnCuenta.Id = 52
        Me.btnCuenta.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(System.Windows.Forms.Keys.F3, System.Windows.Forms.Keys))
        Me.btnCuenta.Name = "btnCuenta"
        '
        'btnProducto
        '
        Me.btnProducto.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnProducto.Appearance.Options.UseFont = True
        Me.btnProducto.Caption = "Producto [F4]"
        Me.btnProducto.Checked = True
        Me.btnProducto.GroupIndex = 1
        Me.btnProducto.Id = 53
        Me.btnProducto.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(System.Windows.Forms.Keys.F4, System.Windows.Forms.Keys))
        Me.btnProducto.Name = "btnProducto"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType(System.Windows.Forms.Keys.F5, System.Windows.Forms.Keys))
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "[ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 44
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(534, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 211)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(534, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 211)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(534, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 211)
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
        'txtSubTotal
        '
        Me.txtSubTotal.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSubTotal.Enabled = False
        Me.txtSubTotal.EnterMoveNextControl = True
        Me.txtSubTotal.Location = New System.Drawing.Point(97, 147)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSubTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSubTotal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtSubTotal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSubTotal.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtSubTotal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSubTotal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSubTotal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotal.Properties.DisplayFormat.FormatString = "n"
        Me.txtSubTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSubTotal.Properties.EditFormat.FormatString = "n"
        Me.txtSubTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSubTotal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSubTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSubTotal.Properties.Mask.EditMask = "n"
        Me.txtSubTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSubTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtSubTotal.Properties.MaxLength = 20
        Me.txtSubTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtSubTotal.TabIndex = 6
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(31, 150)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl6.TabIndex = 177
        Me.LabelControl6.Text = "SubTotal :"
        '
        'lbGeneral
        '
        Me.lbGeneral.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGeneral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbGeneral.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbGeneral.Location = New System.Drawing.Point(16, 11)
        Me.lbGeneral.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Size = New System.Drawing.Size(74, 16)
        Me.lbGeneral.TabIndex = 130
        Me.lbGeneral.Text = "Producto :"
        '
        'txtDscto
        '
        Me.txtDscto.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtDscto.Enabled = False
        Me.txtDscto.EnterMoveNextControl = True
        Me.txtDscto.Location = New System.Drawing.Point(421, 148)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDscto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDscto.Properties.Appearance.Options.UseBackColor = True
        Me.txtDscto.Properties.Appearance.Options.UseFont = True
        Me.txtDscto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDscto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDscto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDscto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtDscto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtDscto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtDscto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtDscto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDscto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtDscto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDscto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDscto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDscto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDscto.Properties.DisplayFormat.FormatString = "n"
        Me.txtDscto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDscto.Properties.EditFormat.FormatString = "n"
        Me.txtDscto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDscto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDscto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDscto.Properties.Mask.EditMask = "n"
        Me.txtDscto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDscto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDscto.Properties.MaxLength = 20
        Me.txtDscto.Size = New System.Drawing.Size(100, 22)
        Me.txtDscto.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(375, 151)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl1.TabIndex = 234
        Me.LabelControl1.Text = "Dscto :"
        '
        'txtTotal
        '
        Me.txtTotal.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotal.Enabled = False
        Me.txtTotal.EnterMoveNextControl = True
        Me.txtTotal.Location = New System.Drawing.Point(97, 175)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtTotal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotal.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTotal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Properties.EditFormat.FormatString = "n"
        Me.txtTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotal.Properties.Mask.EditMask = "n"
        Me.txtTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTotal.Properties.MaxLength = 20
        Me.txtTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtTotal.TabIndex = 8
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(54, 178)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl2.TabIndex = 238
        Me.LabelControl2.Text = "Total :"
        '
        'txtImpuesto
        '
        Me.txtImpuesto.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtImpuesto.Enabled = False
        Me.txtImpuesto.EnterMoveNextControl = True
        Me.txtImpuesto.Location = New System.Drawing.Point(421, 175)
        Me.txtImpuesto.Name = "txtImpuesto"
        Me.txtImpuesto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImpuesto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpuesto.Properties.Appearance.Options.UseBackColor = True
        Me.txtImpuesto.Properties.Appearance.Options.UseFont = True
        Me.txtImpuesto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImpuesto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImpuesto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImpuesto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtImpuesto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtImpuesto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtImpuesto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImpuesto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImpuesto.Properties.DisplayFormat.FormatString = "n"
        Me.txtImpuesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImpuesto.Properties.EditFormat.FormatString = "n"
        Me.txtImpuesto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImpuesto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtImpuesto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtImpuesto.Properties.Mask.EditMask = "n"
        Me.txtImpuesto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImpuesto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImpuesto.Properties.MaxLength = 20
        Me.txtImpuesto.Size = New System.Drawing.Size(100, 22)
        Me.txtImpuesto.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(356, 181)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl3.TabIndex = 236
        Me.LabelControl3.Text = "Impuesto :"
        '
        'txtCantidad
        '
        Me.txtCantidad.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtCantidad.EnterMoveNextControl = True
        Me.txtCantidad.Location = New System.Drawing.Point(421, 91)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantidad.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidad.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCantidad.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtCantidad.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtCantidad.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCantidad.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCantidad.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCantidad.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCantidad.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCantidad.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidad.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantidad.Properties.DisplayFormat.FormatString = "n"
        Me.txtCantidad.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Properties.EditFormat.FormatString = "n"
        Me.txtCantidad.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCantidad.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCantidad.Properties.Mask.EditMask = "n"
        Me.txtCantidad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantidad.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantidad.Properties.MaxLength = 20
        Me.txtCantidad.Size = New System.Drawing.Size(100, 22)
        Me.txtCantidad.TabIndex = 3
        '
        'lblcantidad
        '
        Me.lblcantidad.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcantidad.Location = New System.Drawing.Point(382, 94)
        Me.lblcantidad.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblcantidad.Name = "lblcantidad"
        Me.lblcantidad.Size = New System.Drawing.Size(35, 16)
        Me.lblcantidad.TabIndex = 242
        Me.lblcantidad.Text = "Cant :"
        '
        'txtPU
        '
        Me.txtPU.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtPU.EnterMoveNextControl = True
        Me.txtPU.Location = New System.Drawing.Point(97, 91)
        Me.txtPU.Name = "txtPU"
        Me.txtPU.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPU.Properties.Appearance.Options.UseFont = True
        Me.txtPU.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtPU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtPU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPU.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPU.Properties.DisplayFormat.FormatString = "n"
        Me.txtPU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPU.Properties.EditFormat.FormatString = "n"
        Me.txtPU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPU.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPU.Properties.Mask.EditMask = "n"
        Me.txtPU.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPU.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPU.Properties.MaxLength = 20
        Me.txtPU.Size = New System.Drawing.Size(100, 22)
        Me.txtPU.TabIndex = 4
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(56, 94)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl7.TabIndex = 240
        Me.LabelControl7.Text = "P.U. :"
        '
        'txtPorcDscto
        '
        Me.txtPorcDscto.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtPorcDscto.EnterMoveNextControl = True
        Me.txtPorcDscto.Location = New System.Drawing.Point(97, 119)
        Me.txtPorcDscto.Name = "txtPorcDscto"
        Me.txtPorcDscto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcDscto.Properties.Appearance.Options.UseFont = True
        Me.txtPorcDscto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorcDscto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcDscto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPorcDscto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtPorcDscto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtPorcDscto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPorcDscto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPorcDscto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcDscto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPorcDscto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPorcDscto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPorcDscto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcDscto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPorcDscto.Properties.DisplayFormat.FormatString = "n"
        Me.txtPorcDscto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorcDscto.Properties.EditFormat.FormatString = "n"
        Me.txtPorcDscto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorcDscto.Properties.LookAndFeel.SkinName = "Black"
        Me.txtPorcDscto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPorcDscto.Properties.Mask.EditMask = "n"
        Me.txtPorcDscto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcDscto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPorcDscto.Properties.MaxLength = 20
        Me.txtPorcDscto.Size = New System.Drawing.Size(100, 22)
        Me.txtPorcDscto.TabIndex = 5
        '
        'lbICE
        '
        Me.lbICE.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbICE.Location = New System.Drawing.Point(32, 122)
        Me.lbICE.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbICE.Name = "lbICE"
        Me.lbICE.Size = New System.Drawing.Size(58, 16)
        Me.lbICE.TabIndex = 254
        Me.lbICE.Text = "% Dscto :"
        '
        'chInafecto
        '
        Me.chInafecto.EditValue = "N"
        Me.chInafecto.EnterMoveNextControl = True
        Me.chInafecto.Location = New System.Drawing.Point(203, 92)
        Me.chInafecto.Name = "chInafecto"
        Me.chInafecto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chInafecto.Properties.Appearance.Options.UseFont = True
        Me.chInafecto.Properties.Caption = "Inafecto"
        Me.chInafecto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chInafecto.Properties.LookAndFeel.SkinName = "Black"
        Me.chInafecto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chInafecto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chInafecto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chInafecto.Properties.ValueChecked = "S"
        Me.chInafecto.Properties.ValueUnchecked = "N"
        Me.chInafecto.Size = New System.Drawing.Size(84, 22)
        Me.chInafecto.TabIndex = 8
        Me.chInafecto.TabStop = False
        '
        'txtGlosa
        '
        Me.txtGlosa.EditValue = ""
        Me.txtGlosa.EnterMoveNextControl = True
        Me.txtGlosa.Location = New System.Drawing.Point(97, 37)
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGlosa.Properties.Appearance.Options.UseFont = True
        Me.txtGlosa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGlosa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Properties.LookAndFeel.SkinName = "Black"
        Me.txtGlosa.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGlosa.Size = New System.Drawing.Size(424, 22)
        Me.txtGlosa.TabIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(48, 40)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl5.TabIndex = 260
        Me.LabelControl5.Text = "Glosa :"
        '
        'txtStock
        '
        Me.txtStock.EditValue = "0.00"
        Me.txtStock.Enabled = False
        Me.txtStock.Location = New System.Drawing.Point(421, 120)
        Me.txtStock.MenuManager = Me.BarManager1
        Me.txtStock.Name = "txtStock"
        Me.txtStock.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtStock.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStock.Properties.Appearance.Options.UseBackColor = True
        Me.txtStock.Properties.Appearance.Options.UseFont = True
        Me.txtStock.Properties.Appearance.Options.UseTextOptions = True
        Me.txtStock.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtStock.Properties.Mask.EditMask = "n"
        Me.txtStock.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtStock.Size = New System.Drawing.Size(100, 22)
        Me.txtStock.TabIndex = 265
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl8.Location = New System.Drawing.Point(344, 122)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl8.TabIndex = 266
        Me.LabelControl8.Text = "Stock Alm. :"
        '
        'busGeneral
        '
        Me.busGeneral.Agregar = False
        Me.busGeneral.CargarTodo = True
        Me.busGeneral.Codigo = Nothing
        Me.busGeneral.Descripcion = Nothing
        Me.busGeneral.Editar = False
        Me.busGeneral.Filtro = Nothing
        Me.busGeneral.Flag_Masivo = False
        Me.busGeneral.Flag_Sede_Central = False
        Me.busGeneral.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.busGeneral.Location = New System.Drawing.Point(97, 9)
        Me.busGeneral.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.busGeneral.Mostrar_Codigo = False
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Siguiente_Control = True
        Me.busGeneral.Size = New System.Drawing.Size(424, 22)
        Me.busGeneral.TabIndex = 0
        Me.busGeneral.Tabla = Nothing
        Me.busGeneral.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Producto
        Me.busGeneral.VerRegistro = False
        '
        'txtCajas
        '
        Me.txtCajas.EditValue = "0"
        Me.txtCajas.EnterMoveNextControl = True
        Me.txtCajas.Location = New System.Drawing.Point(96, 65)
        Me.txtCajas.MenuManager = Me.BarManager1
        Me.txtCajas.Name = "txtCajas"
        Me.txtCajas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtCajas.Properties.Appearance.Options.UseFont = True
        Me.txtCajas.Properties.DisplayFormat.FormatString = "0"
        Me.txtCajas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCajas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCajas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCajas.Size = New System.Drawing.Size(43, 22)
        Me.txtCajas.TabIndex = 2
        Me.txtCajas.Visible = False
        '
        'txtBotellas
        '
        Me.txtBotellas.EditValue = "0"
        Me.txtBotellas.EnterMoveNextControl = True
        Me.txtBotellas.Location = New System.Drawing.Point(183, 65)
        Me.txtBotellas.MenuManager = Me.BarManager1
        Me.txtBotellas.Name = "txtBotellas"
        Me.txtBotellas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtBotellas.Properties.Appearance.Options.UseFont = True
        Me.txtBotellas.Properties.DisplayFormat.FormatString = "0"
        Me.txtBotellas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBotellas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBotellas.Properties.Mask.EditMask = "0"
        Me.txtBotellas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtBotellas.Size = New System.Drawing.Size(43, 22)
        Me.txtBotellas.TabIndex = 3
        Me.txtBotellas.Visible = False
        '
        'lblCajas
        '
        Me.lblCajas.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblCajas.Location = New System.Drawing.Point(49, 68)
        Me.lblCajas.Name = "lblCajas"
        Me.lblCajas.Size = New System.Drawing.Size(41, 16)
        Me.lblCajas.TabIndex = 278
        Me.lblCajas.Text = "Cajas :"
        Me.lblCajas.Visible = False
        '
        'lblBotellas
        '
        Me.lblBotellas.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblBotellas.Location = New System.Drawing.Point(148, 67)
        Me.lblBotellas.Name = "lblBotellas"
        Me.lblBotellas.Size = New System.Drawing.Size(32, 16)
        Me.lblBotellas.TabIndex = 279
        Me.lblBotellas.Text = "Bot. :"
        Me.lblBotellas.Visible = False
        '
        'chkTitulo
        '
        Me.chkTitulo.Location = New System.Drawing.Point(203, 175)
        Me.chkTitulo.Name = "chkTitulo"
        Me.chkTitulo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTitulo.Properties.Appearance.Options.UseFont = True
        Me.chkTitulo.Properties.Caption = "Titulo Gratuito"
        Me.chkTitulo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkTitulo.Properties.LookAndFeel.SkinName = "Black"
        Me.chkTitulo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkTitulo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTitulo.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkTitulo.Size = New System.Drawing.Size(118, 22)
        Me.chkTitulo.TabIndex = 284
        Me.chkTitulo.TabStop = False
        '
        'Tran_Documento_Venta_No_Registrado
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(534, 245)
        Me.Controls.Add(Me.chkTitulo)
        Me.Controls.Add(Me.lblBotellas)
        Me.Controls.Add(Me.lblCajas)
        Me.Controls.Add(Me.txtBotellas)
        Me.Controls.Add(Me.txtCajas)
        Me.Controls.Add(Me.busGeneral)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtStock)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.chInafecto)
        Me.Controls.Add(Me.txtPorcDscto)
        Me.Controls.Add(Me.lbICE)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.lblcantidad)
        Me.Controls.Add(Me.txtPU)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtImpuesto)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtSubTotal)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lbGeneral)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tran_Documento_Venta_No_Registrado"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Venta"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDscto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcDscto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chInafecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCajas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBotellas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTitulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents txtSubTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbGeneral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPartida As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnConcepto As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnCuenta As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents txtDscto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImpuesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblcantidad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPU As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcDscto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbICE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnProducto As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chInafecto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStock As DevExpress.XtraEditors.TextEdit
    Friend WithEvents busGeneral As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblBotellas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCajas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBotellas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCajas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTitulo As DevExpress.XtraEditors.CheckEdit
End Class
