Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CierreDeposito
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
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnLiberar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalVentasUSSNroOperacion = New DevExpress.XtraEditors.TextEdit()
        Me.cboFechaDeposito = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalVentasSSNroOperacion = New DevExpress.XtraEditors.TextEdit()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cboEstadoEfectivo = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboTotalVentasUSSCtaDepositar = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboTotalVentasSSCtaDepositar = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtTotalVentasUSSEfectivoDepositar = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalVentasSSEfectivoDepositar = New DevExpress.XtraEditors.TextEdit()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCambioFechaDeposito = New DevExpress.XtraBars.BarLargeButtonItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVentasUSSNroOperacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFechaDeposito.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFechaDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVentasSSNroOperacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEstadoEfectivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTotalVentasUSSCtaDepositar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTotalVentasSSCtaDepositar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVentasUSSEfectivoDepositar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVentasSSEfectivoDepositar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.BarStaticItem2, Me.btnSalir, Me.btnImprimir, Me.btnLiberar, Me.btnCambioFechaDeposito})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLiberar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCambioFechaDeposito)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Caption = "Grabar"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 1
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.accept1
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 4
        Me.btnImprimir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.printer1
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnLiberar
        '
        Me.btnLiberar.Caption = "Abrir ""Cierre Caja"""
        Me.btnLiberar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnLiberar.Id = 5
        Me.btnLiberar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.accept2
        Me.btnLiberar.Name = "btnLiberar"
        Me.btnLiberar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem2, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Near
        Me.BarStaticItem2.Border = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.BarStaticItem2.Caption = "Efectivo"
        Me.BarStaticItem2.Glyph = Global.Mantenimientos.Win.My.Resources.Resources.dollar_currency_sign
        Me.BarStaticItem2.Id = 2
        Me.BarStaticItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Size = New System.Drawing.Size(894, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 208)
        Me.barDockControlBottom.Size = New System.Drawing.Size(894, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 178)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(894, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 178)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Location = New System.Drawing.Point(13, 108)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(134, 16)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Total de Ventas (U$$)"
        '
        'txtTotalVentasUSSNroOperacion
        '
        Me.txtTotalVentasUSSNroOperacion.Location = New System.Drawing.Point(715, 105)
        Me.txtTotalVentasUSSNroOperacion.MenuManager = Me.BarManager1
        Me.txtTotalVentasUSSNroOperacion.Name = "txtTotalVentasUSSNroOperacion"
        Me.txtTotalVentasUSSNroOperacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtTotalVentasUSSNroOperacion.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasUSSNroOperacion.Size = New System.Drawing.Size(154, 22)
        Me.txtTotalVentasUSSNroOperacion.TabIndex = 6
        '
        'cboFechaDeposito
        '
        Me.cboFechaDeposito.EditValue = Nothing
        Me.cboFechaDeposito.Location = New System.Drawing.Point(155, 47)
        Me.cboFechaDeposito.MenuManager = Me.BarManager1
        Me.cboFechaDeposito.Name = "cboFechaDeposito"
        Me.cboFechaDeposito.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboFechaDeposito.Properties.Appearance.Options.UseFont = True
        Me.cboFechaDeposito.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFechaDeposito.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFechaDeposito.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.cboFechaDeposito.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboFechaDeposito.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboFechaDeposito.Size = New System.Drawing.Size(190, 22)
        Me.cboFechaDeposito.TabIndex = 7
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Location = New System.Drawing.Point(29, 50)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Fecha de Deposito"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Location = New System.Drawing.Point(22, 134)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Total de Ventas (S/)"
        '
        'txtTotalVentasSSNroOperacion
        '
        Me.txtTotalVentasSSNroOperacion.Location = New System.Drawing.Point(715, 131)
        Me.txtTotalVentasSSNroOperacion.MenuManager = Me.BarManager1
        Me.txtTotalVentasSSNroOperacion.Name = "txtTotalVentasSSNroOperacion"
        Me.txtTotalVentasSSNroOperacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtTotalVentasSSNroOperacion.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasSSNroOperacion.Size = New System.Drawing.Size(154, 22)
        Me.txtTotalVentasSSNroOperacion.TabIndex = 14
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(155, 165)
        Me.txtObservacion.MenuManager = Me.BarManager1
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtObservacion.Properties.Appearance.Options.UseFont = True
        Me.txtObservacion.Size = New System.Drawing.Size(714, 22)
        Me.txtObservacion.TabIndex = 15
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Location = New System.Drawing.Point(487, 50)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl4.TabIndex = 16
        Me.LabelControl4.Text = "Estado"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Location = New System.Drawing.Point(156, 86)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "Efectivo a Depositar"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Location = New System.Drawing.Point(424, 86)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(121, 16)
        Me.LabelControl6.TabIndex = 18
        Me.LabelControl6.Text = "Cuenta a Depositar"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Location = New System.Drawing.Point(719, 84)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(144, 16)
        Me.LabelControl7.TabIndex = 19
        Me.LabelControl7.Text = "Número de  Operacion"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Location = New System.Drawing.Point(67, 168)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl8.TabIndex = 20
        Me.LabelControl8.Text = "Observacion"
        '
        'cboEstadoEfectivo
        '
        Me.cboEstadoEfectivo.Location = New System.Drawing.Point(567, 46)
        Me.cboEstadoEfectivo.Name = "cboEstadoEfectivo"
        Me.cboEstadoEfectivo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEstadoEfectivo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_estado", "codigo_estado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("estado", "estado"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id_color", "id_color", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idauditoria", "idauditoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
        Me.cboEstadoEfectivo.Properties.DisplayMember = "estado"
        Me.cboEstadoEfectivo.Properties.LookAndFeel.SkinName = "Black"
        Me.cboEstadoEfectivo.Properties.NullText = ""
        Me.cboEstadoEfectivo.Properties.ValueMember = "codigo_estado"
        Me.cboEstadoEfectivo.Size = New System.Drawing.Size(154, 20)
        Me.cboEstadoEfectivo.TabIndex = 25
        '
        'cboTotalVentasUSSCtaDepositar
        '
        Me.cboTotalVentasUSSCtaDepositar.Location = New System.Drawing.Point(305, 107)
        Me.cboTotalVentasUSSCtaDepositar.Name = "cboTotalVentasUSSCtaDepositar"
        Me.cboTotalVentasUSSCtaDepositar.Properties.Appearance.Options.UseFont = True
        Me.cboTotalVentasUSSCtaDepositar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTotalVentasUSSCtaDepositar.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LLAVE", "LLAVE", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CODIGO_BANCO", "CODIGO_BANCO", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUENTA_BANCO", "CUENTA_BANCO", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DESCRIPCION", "DESCRIPCION"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUENTA", "CUENTA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CODIGO_MONEDA", "CODIGO_MONEDA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
        Me.cboTotalVentasUSSCtaDepositar.Properties.DisplayMember = "DESCRIPCION"
        Me.cboTotalVentasUSSCtaDepositar.Properties.LookAndFeel.SkinName = "Black"
        Me.cboTotalVentasUSSCtaDepositar.Properties.NullText = " [ Cuenta en Dolares ]"
        Me.cboTotalVentasUSSCtaDepositar.Properties.ShowFooter = False
        Me.cboTotalVentasUSSCtaDepositar.Properties.ShowHeader = False
        Me.cboTotalVentasUSSCtaDepositar.Properties.ValueMember = "LLAVE"
        Me.cboTotalVentasUSSCtaDepositar.Size = New System.Drawing.Size(391, 20)
        Me.cboTotalVentasUSSCtaDepositar.TabIndex = 30
        '
        'cboTotalVentasSSCtaDepositar
        '
        Me.cboTotalVentasSSCtaDepositar.Location = New System.Drawing.Point(305, 133)
        Me.cboTotalVentasSSCtaDepositar.MenuManager = Me.BarManager1
        Me.cboTotalVentasSSCtaDepositar.Name = "cboTotalVentasSSCtaDepositar"
        Me.cboTotalVentasSSCtaDepositar.Properties.Appearance.Options.UseFont = True
        Me.cboTotalVentasSSCtaDepositar.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboTotalVentasSSCtaDepositar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTotalVentasSSCtaDepositar.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LLAVE", "LLAVE", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CODIGO_BANCO", "CODIGO_BANCO", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUENTA_BANCO", "CUENTA_BANCO", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DESCRIPCION", "DESCRIPCION"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUENTA", "CUENTA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CODIGO_MONEDA", "CODIGO_MONEDA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
        Me.cboTotalVentasSSCtaDepositar.Properties.DisplayMember = "DESCRIPCION"
        Me.cboTotalVentasSSCtaDepositar.Properties.LookAndFeel.SkinName = "Black"
        Me.cboTotalVentasSSCtaDepositar.Properties.NullText = " [ Cuenta en Soles ]"
        Me.cboTotalVentasSSCtaDepositar.Properties.ShowFooter = False
        Me.cboTotalVentasSSCtaDepositar.Properties.ShowHeader = False
        Me.cboTotalVentasSSCtaDepositar.Properties.ValueMember = "LLAVE"
        Me.cboTotalVentasSSCtaDepositar.Size = New System.Drawing.Size(391, 20)
        Me.cboTotalVentasSSCtaDepositar.TabIndex = 35
        '
        'txtTotalVentasUSSEfectivoDepositar
        '
        Me.txtTotalVentasUSSEfectivoDepositar.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotalVentasUSSEfectivoDepositar.Enabled = False
        Me.txtTotalVentasUSSEfectivoDepositar.EnterMoveNextControl = True
        Me.txtTotalVentasUSSEfectivoDepositar.Location = New System.Drawing.Point(155, 105)
        Me.txtTotalVentasUSSEfectivoDepositar.Name = "txtTotalVentasUSSEfectivoDepositar"
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.EditFormat.FormatString = "n"
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.Mask.EditMask = "n"
        Me.txtTotalVentasUSSEfectivoDepositar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalVentasUSSEfectivoDepositar.RightToLeft = System.Windows.Forms.RightToLeft.[No]
        Me.txtTotalVentasUSSEfectivoDepositar.Size = New System.Drawing.Size(136, 22)
        Me.txtTotalVentasUSSEfectivoDepositar.TabIndex = 46
        '
        'txtTotalVentasSSEfectivoDepositar
        '
        Me.txtTotalVentasSSEfectivoDepositar.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotalVentasSSEfectivoDepositar.Enabled = False
        Me.txtTotalVentasSSEfectivoDepositar.EnterMoveNextControl = True
        Me.txtTotalVentasSSEfectivoDepositar.Location = New System.Drawing.Point(155, 131)
        Me.txtTotalVentasSSEfectivoDepositar.Name = "txtTotalVentasSSEfectivoDepositar"
        Me.txtTotalVentasSSEfectivoDepositar.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSEfectivoDepositar.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasSSEfectivoDepositar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalVentasSSEfectivoDepositar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotalVentasSSEfectivoDepositar.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTotalVentasSSEfectivoDepositar.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalVentasSSEfectivoDepositar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasSSEfectivoDepositar.Properties.EditFormat.FormatString = "n"
        Me.txtTotalVentasSSEfectivoDepositar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasSSEfectivoDepositar.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotalVentasSSEfectivoDepositar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotalVentasSSEfectivoDepositar.Properties.Mask.EditMask = "n"
        Me.txtTotalVentasSSEfectivoDepositar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalVentasSSEfectivoDepositar.RightToLeft = System.Windows.Forms.RightToLeft.[No]
        Me.txtTotalVentasSSEfectivoDepositar.Size = New System.Drawing.Size(136, 22)
        Me.txtTotalVentasSSEfectivoDepositar.TabIndex = 47
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-239, 370)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 53
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'btnCambioFechaDeposito
        '
        Me.btnCambioFechaDeposito.Caption = "Cambio ""Fecha Deposito"""
        Me.btnCambioFechaDeposito.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnCambioFechaDeposito.Id = 6
        Me.btnCambioFechaDeposito.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources._event
        Me.btnCambioFechaDeposito.Name = "btnCambioFechaDeposito"
        '
        'CierreDeposito
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(894, 242)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.txtTotalVentasSSEfectivoDepositar)
        Me.Controls.Add(Me.txtTotalVentasUSSEfectivoDepositar)
        Me.Controls.Add(Me.cboTotalVentasSSCtaDepositar)
        Me.Controls.Add(Me.cboTotalVentasUSSCtaDepositar)
        Me.Controls.Add(Me.cboEstadoEfectivo)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtObservacion)
        Me.Controls.Add(Me.txtTotalVentasSSNroOperacion)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cboFechaDeposito)
        Me.Controls.Add(Me.txtTotalVentasUSSNroOperacion)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CierreDeposito"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CierreDeposito"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVentasUSSNroOperacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFechaDeposito.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFechaDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVentasSSNroOperacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEstadoEfectivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTotalVentasUSSCtaDepositar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTotalVentasSSCtaDepositar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVentasUSSEfectivoDepositar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVentasSSEfectivoDepositar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalVentasUSSNroOperacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalVentasSSNroOperacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFechaDeposito As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboEstadoEfectivo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTotalVentasUSSCtaDepositar As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboTotalVentasSSCtaDepositar As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtTotalVentasSSEfectivoDepositar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalVentasUSSEfectivoDepositar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLiberar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCambioFechaDeposito As DevExpress.XtraBars.BarLargeButtonItem
End Class
