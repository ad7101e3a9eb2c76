<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CabeceraDocumento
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
      Me.busMovimiento = New Mantenimientos.Win.UC_Buscador_Nuevo()
      Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
      Me.busAlmacen = New DevExpress.XtraEditors.LookUpEdit()
      Me.Proveedor = New DevExpress.XtraEditors.LabelControl()
      Me.cboAuxiliar = New Mantenimientos.Win.UC_Buscador_Nuevo()
      Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
      Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
      Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
      Me.txtNumero_documento = New DevExpress.XtraEditors.TextEdit()
      Me.cboSeries = New DevExpress.XtraEditors.LookUpEdit()
      Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
      Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
      Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
      Me.txtObs = New DevExpress.XtraEditors.TextEdit()
      Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
      Me.deFechaVencimiento = New DevExpress.XtraEditors.DateEdit()
      Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
      Me.cbFormaPago = New DevExpress.XtraEditors.LookUpEdit()
      Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
      Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
      Me.busDocumento = New Mantenimientos.Win.UC_Buscador_Nuevo()
      Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
      Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
      Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
      Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
      CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.busAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtNumero_documento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.cboSeries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.deFechaVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.deFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
      Me.BarManager1.MaxItemId = 3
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
      Me.Bar3.OptionsBar.DrawDragBorder = False
      Me.Bar3.OptionsBar.UseWholeRow = True
      Me.Bar3.Text = "Status bar"
      '
      'btnGuardar
      '
      Me.btnGuardar.Caption = "Guardar"
      Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Center
      Me.btnGuardar.Id = 0
      Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
      Me.btnGuardar.Name = "btnGuardar"
      '
      'btnSalir
      '
      Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
      Me.btnSalir.Caption = "Salir"
      Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Center
      Me.btnSalir.Id = 1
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
      Me.Bar1.Text = "Custom 3"
      '
      'BarStaticItem1
      '
      Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.25!)
      Me.BarStaticItem1.Appearance.Options.UseFont = True
      Me.BarStaticItem1.Caption = "Documento"
      Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
      Me.BarStaticItem1.Id = 2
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
      Me.barDockControlTop.Size = New System.Drawing.Size(702, 30)
      '
      'barDockControlBottom
      '
      Me.barDockControlBottom.CausesValidation = False
      Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
      Me.barDockControlBottom.Location = New System.Drawing.Point(0, 246)
      Me.barDockControlBottom.Size = New System.Drawing.Size(702, 34)
      '
      'barDockControlLeft
      '
      Me.barDockControlLeft.CausesValidation = False
      Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
      Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
      Me.barDockControlLeft.Size = New System.Drawing.Size(0, 216)
      '
      'barDockControlRight
      '
      Me.barDockControlRight.CausesValidation = False
      Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
      Me.barDockControlRight.Location = New System.Drawing.Point(702, 30)
      Me.barDockControlRight.Size = New System.Drawing.Size(0, 216)
      '
      'busMovimiento
      '
      Me.busMovimiento.Agregar = False
      Me.busMovimiento.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.busMovimiento.Appearance.Options.UseFont = True
      Me.busMovimiento.CargarTodo = True
      Me.busMovimiento.Codigo = Nothing
      Me.busMovimiento.Descripcion = Nothing
      Me.busMovimiento.Editar = False
      Me.busMovimiento.Filtro = ""
      Me.busMovimiento.Flag_Masivo = False
      Me.busMovimiento.Flag_Sede_Central = False
      Me.busMovimiento.Fuente = New System.Drawing.Font("Arial", 9.75!)
      Me.busMovimiento.Location = New System.Drawing.Point(102, 150)
      Me.busMovimiento.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
      Me.busMovimiento.Mostrar_Codigo = False
      Me.busMovimiento.Name = "busMovimiento"
      Me.busMovimiento.Siguiente_Control = True
      Me.busMovimiento.Size = New System.Drawing.Size(359, 22)
      Me.busMovimiento.TabIndex = 314
      Me.busMovimiento.Tabla = Nothing
      Me.busMovimiento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Buscador_Movimiento
      Me.busMovimiento.VerRegistro = False
      '
      'LabelControl2
      '
      Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl2.Location = New System.Drawing.Point(27, 153)
      Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
      Me.LabelControl2.Name = "LabelControl2"
      Me.LabelControl2.Size = New System.Drawing.Size(73, 16)
      Me.LabelControl2.TabIndex = 315
      Me.LabelControl2.Text = "Movimiento :"
      '
      'busAlmacen
      '
      Me.busAlmacen.EnterMoveNextControl = True
      Me.busAlmacen.Location = New System.Drawing.Point(102, 125)
      Me.busAlmacen.Name = "busAlmacen"
      Me.busAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.busAlmacen.Properties.Appearance.Options.UseFont = True
      Me.busAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.busAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
      Me.busAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.busAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
      Me.busAlmacen.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
      Me.busAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.busAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
      Me.busAlmacen.Properties.DisplayMember = "almacen"
      Me.busAlmacen.Properties.LookAndFeel.SkinName = "Black"
      Me.busAlmacen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.busAlmacen.Properties.NullText = ""
      Me.busAlmacen.Properties.ShowFooter = False
      Me.busAlmacen.Properties.ShowHeader = False
      Me.busAlmacen.Properties.ValueMember = "idalmacen"
      Me.busAlmacen.Size = New System.Drawing.Size(359, 21)
      Me.busAlmacen.TabIndex = 313
      '
      'Proveedor
      '
      Me.Proveedor.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Proveedor.Location = New System.Drawing.Point(35, 180)
      Me.Proveedor.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
      Me.Proveedor.Name = "Proveedor"
      Me.Proveedor.Size = New System.Drawing.Size(65, 16)
      Me.Proveedor.TabIndex = 312
      Me.Proveedor.Text = "Proveedor :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
      '
      'cboAuxiliar
      '
      Me.cboAuxiliar.Agregar = False
      Me.cboAuxiliar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.cboAuxiliar.Appearance.Options.UseFont = True
      Me.cboAuxiliar.CargarTodo = True
      Me.cboAuxiliar.Codigo = Nothing
      Me.cboAuxiliar.Descripcion = Nothing
      Me.cboAuxiliar.Editar = False
      Me.cboAuxiliar.Filtro = ""
      Me.cboAuxiliar.Flag_Masivo = False
      Me.cboAuxiliar.Flag_Sede_Central = False
      Me.cboAuxiliar.Fuente = New System.Drawing.Font("Arial", 9.75!)
      Me.cboAuxiliar.Location = New System.Drawing.Point(102, 177)
      Me.cboAuxiliar.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
      Me.cboAuxiliar.Mostrar_Codigo = False
      Me.cboAuxiliar.Name = "cboAuxiliar"
      Me.cboAuxiliar.Siguiente_Control = True
      Me.cboAuxiliar.Size = New System.Drawing.Size(359, 22)
      Me.cboAuxiliar.TabIndex = 311
      Me.cboAuxiliar.Tabla = Nothing
      Me.cboAuxiliar.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Buscador_Auxiliar
      Me.cboAuxiliar.VerRegistro = False
      '
      'LabelControl1
      '
      Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl1.Location = New System.Drawing.Point(443, 77)
      Me.LabelControl1.Name = "LabelControl1"
      Me.LabelControl1.Size = New System.Drawing.Size(84, 14)
      Me.LabelControl1.TabIndex = 310
      Me.LabelControl1.Text = "Fecha Emisión :"
      '
      'deFechaEmision
      '
      Me.deFechaEmision.EditValue = Nothing
      Me.deFechaEmision.Location = New System.Drawing.Point(529, 74)
      Me.deFechaEmision.MenuManager = Me.BarManager1
      Me.deFechaEmision.Name = "deFechaEmision"
      Me.deFechaEmision.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.deFechaEmision.Properties.Appearance.Options.UseFont = True
      Me.deFechaEmision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.deFechaEmision.Properties.LookAndFeel.SkinName = "Black"
      Me.deFechaEmision.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.deFechaEmision.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.deFechaEmision.Size = New System.Drawing.Size(145, 21)
      Me.deFechaEmision.TabIndex = 309
      '
      'LabelControl5
      '
      Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl5.Location = New System.Drawing.Point(20, 207)
      Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
      Me.LabelControl5.Name = "LabelControl5"
      Me.LabelControl5.Size = New System.Drawing.Size(79, 16)
      Me.LabelControl5.TabIndex = 308
      Me.LabelControl5.Text = "Observación :"
      '
      'txtNumero_documento
      '
      Me.txtNumero_documento.Location = New System.Drawing.Point(529, 46)
      Me.txtNumero_documento.MenuManager = Me.BarManager1
      Me.txtNumero_documento.Name = "txtNumero_documento"
      Me.txtNumero_documento.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.txtNumero_documento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtNumero_documento.Properties.Appearance.Options.UseBackColor = True
      Me.txtNumero_documento.Properties.Appearance.Options.UseFont = True
      Me.txtNumero_documento.RightToLeft = System.Windows.Forms.RightToLeft.Yes
      Me.txtNumero_documento.Size = New System.Drawing.Size(145, 21)
      Me.txtNumero_documento.TabIndex = 307
      '
      'cboSeries
      '
      Me.cboSeries.EnterMoveNextControl = True
      Me.cboSeries.Location = New System.Drawing.Point(357, 46)
      Me.cboSeries.Name = "cboSeries"
      Me.cboSeries.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.cboSeries.Properties.Appearance.Options.UseFont = True
      Me.cboSeries.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
      Me.cboSeries.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cboSeries.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("numero_serie", "numero_serie", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("serie", "Serie")})
      Me.cboSeries.Properties.DisplayMember = "serie"
      Me.cboSeries.Properties.LookAndFeel.SkinName = "Black"
      Me.cboSeries.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.cboSeries.Properties.NullText = ""
      Me.cboSeries.Properties.ShowFooter = False
      Me.cboSeries.Properties.ShowHeader = False
      Me.cboSeries.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
      Me.cboSeries.Properties.ValueMember = "numero_serie"
      Me.cboSeries.Size = New System.Drawing.Size(104, 22)
      Me.cboSeries.TabIndex = 300
      '
      'LabelControl6
      '
      Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.LabelControl6.Location = New System.Drawing.Point(499, 49)
      Me.LabelControl6.Name = "LabelControl6"
      Me.LabelControl6.Size = New System.Drawing.Size(28, 16)
      Me.LabelControl6.TabIndex = 306
      Me.LabelControl6.Text = "Nro :"
      '
      'lblSerie
      '
      Me.lblSerie.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.lblSerie.Location = New System.Drawing.Point(316, 49)
      Me.lblSerie.Name = "lblSerie"
      Me.lblSerie.Size = New System.Drawing.Size(38, 16)
      Me.lblSerie.TabIndex = 305
      Me.lblSerie.Text = "Serie :"
      '
      'LabelControl3
      '
      Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl3.Location = New System.Drawing.Point(41, 128)
      Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
      Me.LabelControl3.Name = "LabelControl3"
      Me.LabelControl3.Size = New System.Drawing.Size(59, 16)
      Me.LabelControl3.TabIndex = 302
      Me.LabelControl3.Text = "Almacén :"
      '
      'txtObs
      '
      Me.txtObs.EditValue = ""
      Me.txtObs.EnterMoveNextControl = True
      Me.txtObs.Location = New System.Drawing.Point(102, 205)
      Me.txtObs.Name = "txtObs"
      Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtObs.Properties.Appearance.Options.UseFont = True
      Me.txtObs.Properties.Appearance.Options.UseTextOptions = True
      Me.txtObs.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
      Me.txtObs.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
      Me.txtObs.Properties.LookAndFeel.SkinName = "Black"
      Me.txtObs.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.txtObs.Properties.MaxLength = 100
      Me.txtObs.Size = New System.Drawing.Size(572, 21)
      Me.txtObs.TabIndex = 301
      '
      'deFechaVencimiento
      '
      Me.deFechaVencimiento.EditValue = Nothing
      Me.deFechaVencimiento.EnterMoveNextControl = True
      Me.deFechaVencimiento.Location = New System.Drawing.Point(529, 98)
      Me.deFechaVencimiento.Name = "deFechaVencimiento"
      Me.deFechaVencimiento.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
      Me.deFechaVencimiento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.deFechaVencimiento.Properties.Appearance.Options.UseFont = True
      Me.deFechaVencimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.deFechaVencimiento.Properties.AppearanceDisabled.Options.UseFont = True
      Me.deFechaVencimiento.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.deFechaVencimiento.Properties.AppearanceDropDown.Options.UseFont = True
      Me.deFechaVencimiento.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.deFechaVencimiento.Properties.AppearanceDropDownHeader.Options.UseFont = True
      Me.deFechaVencimiento.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.deFechaVencimiento.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
      Me.deFechaVencimiento.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.deFechaVencimiento.Properties.AppearanceDropDownHighlight.Options.UseFont = True
      Me.deFechaVencimiento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.deFechaVencimiento.Properties.AppearanceFocused.Options.UseFont = True
      Me.deFechaVencimiento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
      Me.deFechaVencimiento.Properties.AppearanceReadOnly.Options.UseFont = True
      Me.deFechaVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.deFechaVencimiento.Properties.LookAndFeel.SkinName = "Black"
      Me.deFechaVencimiento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.deFechaVencimiento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
      Me.deFechaVencimiento.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
      Me.deFechaVencimiento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.deFechaVencimiento.Size = New System.Drawing.Size(145, 21)
      Me.deFechaVencimiento.TabIndex = 321
      '
      'LabelControl10
      '
      Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl10.Location = New System.Drawing.Point(20, 99)
      Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
      Me.LabelControl10.Name = "LabelControl10"
      Me.LabelControl10.Size = New System.Drawing.Size(79, 16)
      Me.LabelControl10.TabIndex = 322
      Me.LabelControl10.Text = "Forma Pago :"
      '
      'cbFormaPago
      '
      Me.cbFormaPago.EnterMoveNextControl = True
      Me.cbFormaPago.Location = New System.Drawing.Point(102, 97)
      Me.cbFormaPago.Name = "cbFormaPago"
      Me.cbFormaPago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.cbFormaPago.Properties.Appearance.Options.UseFont = True
      Me.cbFormaPago.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.cbFormaPago.Properties.AppearanceDisabled.Options.UseFont = True
      Me.cbFormaPago.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.cbFormaPago.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cbFormaPago.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.cbFormaPago.Properties.AppearanceDropDownHeader.Options.UseFont = True
      Me.cbFormaPago.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.cbFormaPago.Properties.AppearanceFocused.Options.UseFont = True
      Me.cbFormaPago.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
      Me.cbFormaPago.Properties.AppearanceReadOnly.Options.UseFont = True
      Me.cbFormaPago.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
      Me.cbFormaPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbFormaPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_forpag", "codigo_forpag", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("forma_pago", "forma_pago")})
      Me.cbFormaPago.Properties.DisplayMember = "forma_pago"
      Me.cbFormaPago.Properties.LookAndFeel.SkinName = "Black"
      Me.cbFormaPago.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.cbFormaPago.Properties.NullText = ""
      Me.cbFormaPago.Properties.ShowFooter = False
      Me.cbFormaPago.Properties.ShowHeader = False
      Me.cbFormaPago.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
      Me.cbFormaPago.Properties.ValueMember = "codigo_forpag"
      Me.cbFormaPago.Size = New System.Drawing.Size(200, 22)
      Me.cbFormaPago.TabIndex = 320
      '
      'cbMoneda
      '
      Me.cbMoneda.EnterMoveNextControl = True
      Me.cbMoneda.Location = New System.Drawing.Point(102, 72)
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
      Me.cbMoneda.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
      Me.cbMoneda.Properties.DisplayMember = "moneda"
      Me.cbMoneda.Properties.LookAndFeel.SkinName = "Black"
      Me.cbMoneda.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.cbMoneda.Properties.NullText = ""
      Me.cbMoneda.Properties.ShowFooter = False
      Me.cbMoneda.Properties.ShowHeader = False
      Me.cbMoneda.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
      Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
      Me.cbMoneda.Size = New System.Drawing.Size(200, 22)
      Me.cbMoneda.TabIndex = 327
      '
      'LabelControl22
      '
      Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl22.Location = New System.Drawing.Point(41, 76)
      Me.LabelControl22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
      Me.LabelControl22.Name = "LabelControl22"
      Me.LabelControl22.Size = New System.Drawing.Size(54, 16)
      Me.LabelControl22.TabIndex = 328
      Me.LabelControl22.Text = "Moneda :"
      '
      'busDocumento
      '
      Me.busDocumento.Agregar = False
      Me.busDocumento.CargarTodo = True
      Me.busDocumento.Codigo = Nothing
      Me.busDocumento.Descripcion = Nothing
      Me.busDocumento.Editar = False
      Me.busDocumento.Filtro = Nothing
      Me.busDocumento.Flag_Masivo = False
      Me.busDocumento.Flag_Sede_Central = False
      Me.busDocumento.Fuente = New System.Drawing.Font("Arial", 9.75!)
      Me.busDocumento.Location = New System.Drawing.Point(102, 46)
      Me.busDocumento.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
      Me.busDocumento.Mostrar_Codigo = False
      Me.busDocumento.Name = "busDocumento"
      Me.busDocumento.Siguiente_Control = True
      Me.busDocumento.Size = New System.Drawing.Size(200, 22)
      Me.busDocumento.TabIndex = 329
      Me.busDocumento.Tabla = Nothing
      Me.busDocumento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Documento
      Me.busDocumento.VerRegistro = False
      '
      'LabelControl8
      '
      Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl8.Location = New System.Drawing.Point(24, 49)
      Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
      Me.LabelControl8.Name = "LabelControl8"
      Me.LabelControl8.Size = New System.Drawing.Size(74, 16)
      Me.LabelControl8.TabIndex = 330
      Me.LabelControl8.Text = "Documento :"
      '
      'txtTipoCambio
      '
      Me.txtTipoCambio.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
      Me.txtTipoCambio.EnterMoveNextControl = True
      Me.txtTipoCambio.Location = New System.Drawing.Point(357, 74)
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
      Me.txtTipoCambio.Size = New System.Drawing.Size(71, 22)
      Me.txtTipoCambio.TabIndex = 2236
      '
      'LabelControl4
      '
      Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl4.Location = New System.Drawing.Point(318, 76)
      Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
      Me.LabelControl4.Name = "LabelControl4"
      Me.LabelControl4.Size = New System.Drawing.Size(32, 16)
      Me.LabelControl4.TabIndex = 2237
      Me.LabelControl4.Text = "T.C. :"
      '
      'LabelControl7
      '
      Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelControl7.Location = New System.Drawing.Point(451, 101)
      Me.LabelControl7.Name = "LabelControl7"
      Me.LabelControl7.Size = New System.Drawing.Size(76, 14)
      Me.LabelControl7.TabIndex = 2238
      Me.LabelControl7.Text = "Fecha Venc. :"
      '
      'CabeceraDocumento
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(702, 280)
      Me.Controls.Add(Me.LabelControl7)
      Me.Controls.Add(Me.txtTipoCambio)
      Me.Controls.Add(Me.LabelControl4)
      Me.Controls.Add(Me.busDocumento)
      Me.Controls.Add(Me.LabelControl8)
      Me.Controls.Add(Me.cbMoneda)
      Me.Controls.Add(Me.LabelControl22)
      Me.Controls.Add(Me.deFechaVencimiento)
      Me.Controls.Add(Me.LabelControl10)
      Me.Controls.Add(Me.cbFormaPago)
      Me.Controls.Add(Me.busMovimiento)
      Me.Controls.Add(Me.LabelControl2)
      Me.Controls.Add(Me.busAlmacen)
      Me.Controls.Add(Me.Proveedor)
      Me.Controls.Add(Me.cboAuxiliar)
      Me.Controls.Add(Me.LabelControl1)
      Me.Controls.Add(Me.deFechaEmision)
      Me.Controls.Add(Me.LabelControl5)
      Me.Controls.Add(Me.txtNumero_documento)
      Me.Controls.Add(Me.cboSeries)
      Me.Controls.Add(Me.LabelControl6)
      Me.Controls.Add(Me.lblSerie)
      Me.Controls.Add(Me.LabelControl3)
      Me.Controls.Add(Me.txtObs)
      Me.Controls.Add(Me.barDockControlLeft)
      Me.Controls.Add(Me.barDockControlRight)
      Me.Controls.Add(Me.barDockControlBottom)
      Me.Controls.Add(Me.barDockControlTop)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
      Me.Name = "CabeceraDocumento"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "CabeceraDocumento"
      CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.busAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtNumero_documento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.cboSeries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.deFechaVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.deFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
   Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
   Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
   Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
   Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
   Friend WithEvents busMovimiento As Mantenimientos.Win.UC_Buscador_Nuevo
   Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents busAlmacen As DevExpress.XtraEditors.LookUpEdit
   Friend WithEvents Proveedor As DevExpress.XtraEditors.LabelControl
   Friend WithEvents cboAuxiliar As Mantenimientos.Win.UC_Buscador_Nuevo
   Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
   Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents txtNumero_documento As DevExpress.XtraEditors.TextEdit
   Friend WithEvents cboSeries As DevExpress.XtraEditors.LookUpEdit
   Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
   Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
   Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
   Friend WithEvents deFechaVencimiento As DevExpress.XtraEditors.DateEdit
   Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents cbFormaPago As DevExpress.XtraEditors.LookUpEdit
   Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
   Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents busDocumento As Mantenimientos.Win.UC_Buscador_Nuevo
   Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
   Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
   Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
End Class
