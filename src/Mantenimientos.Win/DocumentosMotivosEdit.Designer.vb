<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentosMotivosEdit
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
		Me.Bar3 = New DevExpress.XtraBars.Bar()
		Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.Bar1 = New DevExpress.XtraBars.Bar()
		Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
		Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
		Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
		Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.txtMotivo = New DevExpress.XtraEditors.TextEdit()
		Me.txtAbreviado = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
		Me.cbMovimiento = New DevExpress.XtraEditors.LookUpEdit()
		Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
		Me.chkActivo = New DevExpress.XtraEditors.CheckEdit()
		Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
		Me.chkContraOD = New DevExpress.XtraEditors.CheckEdit()
		Me.chkContraStock = New DevExpress.XtraEditors.CheckEdit()
		Me.chkAdelantada = New DevExpress.XtraEditors.CheckEdit()
		Me.chkPorConsignacion = New DevExpress.XtraEditors.CheckEdit()
		Me.chkRequiereReferenca = New DevExpress.XtraEditors.CheckEdit()
		Me.chkContraPedido = New DevExpress.XtraEditors.CheckEdit()
		Me.chkContraPreVentas = New DevExpress.XtraEditors.CheckEdit()
		Me.chkContraGuia = New DevExpress.XtraEditors.CheckEdit()
		Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
		Me.rgDescuentos = New DevExpress.XtraEditors.RadioGroup()
		Me.chkPredeterminado = New DevExpress.XtraEditors.CheckEdit()
		Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
		Me.rgDocumentoAlmacen = New DevExpress.XtraEditors.RadioGroup()
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMotivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cbMovimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl1.SuspendLayout()
		CType(Me.chkContraOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkContraStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkAdelantada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPorConsignacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkRequiereReferenca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkContraPedido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkContraPreVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkContraGuia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl2.SuspendLayout()
		CType(Me.rgDescuentos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPredeterminado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl3.SuspendLayout()
		CType(Me.rgDocumentoAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1})
		Me.BarManager1.MainMenu = Me.Bar1
		Me.BarManager1.MaxItemId = 6
		Me.BarManager1.StatusBar = Me.Bar3
		'
		'Bar3
		'
		Me.Bar3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
		Me.Bar3.Appearance.Options.UseFont = True
		Me.Bar3.BarName = "Status bar"
		Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
		Me.Bar3.DockCol = 0
		Me.Bar3.DockRow = 0
		Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
		Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
		Me.Bar3.OptionsBar.AllowQuickCustomization = False
		Me.Bar3.OptionsBar.DisableClose = True
		Me.Bar3.OptionsBar.DisableCustomization = True
		Me.Bar3.OptionsBar.DrawDragBorder = False
		Me.Bar3.OptionsBar.UseWholeRow = True
		Me.Bar3.Text = "Status bar"
		'
		'btnGuardar
		'
		Me.btnGuardar.Caption = "Guardar"
		Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
		Me.btnGuardar.Id = 2
		Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
		Me.btnGuardar.Name = "btnGuardar"
		'
		'btnSalir
		'
		Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
		Me.btnSalir.Caption = "Salir"
		Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
		Me.btnSalir.Id = 3
		Me.btnSalir.LargeGlyph = My.Resources.Resources._next
		Me.btnSalir.Name = "btnSalir"
		'
		'Bar1
		'
		Me.Bar1.BarName = "Custom 3"
		Me.Bar1.DockCol = 0
		Me.Bar1.DockRow = 0
		Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
		Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
		Me.Bar1.OptionsBar.AllowQuickCustomization = False
		Me.Bar1.OptionsBar.DrawDragBorder = False
		Me.Bar1.OptionsBar.RotateWhenVertical = False
		Me.Bar1.Text = "Custom 3"
		'
		'BarStaticItem1
		'
		Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
		Me.BarStaticItem1.Appearance.Options.UseFont = True
		Me.BarStaticItem1.Caption = "Motivo"
		Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
		Me.BarStaticItem1.Id = 4
		Me.BarStaticItem1.Name = "BarStaticItem1"
		Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
		Me.barDockControlTop.Size = New System.Drawing.Size(743, 28)
		'
		'barDockControlBottom
		'
		Me.barDockControlBottom.CausesValidation = False
		Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.barDockControlBottom.Location = New System.Drawing.Point(0, 292)
		Me.barDockControlBottom.Size = New System.Drawing.Size(743, 33)
		'
		'barDockControlLeft
		'
		Me.barDockControlLeft.CausesValidation = False
		Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
		Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
		Me.barDockControlLeft.Size = New System.Drawing.Size(0, 264)
		'
		'barDockControlRight
		'
		Me.barDockControlRight.CausesValidation = False
		Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
		Me.barDockControlRight.Location = New System.Drawing.Point(743, 28)
		Me.barDockControlRight.Size = New System.Drawing.Size(0, 264)
		'
		'LabelControl1
		'
		Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.LabelControl1.Location = New System.Drawing.Point(46, 41)
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Size = New System.Drawing.Size(44, 14)
		Me.LabelControl1.TabIndex = 4
		Me.LabelControl1.Text = "Motivo :"
		'
		'txtMotivo
		'
		Me.txtMotivo.Location = New System.Drawing.Point(92, 38)
		Me.txtMotivo.MenuManager = Me.BarManager1
		Me.txtMotivo.Name = "txtMotivo"
		Me.txtMotivo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtMotivo.Size = New System.Drawing.Size(346, 20)
		Me.txtMotivo.TabIndex = 5
		'
		'txtAbreviado
		'
		Me.txtAbreviado.Location = New System.Drawing.Point(92, 64)
		Me.txtAbreviado.MenuManager = Me.BarManager1
		Me.txtAbreviado.Name = "txtAbreviado"
		Me.txtAbreviado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtAbreviado.Size = New System.Drawing.Size(145, 20)
		Me.txtAbreviado.TabIndex = 7
		'
		'LabelControl2
		'
		Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.LabelControl2.Location = New System.Drawing.Point(28, 67)
		Me.LabelControl2.Name = "LabelControl2"
		Me.LabelControl2.Size = New System.Drawing.Size(62, 14)
		Me.LabelControl2.TabIndex = 6
		Me.LabelControl2.Text = "Abreviado :"
		'
		'cbMovimiento
		'
		Me.cbMovimiento.EnterMoveNextControl = True
		Me.cbMovimiento.Location = New System.Drawing.Point(92, 90)
		Me.cbMovimiento.Name = "cbMovimiento"
		Me.cbMovimiento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
		Me.cbMovimiento.Properties.Appearance.Options.UseFont = True
		Me.cbMovimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
		Me.cbMovimiento.Properties.AppearanceDisabled.Options.UseFont = True
		Me.cbMovimiento.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
		Me.cbMovimiento.Properties.AppearanceDropDown.Options.UseFont = True
		Me.cbMovimiento.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
		Me.cbMovimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cbMovimiento.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmovimiento", "idmovimiento", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("movimiento_almacen", "movimiento_almacen")})
		Me.cbMovimiento.Properties.DisplayMember = "movimiento_almacen"
		Me.cbMovimiento.Properties.LookAndFeel.SkinName = "Blue"
		Me.cbMovimiento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.cbMovimiento.Properties.NullText = ""
		Me.cbMovimiento.Properties.ShowFooter = False
		Me.cbMovimiento.Properties.ShowHeader = False
		Me.cbMovimiento.Properties.ValueMember = "idmovimiento"
		Me.cbMovimiento.Size = New System.Drawing.Size(346, 21)
		Me.cbMovimiento.TabIndex = 280
		'
		'LabelControl3
		'
		Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl3.Location = New System.Drawing.Point(17, 92)
		Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.LabelControl3.Name = "LabelControl3"
		Me.LabelControl3.Size = New System.Drawing.Size(73, 16)
		Me.LabelControl3.TabIndex = 279
		Me.LabelControl3.Text = "Movimiento :"
		'
		'chkActivo
		'
		Me.chkActivo.EditValue = "05"
		Me.chkActivo.Location = New System.Drawing.Point(369, 264)
		Me.chkActivo.MenuManager = Me.BarManager1
		Me.chkActivo.Name = "chkActivo"
		Me.chkActivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkActivo.Properties.Appearance.Options.UseFont = True
		Me.chkActivo.Properties.Caption = "Activo"
		Me.chkActivo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkActivo.Properties.ValueChecked = "01"
		Me.chkActivo.Properties.ValueUnchecked = "05"
		Me.chkActivo.Size = New System.Drawing.Size(69, 22)
		Me.chkActivo.TabIndex = 281
		'
		'GroupControl1
		'
		Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.GroupControl1.AppearanceCaption.Options.UseFont = True
		Me.GroupControl1.Controls.Add(Me.chkContraOD)
		Me.GroupControl1.Controls.Add(Me.chkContraStock)
		Me.GroupControl1.Controls.Add(Me.chkAdelantada)
		Me.GroupControl1.Controls.Add(Me.chkPorConsignacion)
		Me.GroupControl1.Controls.Add(Me.chkRequiereReferenca)
		Me.GroupControl1.Controls.Add(Me.chkContraPedido)
		Me.GroupControl1.Controls.Add(Me.chkContraPreVentas)
		Me.GroupControl1.Controls.Add(Me.chkContraGuia)
		Me.GroupControl1.Location = New System.Drawing.Point(453, 34)
		Me.GroupControl1.LookAndFeel.SkinName = "Blue"
		Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
		Me.GroupControl1.Name = "GroupControl1"
		Me.GroupControl1.Size = New System.Drawing.Size(277, 252)
		Me.GroupControl1.TabIndex = 282
		Me.GroupControl1.Text = "Validaciones"
		'
		'chkContraOD
		'
		Me.chkContraOD.EditValue = "N"
		Me.chkContraOD.Location = New System.Drawing.Point(15, 156)
		Me.chkContraOD.MenuManager = Me.BarManager1
		Me.chkContraOD.Name = "chkContraOD"
		Me.chkContraOD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkContraOD.Properties.Appearance.Options.UseFont = True
		Me.chkContraOD.Properties.Caption = "Factura/Boleta contra OD"
		Me.chkContraOD.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkContraOD.Properties.ValueChecked = "S"
		Me.chkContraOD.Properties.ValueGrayed = "S"
		Me.chkContraOD.Properties.ValueUnchecked = "N"
		Me.chkContraOD.Size = New System.Drawing.Size(251, 22)
		Me.chkContraOD.TabIndex = 289
		'
		'chkContraStock
		'
		Me.chkContraStock.EditValue = "N"
		Me.chkContraStock.Location = New System.Drawing.Point(15, 138)
		Me.chkContraStock.MenuManager = Me.BarManager1
		Me.chkContraStock.Name = "chkContraStock"
		Me.chkContraStock.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkContraStock.Properties.Appearance.Options.UseFont = True
		Me.chkContraStock.Properties.Caption = "Factura/Boleta contra Stock"
		Me.chkContraStock.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkContraStock.Properties.ValueChecked = "S"
		Me.chkContraStock.Properties.ValueGrayed = "S"
		Me.chkContraStock.Properties.ValueUnchecked = "N"
		Me.chkContraStock.Size = New System.Drawing.Size(251, 22)
		Me.chkContraStock.TabIndex = 288
		'
		'chkAdelantada
		'
		Me.chkAdelantada.EditValue = "N"
		Me.chkAdelantada.Location = New System.Drawing.Point(15, 119)
		Me.chkAdelantada.MenuManager = Me.BarManager1
		Me.chkAdelantada.Name = "chkAdelantada"
		Me.chkAdelantada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkAdelantada.Properties.Appearance.Options.UseFont = True
		Me.chkAdelantada.Properties.Caption = "Factura adelantada (Despacho Diferido)"
		Me.chkAdelantada.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkAdelantada.Properties.ValueChecked = "S"
		Me.chkAdelantada.Properties.ValueGrayed = "S"
		Me.chkAdelantada.Properties.ValueUnchecked = "N"
		Me.chkAdelantada.Size = New System.Drawing.Size(257, 22)
		Me.chkAdelantada.TabIndex = 287
		'
		'chkPorConsignacion
		'
		Me.chkPorConsignacion.EditValue = "N"
		Me.chkPorConsignacion.Location = New System.Drawing.Point(15, 101)
		Me.chkPorConsignacion.MenuManager = Me.BarManager1
		Me.chkPorConsignacion.Name = "chkPorConsignacion"
		Me.chkPorConsignacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkPorConsignacion.Properties.Appearance.Options.UseFont = True
		Me.chkPorConsignacion.Properties.Caption = "Factura/Boleta por Consignaciones"
		Me.chkPorConsignacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkPorConsignacion.Properties.ValueChecked = "S"
		Me.chkPorConsignacion.Properties.ValueGrayed = "S"
		Me.chkPorConsignacion.Properties.ValueUnchecked = "N"
		Me.chkPorConsignacion.Size = New System.Drawing.Size(251, 22)
		Me.chkPorConsignacion.TabIndex = 286
		'
		'chkRequiereReferenca
		'
		Me.chkRequiereReferenca.EditValue = "N"
		Me.chkRequiereReferenca.Location = New System.Drawing.Point(15, 25)
		Me.chkRequiereReferenca.MenuManager = Me.BarManager1
		Me.chkRequiereReferenca.Name = "chkRequiereReferenca"
		Me.chkRequiereReferenca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkRequiereReferenca.Properties.Appearance.Options.UseFont = True
		Me.chkRequiereReferenca.Properties.Caption = "Require Factura/Boleta referencia"
		Me.chkRequiereReferenca.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkRequiereReferenca.Properties.ValueChecked = "S"
		Me.chkRequiereReferenca.Properties.ValueGrayed = "S"
		Me.chkRequiereReferenca.Properties.ValueUnchecked = "N"
		Me.chkRequiereReferenca.Size = New System.Drawing.Size(251, 22)
		Me.chkRequiereReferenca.TabIndex = 285
		'
		'chkContraPedido
		'
		Me.chkContraPedido.EditValue = "N"
		Me.chkContraPedido.Location = New System.Drawing.Point(15, 44)
		Me.chkContraPedido.MenuManager = Me.BarManager1
		Me.chkContraPedido.Name = "chkContraPedido"
		Me.chkContraPedido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkContraPedido.Properties.Appearance.Options.UseFont = True
		Me.chkContraPedido.Properties.Caption = "Factura contra Pedido"
		Me.chkContraPedido.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkContraPedido.Properties.ValueChecked = "S"
		Me.chkContraPedido.Properties.ValueGrayed = "S"
		Me.chkContraPedido.Properties.ValueUnchecked = "N"
		Me.chkContraPedido.Size = New System.Drawing.Size(257, 22)
		Me.chkContraPedido.TabIndex = 284
		'
		'chkContraPreVentas
		'
		Me.chkContraPreVentas.EditValue = "N"
		Me.chkContraPreVentas.Location = New System.Drawing.Point(15, 63)
		Me.chkContraPreVentas.MenuManager = Me.BarManager1
		Me.chkContraPreVentas.Name = "chkContraPreVentas"
		Me.chkContraPreVentas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkContraPreVentas.Properties.Appearance.Options.UseFont = True
		Me.chkContraPreVentas.Properties.Caption = "Factura contra Pre-Venta"
		Me.chkContraPreVentas.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkContraPreVentas.Properties.ValueChecked = "S"
		Me.chkContraPreVentas.Properties.ValueGrayed = "S"
		Me.chkContraPreVentas.Properties.ValueUnchecked = "N"
		Me.chkContraPreVentas.Size = New System.Drawing.Size(251, 22)
		Me.chkContraPreVentas.TabIndex = 283
		'
		'chkContraGuia
		'
		Me.chkContraGuia.EditValue = "N"
		Me.chkContraGuia.Location = New System.Drawing.Point(15, 82)
		Me.chkContraGuia.MenuManager = Me.BarManager1
		Me.chkContraGuia.Name = "chkContraGuia"
		Me.chkContraGuia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkContraGuia.Properties.Appearance.Options.UseFont = True
		Me.chkContraGuia.Properties.Caption = "Factura/Boleta contra Guías de Remisión"
		Me.chkContraGuia.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkContraGuia.Properties.ValueChecked = "S"
		Me.chkContraGuia.Properties.ValueGrayed = "S"
		Me.chkContraGuia.Properties.ValueUnchecked = "N"
		Me.chkContraGuia.Size = New System.Drawing.Size(257, 22)
		Me.chkContraGuia.TabIndex = 282
		'
		'GroupControl2
		'
		Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.GroupControl2.AppearanceCaption.Options.UseFont = True
		Me.GroupControl2.Controls.Add(Me.rgDescuentos)
		Me.GroupControl2.Location = New System.Drawing.Point(12, 137)
		Me.GroupControl2.LookAndFeel.SkinName = "Blue"
		Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
		Me.GroupControl2.Name = "GroupControl2"
		Me.GroupControl2.Size = New System.Drawing.Size(152, 121)
		Me.GroupControl2.TabIndex = 283
		Me.GroupControl2.Text = "Nota Credito"
		'
		'rgDescuentos
		'
		Me.rgDescuentos.EditValue = "N"
		Me.rgDescuentos.Location = New System.Drawing.Point(8, 27)
		Me.rgDescuentos.MenuManager = Me.BarManager1
		Me.rgDescuentos.Name = "rgDescuentos"
		Me.rgDescuentos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.rgDescuentos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.rgDescuentos.Properties.Appearance.Options.UseBackColor = True
		Me.rgDescuentos.Properties.Appearance.Options.UseFont = True
		Me.rgDescuentos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.rgDescuentos.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Devolución"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Descuento")})
		Me.rgDescuentos.Properties.LookAndFeel.SkinName = "Black"
		Me.rgDescuentos.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.rgDescuentos.Size = New System.Drawing.Size(113, 65)
		Me.rgDescuentos.TabIndex = 0
		'
		'chkPredeterminado
		'
		Me.chkPredeterminado.EditValue = "N"
		Me.chkPredeterminado.Location = New System.Drawing.Point(243, 264)
		Me.chkPredeterminado.MenuManager = Me.BarManager1
		Me.chkPredeterminado.Name = "chkPredeterminado"
		Me.chkPredeterminado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.chkPredeterminado.Properties.Appearance.Options.UseFont = True
		Me.chkPredeterminado.Properties.Caption = "Predeterminado"
		Me.chkPredeterminado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkPredeterminado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
		Me.chkPredeterminado.Properties.ValueChecked = "S"
		Me.chkPredeterminado.Properties.ValueUnchecked = "N"
		Me.chkPredeterminado.Size = New System.Drawing.Size(110, 22)
		Me.chkPredeterminado.TabIndex = 288
		'
		'GroupControl3
		'
		Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.GroupControl3.AppearanceCaption.Options.UseFont = True
		Me.GroupControl3.Controls.Add(Me.rgDocumentoAlmacen)
		Me.GroupControl3.Location = New System.Drawing.Point(170, 137)
		Me.GroupControl3.LookAndFeel.SkinName = "Blue"
		Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
		Me.GroupControl3.Name = "GroupControl3"
		Me.GroupControl3.Size = New System.Drawing.Size(186, 121)
		Me.GroupControl3.TabIndex = 293
		Me.GroupControl3.Text = "Documento de Almacén"
		'
		'rgDocumentoAlmacen
		'
		Me.rgDocumentoAlmacen.Location = New System.Drawing.Point(8, 25)
		Me.rgDocumentoAlmacen.MenuManager = Me.BarManager1
		Me.rgDocumentoAlmacen.Name = "rgDocumentoAlmacen"
		Me.rgDocumentoAlmacen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.rgDocumentoAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
		Me.rgDocumentoAlmacen.Properties.Appearance.Options.UseBackColor = True
		Me.rgDocumentoAlmacen.Properties.Appearance.Options.UseFont = True
		Me.rgDocumentoAlmacen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.rgDocumentoAlmacen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("008", "Parte de Salida"), New DevExpress.XtraEditors.Controls.RadioGroupItem("005", "Guía de Remisión"), New DevExpress.XtraEditors.Controls.RadioGroupItem("007", "Parte de Entrada")})
		Me.rgDocumentoAlmacen.Properties.LookAndFeel.SkinName = "Black"
		Me.rgDocumentoAlmacen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.rgDocumentoAlmacen.Size = New System.Drawing.Size(166, 89)
		Me.rgDocumentoAlmacen.TabIndex = 0
		'
		'DocumentosMotivosEdit
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(743, 325)
		Me.Controls.Add(Me.GroupControl3)
		Me.Controls.Add(Me.chkPredeterminado)
		Me.Controls.Add(Me.GroupControl2)
		Me.Controls.Add(Me.GroupControl1)
		Me.Controls.Add(Me.chkActivo)
		Me.Controls.Add(Me.cbMovimiento)
		Me.Controls.Add(Me.LabelControl3)
		Me.Controls.Add(Me.txtAbreviado)
		Me.Controls.Add(Me.LabelControl2)
		Me.Controls.Add(Me.txtMotivo)
		Me.Controls.Add(Me.LabelControl1)
		Me.Controls.Add(Me.barDockControlLeft)
		Me.Controls.Add(Me.barDockControlRight)
		Me.Controls.Add(Me.barDockControlBottom)
		Me.Controls.Add(Me.barDockControlTop)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "DocumentosMotivosEdit"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMotivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cbMovimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl1.ResumeLayout(False)
		CType(Me.chkContraOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkContraStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkAdelantada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkPorConsignacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkRequiereReferenca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkContraPedido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkContraPreVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkContraGuia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl2.ResumeLayout(False)
		CType(Me.rgDescuentos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkPredeterminado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl3.ResumeLayout(False)
		CType(Me.rgDocumentoAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
	Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
	Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
	Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
	Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
	Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
	Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
	Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
	Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
	Friend WithEvents txtAbreviado As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents txtMotivo As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents cbMovimiento As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents rgDescuentos As DevExpress.XtraEditors.RadioGroup
	Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents chkContraStock As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkAdelantada As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkPorConsignacion As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkRequiereReferenca As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkContraPedido As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkContraPreVentas As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkContraGuia As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkActivo As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkContraOD As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkPredeterminado As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents rgDocumentoAlmacen As DevExpress.XtraEditors.RadioGroup
End Class
