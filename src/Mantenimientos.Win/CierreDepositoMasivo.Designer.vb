<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CierreDepositoMasivo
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnLiberar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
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
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ch_lin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txt_lin = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtTotalVentasSSFINAL = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalVentasUSSFINAL = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalVentasSSRedondeo = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalVentasUSSRedondeo = New DevExpress.XtraEditors.TextEdit()
        Me.txtMontoDepositoSoles = New DevExpress.XtraEditors.TextEdit()
        Me.txtMontoDepositoDolares = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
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
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_lin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_lin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVentasSSFINAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVentasUSSFINAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVentasSSRedondeo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVentasUSSRedondeo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoDepositoSoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoDepositoDolares.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.BarStaticItem2, Me.btnSalir, Me.btnImprimir, Me.btnLiberar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 6
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLiberar)})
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
        Me.btnGrabar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 4
        Me.btnImprimir.LargeGlyph = My.Resources.Resources.printer1
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnLiberar
        '
        Me.btnLiberar.Caption = "Abrir ""Cierre Caja"""
        Me.btnLiberar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnLiberar.Id = 5
        Me.btnLiberar.LargeGlyph = My.Resources.Resources.accept2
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
        Me.BarStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarStaticItem2.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem2.Caption = "Efectivo"
        Me.BarStaticItem2.Glyph = My.Resources.Resources.dollar_currency_sign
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
        Me.barDockControlTop.Size = New System.Drawing.Size(863, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 539)
        Me.barDockControlBottom.Size = New System.Drawing.Size(863, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 509)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(863, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 509)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Location = New System.Drawing.Point(14, 432)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(134, 16)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Total de Ventas (U$$)"
        '
        'txtTotalVentasUSSNroOperacion
        '
        Me.txtTotalVentasUSSNroOperacion.Location = New System.Drawing.Point(689, 431)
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
        Me.cboFechaDeposito.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.LabelControl3.Location = New System.Drawing.Point(23, 458)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Total de Ventas (S/)"
        '
        'txtTotalVentasSSNroOperacion
        '
        Me.txtTotalVentasSSNroOperacion.Location = New System.Drawing.Point(689, 457)
        Me.txtTotalVentasSSNroOperacion.MenuManager = Me.BarManager1
        Me.txtTotalVentasSSNroOperacion.Name = "txtTotalVentasSSNroOperacion"
        Me.txtTotalVentasSSNroOperacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtTotalVentasSSNroOperacion.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasSSNroOperacion.Size = New System.Drawing.Size(154, 22)
        Me.txtTotalVentasSSNroOperacion.TabIndex = 14
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(155, 497)
        Me.txtObservacion.MenuManager = Me.BarManager1
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtObservacion.Properties.Appearance.Options.UseFont = True
        Me.txtObservacion.Size = New System.Drawing.Size(560, 22)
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
        Me.LabelControl5.Location = New System.Drawing.Point(183, 354)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "Total"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Location = New System.Drawing.Point(401, 410)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(121, 16)
        Me.LabelControl6.TabIndex = 18
        Me.LabelControl6.Text = "Cuenta a Depositar"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Location = New System.Drawing.Point(693, 410)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(144, 16)
        Me.LabelControl7.TabIndex = 19
        Me.LabelControl7.Text = "Número de  Operacion"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Location = New System.Drawing.Point(67, 500)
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
        Me.cboTotalVentasUSSCtaDepositar.Location = New System.Drawing.Point(282, 431)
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
        Me.cboTotalVentasSSCtaDepositar.Location = New System.Drawing.Point(282, 457)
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
        Me.txtTotalVentasUSSEfectivoDepositar.Location = New System.Drawing.Point(344, 292)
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
        Me.txtTotalVentasUSSEfectivoDepositar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalVentasUSSEfectivoDepositar.Size = New System.Drawing.Size(119, 22)
        Me.txtTotalVentasUSSEfectivoDepositar.TabIndex = 46
        '
        'txtTotalVentasSSEfectivoDepositar
        '
        Me.txtTotalVentasSSEfectivoDepositar.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotalVentasSSEfectivoDepositar.Enabled = False
        Me.txtTotalVentasSSEfectivoDepositar.EnterMoveNextControl = True
        Me.txtTotalVentasSSEfectivoDepositar.Location = New System.Drawing.Point(224, 292)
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
        Me.txtTotalVentasSSEfectivoDepositar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalVentasSSEfectivoDepositar.Size = New System.Drawing.Size(119, 22)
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
        'gcDetalle
        '
        Me.gcDetalle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDetalle.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(1)
        Me.gcDetalle.Location = New System.Drawing.Point(0, 0)
        Me.gcDetalle.LookAndFeel.SkinName = "Blue"
        Me.gcDetalle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gcDetalle.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ch_lin, Me.txt_lin})
        Me.gcDetalle.Size = New System.Drawing.Size(863, 209)
        Me.gcDetalle.TabIndex = 63
        Me.gcDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalle})
        '
        'gvDetalle
        '
        Me.gvDetalle.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.FooterPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalle.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn3, Me.colCantidad, Me.GridColumn10, Me.GridColumn1, Me.GridColumn2})
        Me.gvDetalle.FixedLineWidth = 1
        Me.gvDetalle.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "01"
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "02"
        Me.gvDetalle.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gvDetalle.GroupFormat = "{2}  {1}"
        Me.gvDetalle.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvDetalle.Name = "gvDetalle"
        Me.gvDetalle.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvDetalle.OptionsPrint.AutoWidth = False
        Me.gvDetalle.OptionsPrint.PrintDetails = True
        Me.gvDetalle.OptionsPrint.PrintFilterInfo = True
        Me.gvDetalle.OptionsSelection.MultiSelect = True
        Me.gvDetalle.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvDetalle.OptionsView.ColumnAutoWidth = False
        Me.gvDetalle.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.CheckBoxList
        Me.gvDetalle.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalle.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvDetalle.OptionsView.ShowFooter = True
        Me.gvDetalle.OptionsView.ShowGroupPanel = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Seleccion"
        Me.GridColumn20.ColumnEdit = Me.ch_lin
        Me.GridColumn20.FieldName = "SELECCION"
        Me.GridColumn20.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 68
        '
        'ch_lin
        '
        Me.ch_lin.AutoHeight = False
        Me.ch_lin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch_lin.Name = "ch_lin"
        Me.ch_lin.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ch_lin.ValueChecked = "SI"
        Me.ch_lin.ValueUnchecked = "NO"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn3.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn3.Caption = "Fecha Cierre"
        Me.GridColumn3.FieldName = "FECHA_CIERRE"
        Me.GridColumn3.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 124
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidad.Caption = "Venta Efect. (S/.)"
        Me.colCantidad.DisplayFormat.FormatString = "n4"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "IMPORTE_SOLES"
        Me.colCantidad.GroupFormat.FormatString = "n4"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.AllowEdit = False
        Me.colCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IMPORTE_SOLES", "{0: #,#.0000}")})
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        Me.colCantidad.Width = 195
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn10.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.Caption = "Venta Efect. (US$)"
        Me.GridColumn10.DisplayFormat.FormatString = "n4"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "IMPORTE_DOLARES"
        Me.GridColumn10.GroupFormat.FormatString = "n4"
        Me.GridColumn10.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IMPORTE_DOLARES", "{0: #,#.0000}")})
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        Me.GridColumn10.Width = 190
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "IDCIERRE"
        Me.GridColumn1.FieldName = "IDCIERRE"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "IDSECUENCIA"
        Me.GridColumn2.FieldName = "IDSECUENCIA"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Width = 84
        '
        'txt_lin
        '
        Me.txt_lin.Appearance.Options.UseTextOptions = True
        Me.txt_lin.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt_lin.AutoHeight = False
        Me.txt_lin.DisplayFormat.FormatString = "n"
        Me.txt_lin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txt_lin.EditFormat.FormatString = "n"
        Me.txt_lin.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txt_lin.Mask.EditMask = "n"
        Me.txt_lin.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txt_lin.Mask.UseMaskAsDisplayFormat = True
        Me.txt_lin.Name = "txt_lin"
        '
        'txtTotalVentasSSFINAL
        '
        Me.txtTotalVentasSSFINAL.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotalVentasSSFINAL.Enabled = False
        Me.txtTotalVentasSSFINAL.EnterMoveNextControl = True
        Me.txtTotalVentasSSFINAL.Location = New System.Drawing.Point(224, 348)
        Me.txtTotalVentasSSFINAL.Name = "txtTotalVentasSSFINAL"
        Me.txtTotalVentasSSFINAL.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSFINAL.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasSSFINAL.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalVentasSSFINAL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasSSFINAL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalVentasSSFINAL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSFINAL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotalVentasSSFINAL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotalVentasSSFINAL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTotalVentasSSFINAL.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasSSFINAL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSFINAL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotalVentasSSFINAL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotalVentasSSFINAL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTotalVentasSSFINAL.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalVentasSSFINAL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasSSFINAL.Properties.EditFormat.FormatString = "n"
        Me.txtTotalVentasSSFINAL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasSSFINAL.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotalVentasSSFINAL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotalVentasSSFINAL.Properties.Mask.EditMask = "n"
        Me.txtTotalVentasSSFINAL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalVentasSSFINAL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalVentasSSFINAL.Size = New System.Drawing.Size(119, 22)
        Me.txtTotalVentasSSFINAL.TabIndex = 78
        '
        'txtTotalVentasUSSFINAL
        '
        Me.txtTotalVentasUSSFINAL.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotalVentasUSSFINAL.Enabled = False
        Me.txtTotalVentasUSSFINAL.EnterMoveNextControl = True
        Me.txtTotalVentasUSSFINAL.Location = New System.Drawing.Point(344, 348)
        Me.txtTotalVentasUSSFINAL.Name = "txtTotalVentasUSSFINAL"
        Me.txtTotalVentasUSSFINAL.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSFINAL.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasUSSFINAL.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalVentasUSSFINAL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotalVentasUSSFINAL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTotalVentasUSSFINAL.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalVentasUSSFINAL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasUSSFINAL.Properties.EditFormat.FormatString = "n"
        Me.txtTotalVentasUSSFINAL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasUSSFINAL.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotalVentasUSSFINAL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotalVentasUSSFINAL.Properties.Mask.EditMask = "n"
        Me.txtTotalVentasUSSFINAL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalVentasUSSFINAL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalVentasUSSFINAL.Size = New System.Drawing.Size(119, 22)
        Me.txtTotalVentasUSSFINAL.TabIndex = 77
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Location = New System.Drawing.Point(154, 295)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl9.TabIndex = 79
        Me.LabelControl9.Text = "Sub Total"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Location = New System.Drawing.Point(150, 323)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl10.TabIndex = 80
        Me.LabelControl10.Text = "Redondeo"
        '
        'txtTotalVentasSSRedondeo
        '
        Me.txtTotalVentasSSRedondeo.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotalVentasSSRedondeo.Enabled = False
        Me.txtTotalVentasSSRedondeo.EnterMoveNextControl = True
        Me.txtTotalVentasSSRedondeo.Location = New System.Drawing.Point(224, 320)
        Me.txtTotalVentasSSRedondeo.Name = "txtTotalVentasSSRedondeo"
        Me.txtTotalVentasSSRedondeo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSRedondeo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasSSRedondeo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalVentasSSRedondeo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotalVentasSSRedondeo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTotalVentasSSRedondeo.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalVentasSSRedondeo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasSSRedondeo.Properties.EditFormat.FormatString = "n"
        Me.txtTotalVentasSSRedondeo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasSSRedondeo.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotalVentasSSRedondeo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotalVentasSSRedondeo.Properties.Mask.EditMask = "n"
        Me.txtTotalVentasSSRedondeo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalVentasSSRedondeo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalVentasSSRedondeo.Size = New System.Drawing.Size(119, 22)
        Me.txtTotalVentasSSRedondeo.TabIndex = 88
        '
        'txtTotalVentasUSSRedondeo
        '
        Me.txtTotalVentasUSSRedondeo.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTotalVentasUSSRedondeo.Enabled = False
        Me.txtTotalVentasUSSRedondeo.EnterMoveNextControl = True
        Me.txtTotalVentasUSSRedondeo.Location = New System.Drawing.Point(344, 320)
        Me.txtTotalVentasUSSRedondeo.Name = "txtTotalVentasUSSRedondeo"
        Me.txtTotalVentasUSSRedondeo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSRedondeo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalVentasUSSRedondeo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalVentasUSSRedondeo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTotalVentasUSSRedondeo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTotalVentasUSSRedondeo.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalVentasUSSRedondeo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasUSSRedondeo.Properties.EditFormat.FormatString = "n"
        Me.txtTotalVentasUSSRedondeo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalVentasUSSRedondeo.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTotalVentasUSSRedondeo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotalVentasUSSRedondeo.Properties.Mask.EditMask = "n"
        Me.txtTotalVentasUSSRedondeo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalVentasUSSRedondeo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalVentasUSSRedondeo.Size = New System.Drawing.Size(119, 22)
        Me.txtTotalVentasUSSRedondeo.TabIndex = 87
        '
        'txtMontoDepositoSoles
        '
        Me.txtMontoDepositoSoles.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtMontoDepositoSoles.Enabled = False
        Me.txtMontoDepositoSoles.EnterMoveNextControl = True
        Me.txtMontoDepositoSoles.Location = New System.Drawing.Point(157, 457)
        Me.txtMontoDepositoSoles.Name = "txtMontoDepositoSoles"
        Me.txtMontoDepositoSoles.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMontoDepositoSoles.Properties.Appearance.Options.UseFont = True
        Me.txtMontoDepositoSoles.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMontoDepositoSoles.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMontoDepositoSoles.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMontoDepositoSoles.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMontoDepositoSoles.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtMontoDepositoSoles.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtMontoDepositoSoles.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtMontoDepositoSoles.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMontoDepositoSoles.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMontoDepositoSoles.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtMontoDepositoSoles.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtMontoDepositoSoles.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtMontoDepositoSoles.Properties.DisplayFormat.FormatString = "n"
        Me.txtMontoDepositoSoles.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMontoDepositoSoles.Properties.EditFormat.FormatString = "n"
        Me.txtMontoDepositoSoles.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMontoDepositoSoles.Properties.LookAndFeel.SkinName = "Black"
        Me.txtMontoDepositoSoles.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMontoDepositoSoles.Properties.Mask.EditMask = "n"
        Me.txtMontoDepositoSoles.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMontoDepositoSoles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMontoDepositoSoles.Size = New System.Drawing.Size(119, 22)
        Me.txtMontoDepositoSoles.TabIndex = 96
        '
        'txtMontoDepositoDolares
        '
        Me.txtMontoDepositoDolares.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtMontoDepositoDolares.Enabled = False
        Me.txtMontoDepositoDolares.EnterMoveNextControl = True
        Me.txtMontoDepositoDolares.Location = New System.Drawing.Point(157, 431)
        Me.txtMontoDepositoDolares.Name = "txtMontoDepositoDolares"
        Me.txtMontoDepositoDolares.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMontoDepositoDolares.Properties.Appearance.Options.UseFont = True
        Me.txtMontoDepositoDolares.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMontoDepositoDolares.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMontoDepositoDolares.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMontoDepositoDolares.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMontoDepositoDolares.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtMontoDepositoDolares.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtMontoDepositoDolares.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtMontoDepositoDolares.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMontoDepositoDolares.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMontoDepositoDolares.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtMontoDepositoDolares.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtMontoDepositoDolares.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtMontoDepositoDolares.Properties.DisplayFormat.FormatString = "n"
        Me.txtMontoDepositoDolares.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMontoDepositoDolares.Properties.EditFormat.FormatString = "n"
        Me.txtMontoDepositoDolares.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMontoDepositoDolares.Properties.LookAndFeel.SkinName = "Black"
        Me.txtMontoDepositoDolares.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMontoDepositoDolares.Properties.Mask.EditMask = "n"
        Me.txtMontoDepositoDolares.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMontoDepositoDolares.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMontoDepositoDolares.Size = New System.Drawing.Size(119, 22)
        Me.txtMontoDepositoDolares.TabIndex = 95
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Location = New System.Drawing.Point(154, 410)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl11.TabIndex = 94
        Me.LabelControl11.Text = "Efectivo a Depositar"
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.gcDetalle
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 76)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.gcDetalle)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(863, 209)
        Me.GridSplitContainer1.TabIndex = 97
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseForeColor = True
        '
        'CierreDepositoMasivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(863, 573)
        Me.Controls.Add(Me.txtMontoDepositoSoles)
        Me.Controls.Add(Me.txtMontoDepositoDolares)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtTotalVentasSSRedondeo)
        Me.Controls.Add(Me.txtTotalVentasUSSRedondeo)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtTotalVentasSSFINAL)
        Me.Controls.Add(Me.txtTotalVentasUSSFINAL)
        Me.Controls.Add(Me.GridSplitContainer1)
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
        Me.Name = "CierreDepositoMasivo"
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
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ch_lin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_lin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVentasSSFINAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVentasUSSFINAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVentasSSRedondeo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVentasUSSRedondeo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoDepositoSoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoDepositoDolares.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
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
    Friend WithEvents gcDetalle As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ch_lin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txt_lin As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalVentasSSFINAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalVentasUSSFINAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalVentasSSRedondeo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalVentasUSSRedondeo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMontoDepositoSoles As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMontoDepositoDolares As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
