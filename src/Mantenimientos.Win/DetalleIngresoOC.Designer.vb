<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetalleIngresoOC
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
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAceptar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.cboAlmacenes = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumeroDocumentoFactura = New DevExpress.XtraEditors.TextEdit()
        Me.busDocumentoFactura = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbDocumentoFactura = New DevExpress.XtraEditors.LabelControl()
        Me.lbNumeroDocumentoFactura = New DevExpress.XtraEditors.LabelControl()
        Me.txtGlosa = New DevExpress.XtraEditors.MemoEdit()
        Me.deFechaIngreso = New DevExpress.XtraEditors.DateEdit()
        Me.txtSerieDocumentoFactura = New DevExpress.XtraEditors.TextEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.busMovimientosCompra = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroDocumentoFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaIngreso.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaIngreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerieDocumentoFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar4, Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAceptar, Me.btnSalir, Me.BarStaticItem1})
        Me.BarManager1.MainMenu = Me.Bar4
        Me.BarManager1.MaxItemId = 3
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar4
        '
        Me.Bar4.BarName = "Custom 4"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 0
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar4.OptionsBar.MultiLine = True
        Me.Bar4.OptionsBar.UseWholeRow = True
        Me.Bar4.Text = "Custom 4"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Datos Complementarios"
        Me.BarStaticItem1.Glyph = Global.Mantenimientos.Win.My.Resources.Resources.turquoise_button
        Me.BarStaticItem1.Id = 2
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Bar3
        '
        Me.Bar3.BarName = "Custom 5"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAceptar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Custom 5"
        '
        'btnAceptar
        '
        Me.btnAceptar.Caption = "Aceptar"
        Me.btnAceptar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAceptar.Id = 0
        Me.btnAceptar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAceptar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAceptar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.accept1
        Me.btnAceptar.Name = "btnAceptar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 1
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources._next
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
        Me.barDockControlTop.Size = New System.Drawing.Size(630, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 275)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(630, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 239)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(630, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 239)
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'cboAlmacenes
        '
        Me.cboAlmacenes.ActivaLimpiarSinBusqueda = False
        Me.cboAlmacenes.Agregar = False
        Me.cboAlmacenes.CargarTodo = False
        Me.cboAlmacenes.Codigo = Nothing
        Me.cboAlmacenes.Descripcion = Nothing
        Me.cboAlmacenes.Editar = False
        Me.cboAlmacenes.Enabled = False
        Me.cboAlmacenes.Filtro = Nothing
        Me.cboAlmacenes.Flag_Masivo = False
        Me.cboAlmacenes.Flag_Sede_Central = False
        Me.cboAlmacenes.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAlmacenes.Location = New System.Drawing.Point(513, 56)
        Me.cboAlmacenes.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboAlmacenes.Modulo = TelviZo.BusinessEntities.General.eModulo.Almacen
        Me.cboAlmacenes.Mostrar_Codigo = False
        Me.cboAlmacenes.Name = "cboAlmacenes"
        Me.cboAlmacenes.Siguiente_Control = True
        Me.cboAlmacenes.Size = New System.Drawing.Size(45, 24)
        Me.cboAlmacenes.TabIndex = 4
        Me.cboAlmacenes.Tabla = Nothing
        Me.cboAlmacenes.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacenes
        Me.cboAlmacenes.VerRegistro = False
        Me.cboAlmacenes.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(15, 55)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(101, 17)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Fecha Ingreso :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(69, 193)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 17)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Glosa :"
        '
        'txtNumeroDocumentoFactura
        '
        Me.txtNumeroDocumentoFactura.EnterMoveNextControl = True
        Me.txtNumeroDocumentoFactura.Location = New System.Drawing.Point(196, 156)
        Me.txtNumeroDocumentoFactura.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNumeroDocumentoFactura.Name = "txtNumeroDocumentoFactura"
        Me.txtNumeroDocumentoFactura.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroDocumentoFactura.Properties.Appearance.Options.UseFont = True
        Me.txtNumeroDocumentoFactura.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumeroDocumentoFactura.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumeroDocumentoFactura.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroDocumentoFactura.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNumeroDocumentoFactura.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumeroDocumentoFactura.Properties.Mask.EditMask = "###############"
        Me.txtNumeroDocumentoFactura.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumeroDocumentoFactura.Properties.MaxLength = 15
        Me.txtNumeroDocumentoFactura.Size = New System.Drawing.Size(117, 26)
        Me.txtNumeroDocumentoFactura.TabIndex = 215
        '
        'busDocumentoFactura
        '
        Me.busDocumentoFactura.ActivaLimpiarSinBusqueda = False
        Me.busDocumentoFactura.Agregar = False
        Me.busDocumentoFactura.CargarTodo = True
        Me.busDocumentoFactura.Codigo = Nothing
        Me.busDocumentoFactura.Descripcion = Nothing
        Me.busDocumentoFactura.Editar = False
        Me.busDocumentoFactura.Filtro = Nothing
        Me.busDocumentoFactura.Flag_Masivo = False
        Me.busDocumentoFactura.Flag_Sede_Central = False
        Me.busDocumentoFactura.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busDocumentoFactura.Location = New System.Drawing.Point(119, 119)
        Me.busDocumentoFactura.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.busDocumentoFactura.Modulo = TelviZo.BusinessEntities.General.eModulo.Almacen
        Me.busDocumentoFactura.Mostrar_Codigo = False
        Me.busDocumentoFactura.Name = "busDocumentoFactura"
        Me.busDocumentoFactura.Siguiente_Control = True
        Me.busDocumentoFactura.Size = New System.Drawing.Size(440, 24)
        Me.busDocumentoFactura.TabIndex = 213
        Me.busDocumentoFactura.Tabla = Nothing
        Me.busDocumentoFactura.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.DocumentoReferencia
        Me.busDocumentoFactura.VerRegistro = False
        '
        'lbDocumentoFactura
        '
        Me.lbDocumentoFactura.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDocumentoFactura.Location = New System.Drawing.Point(29, 122)
        Me.lbDocumentoFactura.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbDocumentoFactura.Name = "lbDocumentoFactura"
        Me.lbDocumentoFactura.Size = New System.Drawing.Size(88, 18)
        Me.lbDocumentoFactura.TabIndex = 215
        Me.lbDocumentoFactura.Text = "Documento :"
        '
        'lbNumeroDocumentoFactura
        '
        Me.lbNumeroDocumentoFactura.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumeroDocumentoFactura.Location = New System.Drawing.Point(52, 160)
        Me.lbNumeroDocumentoFactura.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lbNumeroDocumentoFactura.Name = "lbNumeroDocumentoFactura"
        Me.lbNumeroDocumentoFactura.Size = New System.Drawing.Size(63, 18)
        Me.lbNumeroDocumentoFactura.TabIndex = 216
        Me.lbNumeroDocumentoFactura.Text = "Numero :"
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(118, 191)
        Me.txtGlosa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Properties.MaxLength = 250
        Me.txtGlosa.Size = New System.Drawing.Size(441, 57)
        Me.txtGlosa.TabIndex = 221
        '
        'deFechaIngreso
        '
        Me.deFechaIngreso.EditValue = Nothing
        Me.deFechaIngreso.Location = New System.Drawing.Point(118, 53)
        Me.deFechaIngreso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deFechaIngreso.MenuManager = Me.BarManager1
        Me.deFechaIngreso.Name = "deFechaIngreso"
        Me.deFechaIngreso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaIngreso.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaIngreso.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaIngreso.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaIngreso.Size = New System.Drawing.Size(117, 23)
        Me.deFechaIngreso.TabIndex = 226
        '
        'txtSerieDocumentoFactura
        '
        Me.txtSerieDocumentoFactura.EditValue = ""
        Me.txtSerieDocumentoFactura.EnterMoveNextControl = True
        Me.txtSerieDocumentoFactura.Location = New System.Drawing.Point(118, 156)
        Me.txtSerieDocumentoFactura.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSerieDocumentoFactura.Name = "txtSerieDocumentoFactura"
        Me.txtSerieDocumentoFactura.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerieDocumentoFactura.Properties.Appearance.Options.UseFont = True
        Me.txtSerieDocumentoFactura.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSerieDocumentoFactura.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSerieDocumentoFactura.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSerieDocumentoFactura.Properties.DisplayFormat.FormatString = "n0"
        Me.txtSerieDocumentoFactura.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSerieDocumentoFactura.Properties.EditFormat.FormatString = "n0"
        Me.txtSerieDocumentoFactura.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtSerieDocumentoFactura.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSerieDocumentoFactura.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSerieDocumentoFactura.Properties.MaxLength = 5
        Me.txtSerieDocumentoFactura.Size = New System.Drawing.Size(70, 26)
        Me.txtSerieDocumentoFactura.TabIndex = 214
        '
        'busMovimientosCompra
        '
        Me.busMovimientosCompra.ActivaLimpiarSinBusqueda = False
        Me.busMovimientosCompra.Agregar = False
        Me.busMovimientosCompra.CargarTodo = True
        Me.busMovimientosCompra.Codigo = Nothing
        Me.busMovimientosCompra.Descripcion = Nothing
        Me.busMovimientosCompra.Editar = False
        Me.busMovimientosCompra.Filtro = Nothing
        Me.busMovimientosCompra.Flag_Masivo = False
        Me.busMovimientosCompra.Flag_Sede_Central = False
        Me.busMovimientosCompra.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busMovimientosCompra.Location = New System.Drawing.Point(119, 85)
        Me.busMovimientosCompra.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.busMovimientosCompra.Modulo = TelviZo.BusinessEntities.General.eModulo.Almacen
        Me.busMovimientosCompra.Mostrar_Codigo = False
        Me.busMovimientosCompra.Name = "busMovimientosCompra"
        Me.busMovimientosCompra.Siguiente_Control = True
        Me.busMovimientosCompra.Size = New System.Drawing.Size(440, 24)
        Me.busMovimientosCompra.TabIndex = 212
        Me.busMovimientosCompra.Tabla = Nothing
        Me.busMovimientosCompra.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MovimientosCompra
        Me.busMovimientosCompra.VerRegistro = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(29, 88)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(88, 18)
        Me.LabelControl3.TabIndex = 232
        Me.LabelControl3.Text = "Movimiento :"
        '
        'DetalleIngresoOC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 315)
        Me.Controls.Add(Me.busMovimientosCompra)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.deFechaIngreso)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.txtNumeroDocumentoFactura)
        Me.Controls.Add(Me.txtSerieDocumentoFactura)
        Me.Controls.Add(Me.busDocumentoFactura)
        Me.Controls.Add(Me.lbDocumentoFactura)
        Me.Controls.Add(Me.lbNumeroDocumentoFactura)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cboAlmacenes)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DetalleIngresoOC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DetalleIngresoOC"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroDocumentoFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaIngreso.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaIngreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerieDocumentoFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnAceptar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAlmacenes As UC_Buscador_Nuevo
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents txtNumeroDocumentoFactura As DevExpress.XtraEditors.TextEdit
    Friend WithEvents busDocumentoFactura As UC_Buscador_Nuevo
    Friend WithEvents lbDocumentoFactura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbNumeroDocumentoFactura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents deFechaIngreso As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtSerieDocumentoFactura As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents busMovimientosCompra As UC_Buscador_Nuevo
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
