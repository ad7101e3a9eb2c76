<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LineaContableCuentasEdit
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
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCuentaActivo = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboCuentaCompra = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboCuentaVenta = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCuentaCosto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboCuentaGasto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPlanContable = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCuentaVentaDolares = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCuentaDscto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCuentaConsumo = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarStaticItem1.Caption = "Cuentas"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(639, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 270)
        Me.barDockControlBottom.Size = New System.Drawing.Size(639, 33)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 242)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(639, 28)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 242)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(68, 51)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = " "
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(76, 73)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl2.TabIndex = 16
        Me.LabelControl2.Text = " "
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(42, 101)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl3.TabIndex = 17
        Me.LabelControl3.Text = " "
        '
        'cboCuentaActivo
        '
        Me.cboCuentaActivo.Agregar = False
        Me.cboCuentaActivo.CargarTodo = True
        Me.cboCuentaActivo.Codigo = Nothing
        Me.cboCuentaActivo.Descripcion = Nothing
        Me.cboCuentaActivo.Editar = False
        Me.cboCuentaActivo.Filtro = Nothing
        Me.cboCuentaActivo.Flag_Masivo = False
        Me.cboCuentaActivo.Flag_Sede_Central = False
        Me.cboCuentaActivo.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaActivo.Location = New System.Drawing.Point(172, 161)
        Me.cboCuentaActivo.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboCuentaActivo.Mostrar_Codigo = False
        Me.cboCuentaActivo.Name = "cboCuentaActivo"
        Me.cboCuentaActivo.Siguiente_Control = True
        Me.cboCuentaActivo.Size = New System.Drawing.Size(346, 22)
        Me.cboCuentaActivo.TabIndex = 9
        Me.cboCuentaActivo.Tabla = Nothing
        Me.cboCuentaActivo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboCuentaActivo.VerRegistro = False
        '
        'cboCuentaCompra
        '
        Me.cboCuentaCompra.Agregar = False
        Me.cboCuentaCompra.CargarTodo = True
        Me.cboCuentaCompra.Codigo = Nothing
        Me.cboCuentaCompra.Descripcion = Nothing
        Me.cboCuentaCompra.Editar = False
        Me.cboCuentaCompra.Filtro = Nothing
        Me.cboCuentaCompra.Flag_Masivo = False
        Me.cboCuentaCompra.Flag_Sede_Central = False
        Me.cboCuentaCompra.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaCompra.Location = New System.Drawing.Point(172, 136)
        Me.cboCuentaCompra.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboCuentaCompra.Mostrar_Codigo = False
        Me.cboCuentaCompra.Name = "cboCuentaCompra"
        Me.cboCuentaCompra.Siguiente_Control = True
        Me.cboCuentaCompra.Size = New System.Drawing.Size(346, 22)
        Me.cboCuentaCompra.TabIndex = 8
        Me.cboCuentaCompra.Tabla = Nothing
        Me.cboCuentaCompra.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboCuentaCompra.VerRegistro = False
        '
        'cboCuentaVenta
        '
        Me.cboCuentaVenta.Agregar = False
        Me.cboCuentaVenta.CargarTodo = True
        Me.cboCuentaVenta.Codigo = Nothing
        Me.cboCuentaVenta.Descripcion = Nothing
        Me.cboCuentaVenta.Editar = False
        Me.cboCuentaVenta.Filtro = Nothing
        Me.cboCuentaVenta.Flag_Masivo = False
        Me.cboCuentaVenta.Flag_Sede_Central = False
        Me.cboCuentaVenta.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaVenta.Location = New System.Drawing.Point(172, 59)
        Me.cboCuentaVenta.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboCuentaVenta.Mostrar_Codigo = False
        Me.cboCuentaVenta.Name = "cboCuentaVenta"
        Me.cboCuentaVenta.Siguiente_Control = True
        Me.cboCuentaVenta.Size = New System.Drawing.Size(346, 22)
        Me.cboCuentaVenta.TabIndex = 5
        Me.cboCuentaVenta.Tabla = Nothing
        Me.cboCuentaVenta.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboCuentaVenta.VerRegistro = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(24, 216)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl8.TabIndex = 177
        Me.LabelControl8.Text = "Cuenta Existencia:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(23, 190)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(144, 16)
        Me.LabelControl7.TabIndex = 176
        Me.LabelControl7.Text = "Cuenta Gasto ó Servicio:"
        '
        'cboCuentaCosto
        '
        Me.cboCuentaCosto.Agregar = False
        Me.cboCuentaCosto.CargarTodo = True
        Me.cboCuentaCosto.Codigo = Nothing
        Me.cboCuentaCosto.Descripcion = Nothing
        Me.cboCuentaCosto.Editar = False
        Me.cboCuentaCosto.Filtro = Nothing
        Me.cboCuentaCosto.Flag_Masivo = False
        Me.cboCuentaCosto.Flag_Sede_Central = False
        Me.cboCuentaCosto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaCosto.Location = New System.Drawing.Point(172, 213)
        Me.cboCuentaCosto.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboCuentaCosto.Mostrar_Codigo = False
        Me.cboCuentaCosto.Name = "cboCuentaCosto"
        Me.cboCuentaCosto.Siguiente_Control = True
        Me.cboCuentaCosto.Size = New System.Drawing.Size(346, 22)
        Me.cboCuentaCosto.TabIndex = 11
        Me.cboCuentaCosto.Tabla = Nothing
        Me.cboCuentaCosto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboCuentaCosto.VerRegistro = False
        '
        'cboCuentaGasto
        '
        Me.cboCuentaGasto.Agregar = False
        Me.cboCuentaGasto.CargarTodo = True
        Me.cboCuentaGasto.Codigo = Nothing
        Me.cboCuentaGasto.Descripcion = Nothing
        Me.cboCuentaGasto.Editar = False
        Me.cboCuentaGasto.Filtro = Nothing
        Me.cboCuentaGasto.Flag_Masivo = False
        Me.cboCuentaGasto.Flag_Sede_Central = False
        Me.cboCuentaGasto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaGasto.Location = New System.Drawing.Point(172, 187)
        Me.cboCuentaGasto.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboCuentaGasto.Mostrar_Codigo = False
        Me.cboCuentaGasto.Name = "cboCuentaGasto"
        Me.cboCuentaGasto.Siguiente_Control = True
        Me.cboCuentaGasto.Size = New System.Drawing.Size(346, 22)
        Me.cboCuentaGasto.TabIndex = 10
        Me.cboCuentaGasto.Tabla = Nothing
        Me.cboCuentaGasto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboCuentaGasto.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(24, 37)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl4.TabIndex = 18
        Me.LabelControl4.Text = "Año Plan Contable:"
        '
        'cboPlanContable
        '
        Me.cboPlanContable.Agregar = False
        Me.cboPlanContable.CargarTodo = True
        Me.cboPlanContable.Codigo = Nothing
        Me.cboPlanContable.Descripcion = Nothing
        Me.cboPlanContable.Editar = False
        Me.cboPlanContable.Filtro = Nothing
        Me.cboPlanContable.Flag_Masivo = False
        Me.cboPlanContable.Flag_Sede_Central = False
        Me.cboPlanContable.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPlanContable.Location = New System.Drawing.Point(172, 34)
        Me.cboPlanContable.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboPlanContable.Mostrar_Codigo = False
        Me.cboPlanContable.Name = "cboPlanContable"
        Me.cboPlanContable.Siguiente_Control = True
        Me.cboPlanContable.Size = New System.Drawing.Size(346, 22)
        Me.cboPlanContable.TabIndex = 4
        Me.cboPlanContable.Tabla = Nothing
        Me.cboPlanContable.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Plan_Contable
        Me.cboPlanContable.VerRegistro = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(24, 165)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl5.TabIndex = 171
        Me.LabelControl5.Text = "Cuenta Activo Fijo:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(24, 138)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl6.TabIndex = 170
        Me.LabelControl6.Text = "Cuenta Compra (stock):"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(24, 63)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "Cuenta Venta S/.:"
        '
        'cboCuentaVentaDolares
        '
        Me.cboCuentaVentaDolares.Agregar = False
        Me.cboCuentaVentaDolares.CargarTodo = True
        Me.cboCuentaVentaDolares.Codigo = Nothing
        Me.cboCuentaVentaDolares.Descripcion = Nothing
        Me.cboCuentaVentaDolares.Editar = False
        Me.cboCuentaVentaDolares.Filtro = Nothing
        Me.cboCuentaVentaDolares.Flag_Masivo = False
        Me.cboCuentaVentaDolares.Flag_Sede_Central = False
        Me.cboCuentaVentaDolares.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaVentaDolares.Location = New System.Drawing.Point(172, 84)
        Me.cboCuentaVentaDolares.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboCuentaVentaDolares.Mostrar_Codigo = False
        Me.cboCuentaVentaDolares.Name = "cboCuentaVentaDolares"
        Me.cboCuentaVentaDolares.Siguiente_Control = True
        Me.cboCuentaVentaDolares.Size = New System.Drawing.Size(346, 22)
        Me.cboCuentaVentaDolares.TabIndex = 6
        Me.cboCuentaVentaDolares.Tabla = Nothing
        Me.cboCuentaVentaDolares.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboCuentaVentaDolares.VerRegistro = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(24, 85)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl10.TabIndex = 181
        Me.LabelControl10.Text = "Cuenta Venta US$:"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(24, 114)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl11.TabIndex = 183
        Me.LabelControl11.Text = "Cuenta Dscto:"
        '
        'cboCuentaDscto
        '
        Me.cboCuentaDscto.Agregar = False
        Me.cboCuentaDscto.CargarTodo = True
        Me.cboCuentaDscto.Codigo = Nothing
        Me.cboCuentaDscto.Descripcion = Nothing
        Me.cboCuentaDscto.Editar = False
        Me.cboCuentaDscto.Filtro = Nothing
        Me.cboCuentaDscto.Flag_Masivo = False
        Me.cboCuentaDscto.Flag_Sede_Central = False
        Me.cboCuentaDscto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaDscto.Location = New System.Drawing.Point(172, 110)
        Me.cboCuentaDscto.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboCuentaDscto.Mostrar_Codigo = False
        Me.cboCuentaDscto.Name = "cboCuentaDscto"
        Me.cboCuentaDscto.Siguiente_Control = True
        Me.cboCuentaDscto.Size = New System.Drawing.Size(346, 22)
        Me.cboCuentaDscto.TabIndex = 7
        Me.cboCuentaDscto.Tabla = Nothing
        Me.cboCuentaDscto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboCuentaDscto.VerRegistro = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Location = New System.Drawing.Point(24, 241)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl12.TabIndex = 189
        Me.LabelControl12.Text = "Cuenta Consumo:"
        '
        'cboCuentaConsumo
        '
        Me.cboCuentaConsumo.Agregar = False
        Me.cboCuentaConsumo.CargarTodo = True
        Me.cboCuentaConsumo.Codigo = Nothing
        Me.cboCuentaConsumo.Descripcion = Nothing
        Me.cboCuentaConsumo.Editar = False
        Me.cboCuentaConsumo.Filtro = Nothing
        Me.cboCuentaConsumo.Flag_Masivo = False
        Me.cboCuentaConsumo.Flag_Sede_Central = False
        Me.cboCuentaConsumo.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaConsumo.Location = New System.Drawing.Point(172, 238)
        Me.cboCuentaConsumo.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasPagar
        Me.cboCuentaConsumo.Mostrar_Codigo = False
        Me.cboCuentaConsumo.Name = "cboCuentaConsumo"
        Me.cboCuentaConsumo.Siguiente_Control = True
        Me.cboCuentaConsumo.Size = New System.Drawing.Size(346, 22)
        Me.cboCuentaConsumo.TabIndex = 188
        Me.cboCuentaConsumo.Tabla = Nothing
        Me.cboCuentaConsumo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboCuentaConsumo.VerRegistro = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Location = New System.Drawing.Point(525, 241)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl13.TabIndex = 194
        Me.LabelControl13.Text = "Salida almacén"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Location = New System.Drawing.Point(525, 216)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl14.TabIndex = 195
        Me.LabelControl14.Text = "Clase 2"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(525, 164)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl15.TabIndex = 196
        Me.LabelControl15.Text = "Clase 3"
        '
        'LineaContableCuentasEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 303)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.cboCuentaConsumo)
        Me.Controls.Add(Me.cboCuentaDscto)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.cboCuentaVentaDolares)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cboCuentaActivo)
        Me.Controls.Add(Me.cboCuentaCompra)
        Me.Controls.Add(Me.cboCuentaVenta)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cboCuentaCosto)
        Me.Controls.Add(Me.cboCuentaGasto)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboPlanContable)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LineaContableCuentasEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCuentaVentaDolares As UC_Buscador_Nuevo
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCuentaActivo As UC_Buscador_Nuevo
    Friend WithEvents cboCuentaCompra As UC_Buscador_Nuevo
    Friend WithEvents cboCuentaVenta As UC_Buscador_Nuevo
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCuentaCosto As UC_Buscador_Nuevo
    Friend WithEvents cboCuentaGasto As UC_Buscador_Nuevo
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPlanContable As UC_Buscador_Nuevo
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCuentaDscto As UC_Buscador_Nuevo
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCuentaConsumo As UC_Buscador_Nuevo
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
End Class
