<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Incidente_Ticket_Gastos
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
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAgregar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblImporteME = New System.Windows.Forms.Label()
        Me.lblImporteMN = New System.Windows.Forms.Label()
        Me.lblImporteTotal = New System.Windows.Forms.Label()
        Me.lblTC = New System.Windows.Forms.Label()
        Me.lblMoneda = New System.Windows.Forms.Label()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.lblConcepto = New System.Windows.Forms.Label()
        Me.txtProveedor = New DevExpress.XtraEditors.TextEdit()
        Me.lblProveedor = New System.Windows.Forms.Label()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbConcepto = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteME = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteMN = New DevExpress.XtraEditors.TextEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbConcepto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteMN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.btnAgregar, Me.btnSalir})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 3
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.RotateWhenVertical = False
        Me.Bar2.Text = "Main menu"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Gastos"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnAgregar
        '
        Me.btnAgregar.Caption = "Agregar"
        Me.btnAgregar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAgregar.Id = 1
        Me.btnAgregar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnAgregar.Name = "btnAgregar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 2
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(632, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 417)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(632, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 381)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(632, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 381)
        '
        'lblImporteME
        '
        Me.lblImporteME.AutoSize = True
        Me.lblImporteME.Location = New System.Drawing.Point(20, 351)
        Me.lblImporteME.Name = "lblImporteME"
        Me.lblImporteME.Size = New System.Drawing.Size(88, 17)
        Me.lblImporteME.TabIndex = 372
        Me.lblImporteME.Text = "Importe ME :"
        '
        'lblImporteMN
        '
        Me.lblImporteMN.AutoSize = True
        Me.lblImporteMN.Location = New System.Drawing.Point(20, 316)
        Me.lblImporteMN.Name = "lblImporteMN"
        Me.lblImporteMN.Size = New System.Drawing.Size(89, 17)
        Me.lblImporteMN.TabIndex = 371
        Me.lblImporteMN.Text = "Importe MN :"
        '
        'lblImporteTotal
        '
        Me.lblImporteTotal.AutoSize = True
        Me.lblImporteTotal.Location = New System.Drawing.Point(20, 280)
        Me.lblImporteTotal.Name = "lblImporteTotal"
        Me.lblImporteTotal.Size = New System.Drawing.Size(100, 17)
        Me.lblImporteTotal.TabIndex = 370
        Me.lblImporteTotal.Text = "Importe Total :"
        '
        'lblTC
        '
        Me.lblTC.AutoSize = True
        Me.lblTC.Location = New System.Drawing.Point(20, 241)
        Me.lblTC.Name = "lblTC"
        Me.lblTC.Size = New System.Drawing.Size(46, 17)
        Me.lblTC.TabIndex = 369
        Me.lblTC.Text = "T. C. :"
        '
        'lblMoneda
        '
        Me.lblMoneda.AutoSize = True
        Me.lblMoneda.Location = New System.Drawing.Point(20, 206)
        Me.lblMoneda.Name = "lblMoneda"
        Me.lblMoneda.Size = New System.Drawing.Size(65, 17)
        Me.lblMoneda.TabIndex = 368
        Me.lblMoneda.Text = "Moneda :"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'deFecha
        '
        Me.deFecha.EditValue = Nothing
        Me.deFecha.Location = New System.Drawing.Point(125, 162)
        Me.deFecha.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deFecha.MenuManager = Me.BarManager1
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Size = New System.Drawing.Size(215, 22)
        Me.deFecha.TabIndex = 367
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New System.Drawing.Point(125, 122)
        Me.txtDescripcion.MenuManager = Me.BarManager1
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.MaxLength = 250
        Me.txtDescripcion.Size = New System.Drawing.Size(435, 22)
        Me.txtDescripcion.TabIndex = 366
        '
        'lblFecha
        '
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Location = New System.Drawing.Point(20, 168)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(57, 17)
        Me.lblFecha.TabIndex = 364
        Me.lblFecha.Text = "Fecha  :"
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(20, 122)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(87, 17)
        Me.lblDescripcion.TabIndex = 363
        Me.lblDescripcion.Text = "Descripción :"
        '
        'lblConcepto
        '
        Me.lblConcepto.AutoSize = True
        Me.lblConcepto.Location = New System.Drawing.Point(20, 85)
        Me.lblConcepto.Name = "lblConcepto"
        Me.lblConcepto.Size = New System.Drawing.Size(73, 17)
        Me.lblConcepto.TabIndex = 362
        Me.lblConcepto.Text = "Concepto:"
        '
        'txtProveedor
        '
        Me.txtProveedor.Location = New System.Drawing.Point(125, 48)
        Me.txtProveedor.MenuManager = Me.BarManager1
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Properties.MaxLength = 100
        Me.txtProveedor.Size = New System.Drawing.Size(435, 22)
        Me.txtProveedor.TabIndex = 361
        '
        'lblProveedor
        '
        Me.lblProveedor.AutoSize = True
        Me.lblProveedor.Location = New System.Drawing.Point(20, 52)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(81, 17)
        Me.lblProveedor.TabIndex = 360
        Me.lblProveedor.Text = "Proveedor :"
        '
        'cbMoneda
        '
        Me.cbMoneda.EnterMoveNextControl = True
        Me.cbMoneda.Location = New System.Drawing.Point(125, 199)
        Me.cbMoneda.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.Appearance.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbMoneda.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbMoneda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMoneda.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbMoneda.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMoneda.Properties.NullText = ""
        Me.cbMoneda.Properties.ShowFooter = False
        Me.cbMoneda.Properties.ShowHeader = False
        Me.cbMoneda.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Size = New System.Drawing.Size(215, 24)
        Me.cbMoneda.TabIndex = 382
        '
        'cbConcepto
        '
        Me.cbConcepto.EnterMoveNextControl = True
        Me.cbConcepto.Location = New System.Drawing.Point(125, 80)
        Me.cbConcepto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbConcepto.Name = "cbConcepto"
        Me.cbConcepto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConcepto.Properties.Appearance.Options.UseFont = True
        Me.cbConcepto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConcepto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbConcepto.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConcepto.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbConcepto.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConcepto.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbConcepto.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConcepto.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbConcepto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbConcepto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbConcepto.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbConcepto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbConcepto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idconcepto", "idconcepto", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("concepto", "concepto")})
        Me.cbConcepto.Properties.DisplayMember = "concepto"
        Me.cbConcepto.Properties.LookAndFeel.SkinName = "Black"
        Me.cbConcepto.Properties.NullText = ""
        Me.cbConcepto.Properties.ShowFooter = False
        Me.cbConcepto.Properties.ShowHeader = False
        Me.cbConcepto.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbConcepto.Properties.ValueMember = "idconcepto"
        Me.cbConcepto.Size = New System.Drawing.Size(435, 24)
        Me.cbConcepto.TabIndex = 388
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTipoCambio.EnterMoveNextControl = True
        Me.txtTipoCambio.Location = New System.Drawing.Point(125, 234)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.Appearance.Options.UseFont = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambio.Properties.DisplayFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.EditFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTipoCambio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTipoCambio.Properties.Mask.EditMask = "n4"
        Me.txtTipoCambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTipoCambio.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTipoCambio.Properties.MaxLength = 20
        Me.txtTipoCambio.Size = New System.Drawing.Size(117, 24)
        Me.txtTipoCambio.TabIndex = 5567
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtImporteTotal.EnterMoveNextControl = True
        Me.txtImporteTotal.Location = New System.Drawing.Point(125, 273)
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteTotal.Properties.Appearance.Options.UseFont = True
        Me.txtImporteTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporteTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtImporteTotal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtImporteTotal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtImporteTotal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtImporteTotal.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteTotal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteTotal.Properties.DisplayFormat.FormatString = "n4"
        Me.txtImporteTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteTotal.Properties.EditFormat.FormatString = "n4"
        Me.txtImporteTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteTotal.Properties.LookAndFeel.SkinName = "Black"
        Me.txtImporteTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtImporteTotal.Properties.Mask.EditMask = "n4"
        Me.txtImporteTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImporteTotal.Properties.MaxLength = 20
        Me.txtImporteTotal.Size = New System.Drawing.Size(117, 24)
        Me.txtImporteTotal.TabIndex = 5568
        '
        'txtImporteME
        '
        Me.txtImporteME.Enabled = False
        Me.txtImporteME.Location = New System.Drawing.Point(125, 348)
        Me.txtImporteME.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtImporteME.MenuManager = Me.BarManager1
        Me.txtImporteME.Name = "txtImporteME"
        Me.txtImporteME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtImporteME.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteME.Properties.Mask.EditMask = "f2"
        Me.txtImporteME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteME.Size = New System.Drawing.Size(117, 22)
        Me.txtImporteME.TabIndex = 5576
        '
        'txtImporteMN
        '
        Me.txtImporteMN.Enabled = False
        Me.txtImporteMN.Location = New System.Drawing.Point(125, 313)
        Me.txtImporteMN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtImporteMN.MenuManager = Me.BarManager1
        Me.txtImporteMN.Name = "txtImporteMN"
        Me.txtImporteMN.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtImporteMN.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteMN.Properties.Mask.EditMask = "f2"
        Me.txtImporteMN.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteMN.Size = New System.Drawing.Size(117, 22)
        Me.txtImporteMN.TabIndex = 5575
        '
        'Man_Incidente_Ticket_Gastos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 457)
        Me.Controls.Add(Me.txtImporteME)
        Me.Controls.Add(Me.txtImporteMN)
        Me.Controls.Add(Me.txtImporteTotal)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.cbConcepto)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.lblImporteME)
        Me.Controls.Add(Me.lblImporteMN)
        Me.Controls.Add(Me.lblImporteTotal)
        Me.Controls.Add(Me.lblTC)
        Me.Controls.Add(Me.lblMoneda)
        Me.Controls.Add(Me.deFecha)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.lblFecha)
        Me.Controls.Add(Me.lblDescripcion)
        Me.Controls.Add(Me.lblConcepto)
        Me.Controls.Add(Me.txtProveedor)
        Me.Controls.Add(Me.lblProveedor)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Man_Incidente_Ticket_Gastos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importaciones Gastos"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbConcepto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteMN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnAgregar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblImporteME As System.Windows.Forms.Label
    Friend WithEvents lblImporteMN As System.Windows.Forms.Label
    Friend WithEvents lblImporteTotal As System.Windows.Forms.Label
    Friend WithEvents lblTC As System.Windows.Forms.Label
    Friend WithEvents lblMoneda As System.Windows.Forms.Label
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents lblConcepto As System.Windows.Forms.Label
    Friend WithEvents txtProveedor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProveedor As System.Windows.Forms.Label
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents cbConcepto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtImporteTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteMN As DevExpress.XtraEditors.TextEdit
End Class
